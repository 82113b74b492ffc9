<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwMenuPageSharedImport
    Inherits ZaiFwMenuPageBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageSharedImport))
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnmnuFtSmartSeikyuDataImport = New ZaiFwMenuButton(Me.components)
        Me.gpbFtSmartStorageImport = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtSmartStorageMapping5 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuFtSmartStorageMapping4 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuFtSmartStorageMapping3 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuFtSmartStoragemapping1 = New ZaiFwMenuButton(Me.components)
        Me.lblSmartStorageImport = New Framework.UI.JalnorexLabel()
        Me.btnmnuFtSmartStorageImport = New ZaiFwMenuButton(Me.components)
        Me.gpbFtSmartSeikyuKanri = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtSmartSeikyuMapping2 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuFtSmartSeikyuMapping1 = New ZaiFwMenuButton(Me.components)
        Me.lblFtSmartSeikyuKanri = New Framework.UI.JalnorexLabel()
        Me.gpbFtBillOneImport = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtBillOneFileMapping = New ZaiFwMenuButton(Me.components)
        Me.lblBillOneImport = New Framework.UI.JalnorexLabel()
        Me.btnmnuFtBillOneFileImport = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbFtSmartStorageImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtSmartStorageImport.SuspendLayout()
        CType(Me.gpbFtSmartSeikyuKanri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtSmartSeikyuKanri.SuspendLayout()
        CType(Me.gpbFtBillOneImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtBillOneImport.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "外部データからの仕訳取込処理"
        '
        'btnmnuFtSmartSeikyuDataImport
        '
        Appearance1.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartSeikyuDataImport.Appearance = Appearance1
        Me.btnmnuFtSmartSeikyuDataImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartSeikyuDataImport.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartSeikyuDataImport.ExecuteEnterClick = False
        Me.btnmnuFtSmartSeikyuDataImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartSeikyuDataImport.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtSmartSeikyuDataImport.MenuID = "mnuFtSmartSeikyuDataImport"
        Me.btnmnuFtSmartSeikyuDataImport.MenuNumber = "51"
        Me.btnmnuFtSmartSeikyuDataImport.Name = "btnmnuFtSmartSeikyuDataImport"
        Me.btnmnuFtSmartSeikyuDataImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartSeikyuDataImport.TabIndex = 1
        Me.btnmnuFtSmartSeikyuDataImport.Text = "btnmnuFtSmartSeikyuDataImport"
        Me.btnmnuFtSmartSeikyuDataImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbFtSmartStorageImport
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtSmartStorageImport.ContentAreaAppearance = Appearance2
        Me.gpbFtSmartStorageImport.Controls.Add(Me.btnmnuFtSmartStorageMapping5)
        Me.gpbFtSmartStorageImport.Controls.Add(Me.btnmnuFtSmartStorageMapping4)
        Me.gpbFtSmartStorageImport.Controls.Add(Me.btnmnuFtSmartStorageMapping3)
        Me.gpbFtSmartStorageImport.Controls.Add(Me.btnmnuFtSmartStoragemapping1)
        Me.gpbFtSmartStorageImport.Controls.Add(Me.lblSmartStorageImport)
        Me.gpbFtSmartStorageImport.Controls.Add(Me.btnmnuFtSmartStorageImport)
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtSmartStorageImport.HeaderAppearance = Appearance3
        Me.gpbFtSmartStorageImport.Location = New System.Drawing.Point(8, 52)
        Me.gpbFtSmartStorageImport.Name = "gpbFtSmartStorageImport"
        Me.gpbFtSmartStorageImport.Size = New System.Drawing.Size(280, 205)
        Me.gpbFtSmartStorageImport.TabIndex = 0
        '
        'btnmnuFtSmartStorageMapping5
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartStorageMapping5.Appearance = Appearance4
        Me.btnmnuFtSmartStorageMapping5.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartStorageMapping5.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartStorageMapping5.ExecuteEnterClick = False
        Me.btnmnuFtSmartStorageMapping5.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartStorageMapping5.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuFtSmartStorageMapping5.MenuID = "mnuFtSmartStorageMapping5"
        Me.btnmnuFtSmartStorageMapping5.MenuNumber = "35"
        Me.btnmnuFtSmartStorageMapping5.Name = "btnmnuFtSmartStorageMapping5"
        Me.btnmnuFtSmartStorageMapping5.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartStorageMapping5.TabIndex = 5
        Me.btnmnuFtSmartStorageMapping5.Text = "btnmnuFtSmartStorageMapping5"
        Me.btnmnuFtSmartStorageMapping5.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtSmartStorageMapping4
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartStorageMapping4.Appearance = Appearance5
        Me.btnmnuFtSmartStorageMapping4.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartStorageMapping4.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartStorageMapping4.ExecuteEnterClick = False
        Me.btnmnuFtSmartStorageMapping4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartStorageMapping4.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuFtSmartStorageMapping4.MenuID = "mnuFtSmartStorageMapping4"
        Me.btnmnuFtSmartStorageMapping4.MenuNumber = "34"
        Me.btnmnuFtSmartStorageMapping4.Name = "btnmnuFtSmartStorageMapping4"
        Me.btnmnuFtSmartStorageMapping4.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartStorageMapping4.TabIndex = 4
        Me.btnmnuFtSmartStorageMapping4.Text = "btnmnuFtSmartStorageMapping4"
        Me.btnmnuFtSmartStorageMapping4.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtSmartStorageMapping3
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartStorageMapping3.Appearance = Appearance6
        Me.btnmnuFtSmartStorageMapping3.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartStorageMapping3.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartStorageMapping3.ExecuteEnterClick = False
        Me.btnmnuFtSmartStorageMapping3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartStorageMapping3.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuFtSmartStorageMapping3.MenuID = "mnuFtSmartStorageMapping3"
        Me.btnmnuFtSmartStorageMapping3.MenuNumber = "33"
        Me.btnmnuFtSmartStorageMapping3.Name = "btnmnuFtSmartStorageMapping3"
        Me.btnmnuFtSmartStorageMapping3.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartStorageMapping3.TabIndex = 3
        Me.btnmnuFtSmartStorageMapping3.Text = "btnmnuFtSmartStorageMapping3"
        Me.btnmnuFtSmartStorageMapping3.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtSmartStoragemapping1
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartStoragemapping1.Appearance = Appearance8
        Me.btnmnuFtSmartStoragemapping1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartStoragemapping1.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartStoragemapping1.ExecuteEnterClick = False
        Me.btnmnuFtSmartStoragemapping1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartStoragemapping1.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuFtSmartStoragemapping1.MenuID = "mnuFtSmartStorageMapping1"
        Me.btnmnuFtSmartStoragemapping1.MenuNumber = "32"
        Me.btnmnuFtSmartStoragemapping1.Name = "btnmnuFtSmartStoragemapping1"
        Me.btnmnuFtSmartStoragemapping1.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartStoragemapping1.TabIndex = 1
        Me.btnmnuFtSmartStoragemapping1.Text = "btnmnuFtSmartStorageMapping1"
        Me.btnmnuFtSmartStoragemapping1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSmartStorageImport
        '
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSmartStorageImport.Appearance = Appearance7
        Me.lblSmartStorageImport.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSmartStorageImport.Location = New System.Drawing.Point(0, 2)
        Me.lblSmartStorageImport.Name = "lblSmartStorageImport"
        Me.lblSmartStorageImport.Size = New System.Drawing.Size(280, 38)
        Me.lblSmartStorageImport.TabIndex = 0
        Me.lblSmartStorageImport.Text = "　　　　スマート・ストレージ取込"
        '
        'btnmnuFtSmartStorageImport
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartStorageImport.Appearance = Appearance9
        Me.btnmnuFtSmartStorageImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartStorageImport.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartStorageImport.ExecuteEnterClick = False
        Me.btnmnuFtSmartStorageImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartStorageImport.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtSmartStorageImport.MenuID = "mnuFtSmartStorageImport"
        Me.btnmnuFtSmartStorageImport.MenuNumber = "31"
        Me.btnmnuFtSmartStorageImport.Name = "btnmnuFtSmartStorageImport"
        Me.btnmnuFtSmartStorageImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartStorageImport.TabIndex = 0
        Me.btnmnuFtSmartStorageImport.Text = "btnmnuFtSmartStorageImport"
        Me.btnmnuFtSmartStorageImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbFtSmartSeikyuKanri
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtSmartSeikyuKanri.ContentAreaAppearance = Appearance10
        Me.gpbFtSmartSeikyuKanri.Controls.Add(Me.btnmnuFtSmartSeikyuMapping2)
        Me.gpbFtSmartSeikyuKanri.Controls.Add(Me.btnmnuFtSmartSeikyuMapping1)
        Me.gpbFtSmartSeikyuKanri.Controls.Add(Me.lblFtSmartSeikyuKanri)
        Me.gpbFtSmartSeikyuKanri.Controls.Add(Me.btnmnuFtSmartSeikyuDataImport)
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtSmartSeikyuKanri.HeaderAppearance = Appearance11
        Me.gpbFtSmartSeikyuKanri.Location = New System.Drawing.Point(304, 52)
        Me.gpbFtSmartSeikyuKanri.Name = "gpbFtSmartSeikyuKanri"
        Me.gpbFtSmartSeikyuKanri.Size = New System.Drawing.Size(280, 205)
        Me.gpbFtSmartSeikyuKanri.TabIndex = 2
        '
        'btnmnuFtSmartSeikyuMapping2
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartSeikyuMapping2.Appearance = Appearance12
        Me.btnmnuFtSmartSeikyuMapping2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartSeikyuMapping2.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartSeikyuMapping2.ExecuteEnterClick = False
        Me.btnmnuFtSmartSeikyuMapping2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartSeikyuMapping2.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuFtSmartSeikyuMapping2.MenuID = "mnuFtSmartSeikyuMapping2"
        Me.btnmnuFtSmartSeikyuMapping2.MenuNumber = "53"
        Me.btnmnuFtSmartSeikyuMapping2.Name = "btnmnuFtSmartSeikyuMapping2"
        Me.btnmnuFtSmartSeikyuMapping2.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartSeikyuMapping2.TabIndex = 3
        Me.btnmnuFtSmartSeikyuMapping2.Text = "btnmnuFtSmartSeikyuMapping2"
        Me.btnmnuFtSmartSeikyuMapping2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtSmartSeikyuMapping1
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuFtSmartSeikyuMapping1.Appearance = Appearance14
        Me.btnmnuFtSmartSeikyuMapping1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtSmartSeikyuMapping1.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtSmartSeikyuMapping1.ExecuteEnterClick = False
        Me.btnmnuFtSmartSeikyuMapping1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtSmartSeikyuMapping1.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuFtSmartSeikyuMapping1.MenuID = "mnuFtSmartSeikyuMapping1"
        Me.btnmnuFtSmartSeikyuMapping1.MenuNumber = "52"
        Me.btnmnuFtSmartSeikyuMapping1.Name = "btnmnuFtSmartSeikyuMapping1"
        Me.btnmnuFtSmartSeikyuMapping1.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtSmartSeikyuMapping1.TabIndex = 2
        Me.btnmnuFtSmartSeikyuMapping1.Text = "btnmnuFtSmartSeikyuMapping1"
        Me.btnmnuFtSmartSeikyuMapping1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFtSmartSeikyuKanri
        '
        Appearance13.ImageBackground = CType(resources.GetObject("Appearance13.ImageBackground"), System.Drawing.Image)
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFtSmartSeikyuKanri.Appearance = Appearance13
        Me.lblFtSmartSeikyuKanri.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFtSmartSeikyuKanri.Location = New System.Drawing.Point(0, 2)
        Me.lblFtSmartSeikyuKanri.Name = "lblFtSmartSeikyuKanri"
        Me.lblFtSmartSeikyuKanri.Size = New System.Drawing.Size(280, 38)
        Me.lblFtSmartSeikyuKanri.TabIndex = 0
        Me.lblFtSmartSeikyuKanri.Text = "　　　　スマート請求管理データ取込"
        '
        'gpbFtBillOneImport
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtBillOneImport.ContentAreaAppearance = Appearance15
        Me.gpbFtBillOneImport.Controls.Add(Me.btnmnuFtBillOneFileMapping)
        Me.gpbFtBillOneImport.Controls.Add(Me.lblBillOneImport)
        Me.gpbFtBillOneImport.Controls.Add(Me.btnmnuFtBillOneFileImport)
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtBillOneImport.HeaderAppearance = Appearance16
        Me.gpbFtBillOneImport.Location = New System.Drawing.Point(8, 269)
        Me.gpbFtBillOneImport.Name = "gpbFtBillOneImport"
        Me.gpbFtBillOneImport.Size = New System.Drawing.Size(280, 150)
        Me.gpbFtBillOneImport.TabIndex = 1
        '
        'btnmnuFtBillOneFileMapping
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuFtBillOneFileMapping.Appearance = Appearance18
        Me.btnmnuFtBillOneFileMapping.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtBillOneFileMapping.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtBillOneFileMapping.ExecuteEnterClick = False
        Me.btnmnuFtBillOneFileMapping.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtBillOneFileMapping.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuFtBillOneFileMapping.MenuID = "mnuFtBillOneFileMapping"
        Me.btnmnuFtBillOneFileMapping.MenuNumber = "42"
        Me.btnmnuFtBillOneFileMapping.Name = "btnmnuFtBillOneFileMapping"
        Me.btnmnuFtBillOneFileMapping.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtBillOneFileMapping.TabIndex = 1
        Me.btnmnuFtBillOneFileMapping.Text = "btnmnuFtBillOneFileMapping"
        Me.btnmnuFtBillOneFileMapping.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBillOneImport
        '
        Appearance17.ImageBackground = CType(resources.GetObject("Appearance17.ImageBackground"), System.Drawing.Image)
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblBillOneImport.Appearance = Appearance17
        Me.lblBillOneImport.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBillOneImport.Location = New System.Drawing.Point(0, 2)
        Me.lblBillOneImport.Name = "lblBillOneImport"
        Me.lblBillOneImport.Size = New System.Drawing.Size(280, 38)
        Me.lblBillOneImport.TabIndex = 0
        Me.lblBillOneImport.Text = "　　　　BillOneデータ取込"
        '
        'btnmnuFtBillOneFileImport
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuFtBillOneFileImport.Appearance = Appearance19
        Me.btnmnuFtBillOneFileImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtBillOneFileImport.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuFtBillOneFileImport.ExecuteEnterClick = False
        Me.btnmnuFtBillOneFileImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtBillOneFileImport.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtBillOneFileImport.MenuID = "mnuFtBillOneFileImport"
        Me.btnmnuFtBillOneFileImport.MenuNumber = "41"
        Me.btnmnuFtBillOneFileImport.Name = "btnmnuFtBillOneFileImport"
        Me.btnmnuFtBillOneFileImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtBillOneFileImport.TabIndex = 0
        Me.btnmnuFtBillOneFileImport.Text = "btnmnuFtBillOneFileImport"
        Me.btnmnuFtBillOneFileImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageSharedImport
        '
        Me.Controls.Add(Me.gpbFtBillOneImport)
        Me.Controls.Add(Me.gpbFtSmartStorageImport)
        Me.Controls.Add(Me.gpbFtSmartSeikyuKanri)
        Me.Name = "ZaiFwMenuPageSharedImport"
        Me.Controls.SetChildIndex(Me.gpbFtSmartSeikyuKanri, 0)
        Me.Controls.SetChildIndex(Me.gpbFtSmartStorageImport, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbFtBillOneImport, 0)
        CType(Me.gpbFtSmartStorageImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtSmartStorageImport.ResumeLayout(False)
        CType(Me.gpbFtSmartSeikyuKanri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtSmartSeikyuKanri.ResumeLayout(False)
        CType(Me.gpbFtBillOneImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtBillOneImport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnmnuFtSmartSeikyuDataImport As ZaiFwMenuButton
    Protected Friend WithEvents gpbFtSmartStorageImport As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblSmartStorageImport As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuFtSmartStorageImport As ZaiFwMenuButton
    Friend WithEvents gpbFtSmartSeikyuKanri As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFtSmartSeikyuKanri As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuFtSmartStoragemapping1 As ZaiFwMenuButton
    Protected Friend WithEvents gpbFtBillOneImport As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuFtBillOneFileMapping As ZaiFwMenuButton
    Friend WithEvents lblBillOneImport As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuFtBillOneFileImport As ZaiFwMenuButton
    Friend WithEvents btnmnuFtSmartStorageMapping4 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtSmartStorageMapping3 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtSmartSeikyuMapping1 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtSmartStorageMapping5 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtSmartSeikyuMapping2 As ZaiFwMenuButton
End Class
