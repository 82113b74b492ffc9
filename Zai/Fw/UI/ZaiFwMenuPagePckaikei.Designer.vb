<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwMenuPagePckaikei
    Inherits ZaiFwMenuPageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPagePckaikei))
        Me.gpbBumonInfo = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuPcShiwakeDataImport = New ZaiFwMenuButton(Me.components)
        Me.lblPCkaikeiTorikomi = New Framework.UI.JalnorexLabel()
        Me.btnmnuPckaikeiShiwakeHenkanBatch = New ZaiFwMenuButton(Me.components)
        Me.gpbBumonMotoChoOutput = New Framework.UI.JalnorexGroupBox()
        Me.lblPCaikeicSettei = New Framework.UI.JalnorexLabel()
        Me.btnmnuPckaikeiMasterParamMapping0 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuPckaikeiOtherMasterList = New ZaiFwMenuButton(Me.components)
        Me.btnmnuPckaikeiMasterParamMapping9 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuPckaikeiMasterParamMapping2 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuPckaikeiMasterParamMapping1 = New ZaiFwMenuButton(Me.components)
        Me.JalnorexGroupBox1 = New Framework.UI.JalnorexGroupBox()
        Me.lblSentaku = New Framework.UI.JalnorexLabel()
        Me.btnmnuPckaikeiSetting = New ZaiFwMenuButton(Me.components)
        Me.JalnorexGroupBox2 = New Framework.UI.JalnorexGroupBox()
        Me.lblTokubetsu = New Framework.UI.JalnorexLabel()
        Me.btnmnuPckaikeiEditPackage = New ZaiFwMenuButton(Me.components)
        Me.btnmnuPckaikeiShiwakeMapping = New ZaiFwMenuButton(Me.components)
        Me.lblHelpLink = New System.Windows.Forms.LinkLabel()
        CType(Me.gpbBumonInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonInfo.SuspendLayout()
        CType(Me.gpbBumonMotoChoOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonMotoChoOutput.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexGroupBox1.SuspendLayout()
        CType(Me.JalnorexGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexGroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "PC会計データ取込処理"
        '
        'gpbBumonInfo
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonInfo.ContentAreaAppearance = Appearance1
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuPcShiwakeDataImport)
        Me.gpbBumonInfo.Controls.Add(Me.lblPCkaikeiTorikomi)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuPckaikeiShiwakeHenkanBatch)
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonInfo.HeaderAppearance = Appearance5
        Me.gpbBumonInfo.Location = New System.Drawing.Point(8, 52)
        Me.gpbBumonInfo.Name = "gpbBumonInfo"
        Me.gpbBumonInfo.Size = New System.Drawing.Size(280, 104)
        Me.gpbBumonInfo.TabIndex = 1
        '
        'btnmnuPcShiwakeDataImport
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuPcShiwakeDataImport.Appearance = Appearance2
        Me.btnmnuPcShiwakeDataImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPcShiwakeDataImport.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPcShiwakeDataImport.ExecuteEnterClick = False
        Me.btnmnuPcShiwakeDataImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPcShiwakeDataImport.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuPcShiwakeDataImport.MenuID = "mnuPcShiwakeDataImport"
        Me.btnmnuPcShiwakeDataImport.MenuNumber = "32"
        Me.btnmnuPcShiwakeDataImport.Name = "btnmnuPcShiwakeDataImport"
        Me.btnmnuPcShiwakeDataImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPcShiwakeDataImport.TabIndex = 2
        Me.btnmnuPcShiwakeDataImport.Text = "btnmnuPcShiwakeDataImport"
        Me.btnmnuPcShiwakeDataImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPcShiwakeDataImport.UseKomonsakiUser = False
        '
        'lblPCkaikeiTorikomi
        '
        Appearance3.ImageBackground = CType(resources.GetObject("Appearance3.ImageBackground"), System.Drawing.Image)
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblPCkaikeiTorikomi.Appearance = Appearance3
        Me.lblPCkaikeiTorikomi.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPCkaikeiTorikomi.Location = New System.Drawing.Point(0, 2)
        Me.lblPCkaikeiTorikomi.Name = "lblPCkaikeiTorikomi"
        Me.lblPCkaikeiTorikomi.Size = New System.Drawing.Size(280, 38)
        Me.lblPCkaikeiTorikomi.TabIndex = 0
        Me.lblPCkaikeiTorikomi.Text = "取込処理"
        '
        'btnmnuPckaikeiShiwakeHenkanBatch
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiShiwakeHenkanBatch.Appearance = Appearance4
        Me.btnmnuPckaikeiShiwakeHenkanBatch.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiShiwakeHenkanBatch.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiShiwakeHenkanBatch.ExecuteEnterClick = False
        Me.btnmnuPckaikeiShiwakeHenkanBatch.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiShiwakeHenkanBatch.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPckaikeiShiwakeHenkanBatch.MenuID = "mnuPckaikeiShiwakeHenkanBatch"
        Me.btnmnuPckaikeiShiwakeHenkanBatch.MenuNumber = "31"
        Me.btnmnuPckaikeiShiwakeHenkanBatch.Name = "btnmnuPckaikeiShiwakeHenkanBatch"
        Me.btnmnuPckaikeiShiwakeHenkanBatch.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiShiwakeHenkanBatch.TabIndex = 1
        Me.btnmnuPckaikeiShiwakeHenkanBatch.Text = "btnmnuPckaikeiShiwakeHenkanBatch"
        Me.btnmnuPckaikeiShiwakeHenkanBatch.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiShiwakeHenkanBatch.UseKomonsakiUser = False
        '
        'gpbBumonMotoChoOutput
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonMotoChoOutput.ContentAreaAppearance = Appearance6
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.lblPCaikeicSettei)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuPckaikeiMasterParamMapping0)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuPckaikeiOtherMasterList)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuPckaikeiMasterParamMapping9)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuPckaikeiMasterParamMapping2)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuPckaikeiMasterParamMapping1)
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonMotoChoOutput.HeaderAppearance = Appearance13
        Me.gpbBumonMotoChoOutput.Location = New System.Drawing.Point(8, 182)
        Me.gpbBumonMotoChoOutput.Name = "gpbBumonMotoChoOutput"
        Me.gpbBumonMotoChoOutput.Size = New System.Drawing.Size(280, 210)
        Me.gpbBumonMotoChoOutput.TabIndex = 2
        '
        'lblPCaikeicSettei
        '
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblPCaikeicSettei.Appearance = Appearance7
        Me.lblPCaikeicSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPCaikeicSettei.Location = New System.Drawing.Point(0, 2)
        Me.lblPCaikeicSettei.Name = "lblPCaikeicSettei"
        Me.lblPCaikeicSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblPCaikeicSettei.TabIndex = 0
        Me.lblPCaikeicSettei.Text = "設定処理"
        '
        'btnmnuPckaikeiMasterParamMapping0
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiMasterParamMapping0.Appearance = Appearance8
        Me.btnmnuPckaikeiMasterParamMapping0.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiMasterParamMapping0.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiMasterParamMapping0.ExecuteEnterClick = False
        Me.btnmnuPckaikeiMasterParamMapping0.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiMasterParamMapping0.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPckaikeiMasterParamMapping0.MenuID = "mnuPckaikeiMasterParamMapping0"
        Me.btnmnuPckaikeiMasterParamMapping0.MenuNumber = "41"
        Me.btnmnuPckaikeiMasterParamMapping0.Name = "btnmnuPckaikeiMasterParamMapping0"
        Me.btnmnuPckaikeiMasterParamMapping0.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiMasterParamMapping0.TabIndex = 1
        Me.btnmnuPckaikeiMasterParamMapping0.Text = "btnmnuPckaikeiMasterParamMapping0"
        Me.btnmnuPckaikeiMasterParamMapping0.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiMasterParamMapping0.UseKomonsakiUser = False
        '
        'btnmnuPckaikeiOtherMasterList
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiOtherMasterList.Appearance = Appearance9
        Me.btnmnuPckaikeiOtherMasterList.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiOtherMasterList.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiOtherMasterList.ExecuteEnterClick = False
        Me.btnmnuPckaikeiOtherMasterList.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiOtherMasterList.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuPckaikeiOtherMasterList.MenuID = "mnuPckaikeiOtherMasterList"
        Me.btnmnuPckaikeiOtherMasterList.MenuNumber = "46"
        Me.btnmnuPckaikeiOtherMasterList.Name = "btnmnuPckaikeiOtherMasterList"
        Me.btnmnuPckaikeiOtherMasterList.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiOtherMasterList.TabIndex = 5
        Me.btnmnuPckaikeiOtherMasterList.Text = "btnmnuPckaikeiOtherMasterList"
        Me.btnmnuPckaikeiOtherMasterList.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiOtherMasterList.UseKomonsakiUser = False
        '
        'btnmnuPckaikeiMasterParamMapping9
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiMasterParamMapping9.Appearance = Appearance10
        Me.btnmnuPckaikeiMasterParamMapping9.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiMasterParamMapping9.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiMasterParamMapping9.ExecuteEnterClick = False
        Me.btnmnuPckaikeiMasterParamMapping9.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiMasterParamMapping9.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuPckaikeiMasterParamMapping9.MenuID = "mnuPckaikeiMasterParamMapping9"
        Me.btnmnuPckaikeiMasterParamMapping9.MenuNumber = "45"
        Me.btnmnuPckaikeiMasterParamMapping9.Name = "btnmnuPckaikeiMasterParamMapping9"
        Me.btnmnuPckaikeiMasterParamMapping9.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiMasterParamMapping9.TabIndex = 4
        Me.btnmnuPckaikeiMasterParamMapping9.Text = "btnmnuPckaikeiMasterParamMapping9"
        Me.btnmnuPckaikeiMasterParamMapping9.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiMasterParamMapping9.UseKomonsakiUser = False
        '
        'btnmnuPckaikeiMasterParamMapping2
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiMasterParamMapping2.Appearance = Appearance11
        Me.btnmnuPckaikeiMasterParamMapping2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiMasterParamMapping2.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiMasterParamMapping2.ExecuteEnterClick = False
        Me.btnmnuPckaikeiMasterParamMapping2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiMasterParamMapping2.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuPckaikeiMasterParamMapping2.MenuID = "mnuPckaikeiMasterParamMapping2"
        Me.btnmnuPckaikeiMasterParamMapping2.MenuNumber = "43"
        Me.btnmnuPckaikeiMasterParamMapping2.Name = "btnmnuPckaikeiMasterParamMapping2"
        Me.btnmnuPckaikeiMasterParamMapping2.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiMasterParamMapping2.TabIndex = 3
        Me.btnmnuPckaikeiMasterParamMapping2.Text = "btnmnuPckaikeiMasterParamMapping2"
        Me.btnmnuPckaikeiMasterParamMapping2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiMasterParamMapping2.UseKomonsakiUser = False
        '
        'btnmnuPckaikeiMasterParamMapping1
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiMasterParamMapping1.Appearance = Appearance12
        Me.btnmnuPckaikeiMasterParamMapping1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiMasterParamMapping1.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiMasterParamMapping1.ExecuteEnterClick = False
        Me.btnmnuPckaikeiMasterParamMapping1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiMasterParamMapping1.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuPckaikeiMasterParamMapping1.MenuID = "mnuPckaikeiMasterParamMapping1"
        Me.btnmnuPckaikeiMasterParamMapping1.MenuNumber = "42"
        Me.btnmnuPckaikeiMasterParamMapping1.Name = "btnmnuPckaikeiMasterParamMapping1"
        Me.btnmnuPckaikeiMasterParamMapping1.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiMasterParamMapping1.TabIndex = 2
        Me.btnmnuPckaikeiMasterParamMapping1.Text = "btnmnuPckaikeiMasterParamMapping1"
        Me.btnmnuPckaikeiMasterParamMapping1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiMasterParamMapping1.UseKomonsakiUser = False
        '
        'JalnorexGroupBox1
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.JalnorexGroupBox1.ContentAreaAppearance = Appearance14
        Me.JalnorexGroupBox1.Controls.Add(Me.lblSentaku)
        Me.JalnorexGroupBox1.Controls.Add(Me.btnmnuPckaikeiSetting)
        Appearance17.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance17
        Me.JalnorexGroupBox1.Location = New System.Drawing.Point(304, 52)
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        Me.JalnorexGroupBox1.Size = New System.Drawing.Size(280, 82)
        Me.JalnorexGroupBox1.TabIndex = 3
        '
        'lblSentaku
        '
        Appearance15.ImageBackground = CType(resources.GetObject("Appearance15.ImageBackground"), System.Drawing.Image)
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblSentaku.Appearance = Appearance15
        Me.lblSentaku.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSentaku.Location = New System.Drawing.Point(0, 2)
        Me.lblSentaku.Name = "lblSentaku"
        Me.lblSentaku.Size = New System.Drawing.Size(280, 38)
        Me.lblSentaku.TabIndex = 0
        Me.lblSentaku.Text = "選択処理"
        '
        'btnmnuPckaikeiSetting
        '
        Appearance16.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiSetting.Appearance = Appearance16
        Me.btnmnuPckaikeiSetting.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiSetting.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiSetting.ExecuteEnterClick = False
        Me.btnmnuPckaikeiSetting.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiSetting.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPckaikeiSetting.MenuID = "mnuPckaikeiSetting"
        Me.btnmnuPckaikeiSetting.MenuNumber = "51"
        Me.btnmnuPckaikeiSetting.Name = "btnmnuPckaikeiSetting"
        Me.btnmnuPckaikeiSetting.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiSetting.TabIndex = 1
        Me.btnmnuPckaikeiSetting.Text = "btnmnuPckaikeiSetting"
        Me.btnmnuPckaikeiSetting.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiSetting.UseKomonsakiUser = False
        '
        'JalnorexGroupBox2
        '
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.JalnorexGroupBox2.ContentAreaAppearance = Appearance18
        Me.JalnorexGroupBox2.Controls.Add(Me.lblTokubetsu)
        Me.JalnorexGroupBox2.Controls.Add(Me.btnmnuPckaikeiEditPackage)
        Me.JalnorexGroupBox2.Controls.Add(Me.btnmnuPckaikeiShiwakeMapping)
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox2.HeaderAppearance = Appearance22
        Me.JalnorexGroupBox2.Location = New System.Drawing.Point(304, 151)
        Me.JalnorexGroupBox2.Name = "JalnorexGroupBox2"
        Me.JalnorexGroupBox2.Size = New System.Drawing.Size(280, 133)
        Me.JalnorexGroupBox2.TabIndex = 4
        '
        'lblTokubetsu
        '
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblTokubetsu.Appearance = Appearance19
        Me.lblTokubetsu.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsu.Location = New System.Drawing.Point(0, 2)
        Me.lblTokubetsu.Name = "lblTokubetsu"
        Me.lblTokubetsu.Size = New System.Drawing.Size(280, 38)
        Me.lblTokubetsu.TabIndex = 0
        Me.lblTokubetsu.Text = "特別処理"
        '
        'btnmnuPckaikeiEditPackage
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiEditPackage.Appearance = Appearance20
        Me.btnmnuPckaikeiEditPackage.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiEditPackage.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiEditPackage.ExecuteEnterClick = False
        Me.btnmnuPckaikeiEditPackage.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiEditPackage.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuPckaikeiEditPackage.MenuID = "mnuPckaikeiEditPackage"
        Me.btnmnuPckaikeiEditPackage.MenuNumber = "61"
        Me.btnmnuPckaikeiEditPackage.Name = "btnmnuPckaikeiEditPackage"
        Me.btnmnuPckaikeiEditPackage.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiEditPackage.TabIndex = 1
        Me.btnmnuPckaikeiEditPackage.Text = "btnmnuPckaikeiEditPackage"
        Me.btnmnuPckaikeiEditPackage.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiEditPackage.UseKomonsakiUser = False
        '
        'btnmnuPckaikeiShiwakeMapping
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnmnuPckaikeiShiwakeMapping.Appearance = Appearance21
        Me.btnmnuPckaikeiShiwakeMapping.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuPckaikeiShiwakeMapping.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuPckaikeiShiwakeMapping.ExecuteEnterClick = False
        Me.btnmnuPckaikeiShiwakeMapping.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuPckaikeiShiwakeMapping.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuPckaikeiShiwakeMapping.MenuID = "mnuPckaikeiShiwakeMapping"
        Me.btnmnuPckaikeiShiwakeMapping.MenuNumber = "63"
        Me.btnmnuPckaikeiShiwakeMapping.Name = "btnmnuPckaikeiShiwakeMapping"
        Me.btnmnuPckaikeiShiwakeMapping.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuPckaikeiShiwakeMapping.TabIndex = 2
        Me.btnmnuPckaikeiShiwakeMapping.Text = "btnmnuPckaikeiShiwakeMapping"
        Me.btnmnuPckaikeiShiwakeMapping.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuPckaikeiShiwakeMapping.UseKomonsakiUser = False
        '
        'lblHelpLink
        '
        Me.lblHelpLink.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHelpLink.Location = New System.Drawing.Point(279, 420)
        Me.lblHelpLink.Name = "lblHelpLink"
        Me.lblHelpLink.Size = New System.Drawing.Size(318, 19)
        Me.lblHelpLink.TabIndex = 17
        Me.lblHelpLink.TabStop = True
        Me.lblHelpLink.Text = "【ヘルプ】ＰＣ会計データ取込処理　操作説明書≫"
        '
        'ZaiFwMenuPagePckaikei
        '
        Me.Controls.Add(Me.lblHelpLink)
        Me.Controls.Add(Me.JalnorexGroupBox2)
        Me.Controls.Add(Me.JalnorexGroupBox1)
        Me.Controls.Add(Me.gpbBumonMotoChoOutput)
        Me.Controls.Add(Me.gpbBumonInfo)
        Me.Name = "ZaiFwMenuPagePckaikei"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonMotoChoOutput, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox2, 0)
        Me.Controls.SetChildIndex(Me.lblHelpLink, 0)
        CType(Me.gpbBumonInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonInfo.ResumeLayout(False)
        CType(Me.gpbBumonMotoChoOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonMotoChoOutput.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexGroupBox1.ResumeLayout(False)
        CType(Me.JalnorexGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexGroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbBumonInfo As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblPCkaikeiTorikomi As Framework.UI.JalnorexLabel
    Protected Friend WithEvents gpbBumonMotoChoOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblPCaikeicSettei As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexGroupBox1 As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblSentaku As Framework.UI.JalnorexLabel
    Protected Friend WithEvents JalnorexGroupBox2 As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblTokubetsu As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuPckaikeiShiwakeHenkanBatch As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiMasterParamMapping0 As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiOtherMasterList As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiMasterParamMapping9 As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiMasterParamMapping2 As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiMasterParamMapping1 As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiSetting As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiEditPackage As ZaiFwMenuButton
    Friend WithEvents btnmnuPckaikeiShiwakeMapping As ZaiFwMenuButton
    Friend WithEvents lblHelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents btnmnuPcShiwakeDataImport As ZaiFwMenuButton
End Class
