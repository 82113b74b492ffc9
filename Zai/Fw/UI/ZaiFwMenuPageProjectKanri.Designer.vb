<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwMenuPageProjectKanri
    Inherits ZaiFwMenuPageBase

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageProjectKanri))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbProjectDaichoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuPjDaichoOutput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblProjectDaichoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbProjectInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuPjOutputNameInput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjZandakaInput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjYosanInput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjHaifusakiInput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjInput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblProjectInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbProjectKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblProjectKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuPjKeisan = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.gpbProjectOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuPjSonnekiOutput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjHaifugakuOutput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjRengetsuOutput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjGenkaOutput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuPjKanriOutput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblProjectOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbProjectDaichoOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectDaichoOutput.SuspendLayout()
        CType(Me.gpbProjectInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectInput.SuspendLayout()
        CType(Me.gpbProjectKeisan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectKeisan.SuspendLayout()
        CType(Me.gpbProjectOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Text = "プロジェクト原価管理処理"
        '
        'gpbProjectDaichoOutput
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbProjectDaichoOutput.ContentAreaAppearance = Appearance1
        Me.gpbProjectDaichoOutput.Controls.Add(Me.btnmnuPjDaichoOutput)
        Me.gpbProjectDaichoOutput.Controls.Add(Me.lblProjectDaichoOutput)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbProjectDaichoOutput.HeaderAppearance = Appearance4
        Me.gpbProjectDaichoOutput.Location = New System.Drawing.Point(304, 52)
        Me.gpbProjectDaichoOutput.Name = "gpbProjectDaichoOutput"
        Me.gpbProjectDaichoOutput.Size = New System.Drawing.Size(280, 84)
        Me.gpbProjectDaichoOutput.TabIndex = 8
        '
        'btnmnuPjDaichoOutput
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuPjDaichoOutput.Appearance = Appearance2
        Me.btnmnuPjDaichoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjDaichoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjDaichoOutput.ExecuteEnterClick = False
        Me.btnmnuPjDaichoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjDaichoOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPjDaichoOutput.MenuID = "mnuPjDaichoOutput"
        Me.btnmnuPjDaichoOutput.MenuNumber = "51"
        Me.btnmnuPjDaichoOutput.Name = "btnmnuPjDaichoOutput"
        Me.btnmnuPjDaichoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjDaichoOutput.TabIndex = 1
        Me.btnmnuPjDaichoOutput.Text = "btnmnuPjDaichoOutput"
        Me.btnmnuPjDaichoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblProjectDaichoOutput
        '
        Appearance3.ImageBackground = CType(resources.GetObject("Appearance3.ImageBackground"), System.Drawing.Image)
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblProjectDaichoOutput.Appearance = Appearance3
        Me.lblProjectDaichoOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectDaichoOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblProjectDaichoOutput.Name = "lblProjectDaichoOutput"
        Me.lblProjectDaichoOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblProjectDaichoOutput.TabIndex = 0
        Me.lblProjectDaichoOutput.Text = "プロジェクト台帳出力"
        '
        'gpbProjectInput
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbProjectInput.ContentAreaAppearance = Appearance5
        Me.gpbProjectInput.Controls.Add(Me.btnmnuPjOutputNameInput)
        Me.gpbProjectInput.Controls.Add(Me.btnmnuPjZandakaInput)
        Me.gpbProjectInput.Controls.Add(Me.btnmnuPjYosanInput)
        Me.gpbProjectInput.Controls.Add(Me.btnmnuPjHaifusakiInput)
        Me.gpbProjectInput.Controls.Add(Me.btnmnuPjInput)
        Me.gpbProjectInput.Controls.Add(Me.lblProjectInput)
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbProjectInput.HeaderAppearance = Appearance12
        Me.gpbProjectInput.Location = New System.Drawing.Point(8, 52)
        Me.gpbProjectInput.Name = "gpbProjectInput"
        Me.gpbProjectInput.Size = New System.Drawing.Size(280, 216)
        Me.gpbProjectInput.TabIndex = 6
        '
        'btnmnuPjOutputNameInput
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuPjOutputNameInput.Appearance = Appearance6
        Me.btnmnuPjOutputNameInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjOutputNameInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjOutputNameInput.ExecuteEnterClick = False
        Me.btnmnuPjOutputNameInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjOutputNameInput.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuPjOutputNameInput.MenuID = "mnuPjOutputNameInput"
        Me.btnmnuPjOutputNameInput.MenuNumber = "36"
        Me.btnmnuPjOutputNameInput.Name = "btnmnuPjOutputNameInput"
        Me.btnmnuPjOutputNameInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjOutputNameInput.TabIndex = 6
        Me.btnmnuPjOutputNameInput.Text = "btnmnuPjOutputNameInput"
        Me.btnmnuPjOutputNameInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjZandakaInput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuPjZandakaInput.Appearance = Appearance7
        Me.btnmnuPjZandakaInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjZandakaInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjZandakaInput.ExecuteEnterClick = False
        Me.btnmnuPjZandakaInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjZandakaInput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuPjZandakaInput.MenuID = "mnuPjZandakaInput"
        Me.btnmnuPjZandakaInput.MenuNumber = "34"
        Me.btnmnuPjZandakaInput.Name = "btnmnuPjZandakaInput"
        Me.btnmnuPjZandakaInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjZandakaInput.TabIndex = 4
        Me.btnmnuPjZandakaInput.Text = "btnmnuPjZandakaInput"
        Me.btnmnuPjZandakaInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjYosanInput
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuPjYosanInput.Appearance = Appearance8
        Me.btnmnuPjYosanInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjYosanInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjYosanInput.ExecuteEnterClick = False
        Me.btnmnuPjYosanInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjYosanInput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuPjYosanInput.MenuID = "mnuPjYosanInput"
        Me.btnmnuPjYosanInput.MenuNumber = "33"
        Me.btnmnuPjYosanInput.Name = "btnmnuPjYosanInput"
        Me.btnmnuPjYosanInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjYosanInput.TabIndex = 3
        Me.btnmnuPjYosanInput.Text = "btnmnuPjYosanInput"
        Me.btnmnuPjYosanInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjHaifusakiInput
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuPjHaifusakiInput.Appearance = Appearance9
        Me.btnmnuPjHaifusakiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjHaifusakiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjHaifusakiInput.ExecuteEnterClick = False
        Me.btnmnuPjHaifusakiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjHaifusakiInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuPjHaifusakiInput.MenuID = "mnuPjHaifusakiInput"
        Me.btnmnuPjHaifusakiInput.MenuNumber = "32"
        Me.btnmnuPjHaifusakiInput.Name = "btnmnuPjHaifusakiInput"
        Me.btnmnuPjHaifusakiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjHaifusakiInput.TabIndex = 2
        Me.btnmnuPjHaifusakiInput.Text = "btnmnuPjHaifusakiInput"
        Me.btnmnuPjHaifusakiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjInput
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuPjInput.Appearance = Appearance10
        Me.btnmnuPjInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjInput.ExecuteEnterClick = False
        Me.btnmnuPjInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPjInput.MenuID = "mnuPjInput"
        Me.btnmnuPjInput.MenuNumber = "31"
        Me.btnmnuPjInput.Name = "btnmnuPjInput"
        Me.btnmnuPjInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjInput.TabIndex = 1
        Me.btnmnuPjInput.Text = "btnmnuPjInput"
        Me.btnmnuPjInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblProjectInput
        '
        Appearance11.ImageBackground = CType(resources.GetObject("Appearance11.ImageBackground"), System.Drawing.Image)
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblProjectInput.Appearance = Appearance11
        Me.lblProjectInput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectInput.Location = New System.Drawing.Point(0, 2)
        Me.lblProjectInput.Name = "lblProjectInput"
        Me.lblProjectInput.Size = New System.Drawing.Size(280, 38)
        Me.lblProjectInput.TabIndex = 0
        Me.lblProjectInput.Text = "プロジェクト情報"
        '
        'gpbProjectKeisan
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbProjectKeisan.ContentAreaAppearance = Appearance13
        Me.gpbProjectKeisan.Controls.Add(Me.lblProjectKeisan)
        Me.gpbProjectKeisan.Controls.Add(Me.btnmnuPjKeisan)
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbProjectKeisan.HeaderAppearance = Appearance16
        Me.gpbProjectKeisan.Location = New System.Drawing.Point(8, 279)
        Me.gpbProjectKeisan.Name = "gpbProjectKeisan"
        Me.gpbProjectKeisan.Size = New System.Drawing.Size(280, 136)
        Me.gpbProjectKeisan.TabIndex = 7
        '
        'lblProjectKeisan
        '
        Appearance14.ImageBackground = CType(resources.GetObject("Appearance14.ImageBackground"), System.Drawing.Image)
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblProjectKeisan.Appearance = Appearance14
        Me.lblProjectKeisan.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectKeisan.Location = New System.Drawing.Point(0, 2)
        Me.lblProjectKeisan.Name = "lblProjectKeisan"
        Me.lblProjectKeisan.Size = New System.Drawing.Size(280, 38)
        Me.lblProjectKeisan.TabIndex = 0
        Me.lblProjectKeisan.Text = "プロジェクト原価計算処理"
        '
        'btnmnuPjKeisan
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnmnuPjKeisan.Appearance = Appearance15
        Me.btnmnuPjKeisan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjKeisan.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjKeisan.ExecuteEnterClick = False
        Me.btnmnuPjKeisan.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjKeisan.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPjKeisan.MenuID = "mnuPjKeisan"
        Me.btnmnuPjKeisan.MenuNumber = "41"
        Me.btnmnuPjKeisan.Name = "btnmnuPjKeisan"
        Me.btnmnuPjKeisan.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjKeisan.TabIndex = 1
        Me.btnmnuPjKeisan.Text = "btnmnuPjKeisan"
        Me.btnmnuPjKeisan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbProjectOutput
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbProjectOutput.ContentAreaAppearance = Appearance17
        Me.gpbProjectOutput.Controls.Add(Me.btnmnuPjSonnekiOutput)
        Me.gpbProjectOutput.Controls.Add(Me.btnmnuPjHaifugakuOutput)
        Me.gpbProjectOutput.Controls.Add(Me.btnmnuPjRengetsuOutput)
        Me.gpbProjectOutput.Controls.Add(Me.btnmnuPjGenkaOutput)
        Me.gpbProjectOutput.Controls.Add(Me.btnmnuPjKanriOutput)
        Me.gpbProjectOutput.Controls.Add(Me.lblProjectOutput)
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbProjectOutput.HeaderAppearance = Appearance24
        Me.gpbProjectOutput.Location = New System.Drawing.Point(304, 167)
        Me.gpbProjectOutput.Name = "gpbProjectOutput"
        Me.gpbProjectOutput.Size = New System.Drawing.Size(280, 248)
        Me.gpbProjectOutput.TabIndex = 9
        '
        'btnmnuPjSonnekiOutput
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuPjSonnekiOutput.Appearance = Appearance18
        Me.btnmnuPjSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuPjSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjSonnekiOutput.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuPjSonnekiOutput.MenuID = "mnuPjSonnekiOutput"
        Me.btnmnuPjSonnekiOutput.MenuNumber = "65"
        Me.btnmnuPjSonnekiOutput.Name = "btnmnuPjSonnekiOutput"
        Me.btnmnuPjSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjSonnekiOutput.TabIndex = 5
        Me.btnmnuPjSonnekiOutput.Text = "btnmnuPjSonnekiOutput"
        Me.btnmnuPjSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjHaifugakuOutput
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuPjHaifugakuOutput.Appearance = Appearance19
        Me.btnmnuPjHaifugakuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjHaifugakuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjHaifugakuOutput.ExecuteEnterClick = False
        Me.btnmnuPjHaifugakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjHaifugakuOutput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuPjHaifugakuOutput.MenuID = "mnuPjHaifugakuOutput"
        Me.btnmnuPjHaifugakuOutput.MenuNumber = "64"
        Me.btnmnuPjHaifugakuOutput.Name = "btnmnuPjHaifugakuOutput"
        Me.btnmnuPjHaifugakuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjHaifugakuOutput.TabIndex = 4
        Me.btnmnuPjHaifugakuOutput.Text = "btnmnuPjHaifugakuOutput"
        Me.btnmnuPjHaifugakuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjRengetsuOutput
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuPjRengetsuOutput.Appearance = Appearance20
        Me.btnmnuPjRengetsuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjRengetsuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjRengetsuOutput.ExecuteEnterClick = False
        Me.btnmnuPjRengetsuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjRengetsuOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuPjRengetsuOutput.MenuID = "mnuPjRengetsuOutput"
        Me.btnmnuPjRengetsuOutput.MenuNumber = "63"
        Me.btnmnuPjRengetsuOutput.Name = "btnmnuPjRengetsuOutput"
        Me.btnmnuPjRengetsuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjRengetsuOutput.TabIndex = 3
        Me.btnmnuPjRengetsuOutput.Text = "btnmnuPjRengetsuOutput"
        Me.btnmnuPjRengetsuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjGenkaOutput
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnmnuPjGenkaOutput.Appearance = Appearance21
        Me.btnmnuPjGenkaOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjGenkaOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjGenkaOutput.ExecuteEnterClick = False
        Me.btnmnuPjGenkaOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjGenkaOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuPjGenkaOutput.MenuID = "mnuPjGenkaOutput"
        Me.btnmnuPjGenkaOutput.MenuNumber = "62"
        Me.btnmnuPjGenkaOutput.Name = "btnmnuPjGenkaOutput"
        Me.btnmnuPjGenkaOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjGenkaOutput.TabIndex = 2
        Me.btnmnuPjGenkaOutput.Text = "btnmnuPjGenkaOutput"
        Me.btnmnuPjGenkaOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuPjKanriOutput
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.btnmnuPjKanriOutput.Appearance = Appearance22
        Me.btnmnuPjKanriOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPjKanriOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPjKanriOutput.ExecuteEnterClick = False
        Me.btnmnuPjKanriOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPjKanriOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPjKanriOutput.MenuID = "mnuPjKanriOutput"
        Me.btnmnuPjKanriOutput.MenuNumber = "61"
        Me.btnmnuPjKanriOutput.Name = "btnmnuPjKanriOutput"
        Me.btnmnuPjKanriOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPjKanriOutput.TabIndex = 1
        Me.btnmnuPjKanriOutput.Text = "btnmnuPjKanriOutput"
        Me.btnmnuPjKanriOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblProjectOutput
        '
        Appearance23.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblProjectOutput.Appearance = Appearance23
        Me.lblProjectOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblProjectOutput.Name = "lblProjectOutput"
        Me.lblProjectOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblProjectOutput.TabIndex = 0
        Me.lblProjectOutput.Text = "プロジェクト管理資料出力"
        '
        'ZaiFwMenuPageProjectKanri
        '
        Me.Controls.Add(Me.gpbProjectOutput)
        Me.Controls.Add(Me.gpbProjectDaichoOutput)
        Me.Controls.Add(Me.gpbProjectInput)
        Me.Controls.Add(Me.gpbProjectKeisan)
        Me.Name = "ZaiFwMenuPageProjectKanri"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectKeisan, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectInput, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectDaichoOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectOutput, 0)
        CType(Me.gpbProjectDaichoOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectDaichoOutput.ResumeLayout(False)
        CType(Me.gpbProjectInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectInput.ResumeLayout(False)
        CType(Me.gpbProjectKeisan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectKeisan.ResumeLayout(False)
        CType(Me.gpbProjectOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnmnuPjDaichoOutput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjZandakaInput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjYosanInput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjInput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents gpbProjectDaichoOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblProjectDaichoOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbProjectInput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblProjectInput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents gpbProjectKeisan As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbProjectOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblProjectOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuPjOutputNameInput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjHaifusakiInput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjKeisan As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjSonnekiOutput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjHaifugakuOutput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjRengetsuOutput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjGenkaOutput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents btnmnuPjKanriOutput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents lblProjectKeisan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
