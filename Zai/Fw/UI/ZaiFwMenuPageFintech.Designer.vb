Partial Class ZaiFwMenuPageFintech
    Inherits ZaiFwMenuPageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnmnuFtBankFileDataImport As ZaiFwMenuButton
    Friend WithEvents btnmnuFtMappingBankFileInput As ZaiFwMenuButton
    Protected Friend WithEvents gpbFtZaimSetting As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuFtZaimPortal As ZaiFwMenuButton
    Friend WithEvents lblGinkoSettei As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuFtMappingBankInput As ZaiFwMenuButton
    Protected Friend WithEvents gpbFtMappingReceiptInput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblTsuChoTorikomi As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuFtReceiptDataImport As ZaiFwMenuButton
    Friend WithEvents gpbFtRiyoJisseki As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuFtRiyoJisseki As ZaiFwMenuButton
    Friend WithEvents lblTokubetsu As Framework.UI.JalnorexLabel
    Friend WithEvents gpbFtFinancialSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuFtFinancialSelect As ZaiFwMenuButton
    Friend WithEvents lblGinkoTorikomi As Framework.UI.JalnorexLabel
    Friend WithEvents gpbFtReceiptDataImport As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuFtMappingReceiptInput As ZaiFwMenuButton
    Friend WithEvents lblTsuChoSettei As Framework.UI.JalnorexLabel
    Protected Friend WithEvents gpbFtZaim As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblGinkoJizenSettei As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuFtZaimRenkei As ZaiFwMenuButton
    Friend WithEvents btnmnuFtMappingAccountInput As ZaiFwMenuButton
    Friend WithEvents btnmnuFtMappingReceiptInput4 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtMappingReceiptInput3 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtMappingReceiptInput2 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtMappingBankFileInput2 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtMappingReceiptInput5 As ZaiFwMenuButton
    Friend WithEvents btnmnuFtFreeFormat As ZaiFwMenuButton

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageFintech))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnmnuFtBankFileDataImport = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuFtMappingBankFileInput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.gpbFtZaimSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtMappingBankFileInput2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuFtZaimPortal = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblGinkoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuFtMappingBankInput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.gpbFtMappingReceiptInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtFreeFormat = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblTsuChoTorikomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuFtReceiptDataImport = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.gpbFtRiyoJisseki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtRiyoJisseki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblTokubetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbFtFinancialSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtFinancialSelect = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblGinkoTorikomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbFtReceiptDataImport = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuFtMappingReceiptInput5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuFtMappingReceiptInput4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuFtMappingReceiptInput3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuFtMappingReceiptInput2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuFtMappingReceiptInput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblTsuChoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbFtZaim = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblGinkoJizenSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuFtZaimRenkei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuFtMappingAccountInput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        CType(Me.gpbFtZaimSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtZaimSetting.SuspendLayout()
        CType(Me.gpbFtMappingReceiptInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtMappingReceiptInput.SuspendLayout()
        CType(Me.gpbFtRiyoJisseki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtRiyoJisseki.SuspendLayout()
        CType(Me.gpbFtFinancialSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtFinancialSelect.SuspendLayout()
        CType(Me.gpbFtReceiptDataImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtReceiptDataImport.SuspendLayout()
        CType(Me.gpbFtZaim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFtZaim.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "スマート・インプット処理"
        '
        'btnmnuFtBankFileDataImport
        '
        Appearance1.TextHAlignAsString = "Left"
        Me.btnmnuFtBankFileDataImport.Appearance = Appearance1
        Me.btnmnuFtBankFileDataImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtBankFileDataImport.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtBankFileDataImport.ExecuteEnterClick = False
        Me.btnmnuFtBankFileDataImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtBankFileDataImport.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuFtBankFileDataImport.MenuID = "mnuFtBankFileDataImport"
        Me.btnmnuFtBankFileDataImport.MenuNumber = "72"
        Me.btnmnuFtBankFileDataImport.Name = "btnmnuFtBankFileDataImport"
        Me.btnmnuFtBankFileDataImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtBankFileDataImport.TabIndex = 1
        Me.btnmnuFtBankFileDataImport.Text = "btnmnuFtBankFileDataImport"
        Me.btnmnuFtBankFileDataImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtMappingBankFileInput
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingBankFileInput.Appearance = Appearance3
        Me.btnmnuFtMappingBankFileInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingBankFileInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingBankFileInput.ExecuteEnterClick = False
        Me.btnmnuFtMappingBankFileInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingBankFileInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuFtMappingBankFileInput.MenuID = "mnuFtMappingBankFileInput"
        Me.btnmnuFtMappingBankFileInput.MenuNumber = "82"
        Me.btnmnuFtMappingBankFileInput.Name = "btnmnuFtMappingBankFileInput"
        Me.btnmnuFtMappingBankFileInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingBankFileInput.TabIndex = 1
        Me.btnmnuFtMappingBankFileInput.Text = "btnmnuFtMappingBankFileInput"
        Me.btnmnuFtMappingBankFileInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbFtZaimSetting
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtZaimSetting.ContentAreaAppearance = Appearance6
        Me.gpbFtZaimSetting.Controls.Add(Me.btnmnuFtMappingBankFileInput2)
        Me.gpbFtZaimSetting.Controls.Add(Me.btnmnuFtZaimPortal)
        Me.gpbFtZaimSetting.Controls.Add(Me.lblGinkoSettei)
        Me.gpbFtZaimSetting.Controls.Add(Me.btnmnuFtMappingBankInput)
        Me.gpbFtZaimSetting.Controls.Add(Me.btnmnuFtMappingBankFileInput)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtZaimSetting.HeaderAppearance = Appearance2
        Me.gpbFtZaimSetting.Location = New System.Drawing.Point(304, 274)
        Me.gpbFtZaimSetting.Name = "gpbFtZaimSetting"
        Me.gpbFtZaimSetting.Size = New System.Drawing.Size(280, 166)
        Me.gpbFtZaimSetting.TabIndex = 12
        '
        'btnmnuFtMappingBankFileInput2
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingBankFileInput2.Appearance = Appearance5
        Me.btnmnuFtMappingBankFileInput2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingBankFileInput2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingBankFileInput2.ExecuteEnterClick = False
        Me.btnmnuFtMappingBankFileInput2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingBankFileInput2.Location = New System.Drawing.Point(9, 96)
        Me.btnmnuFtMappingBankFileInput2.MenuID = "mnuFtMappingBankFileInput2"
        Me.btnmnuFtMappingBankFileInput2.MenuNumber = "83"
        Me.btnmnuFtMappingBankFileInput2.Name = "btnmnuFtMappingBankFileInput2"
        Me.btnmnuFtMappingBankFileInput2.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingBankFileInput2.TabIndex = 2
        Me.btnmnuFtMappingBankFileInput2.Text = "btnmnuFtMappingBankFileInput2"
        Me.btnmnuFtMappingBankFileInput2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtZaimPortal
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuFtZaimPortal.Appearance = Appearance4
        Me.btnmnuFtZaimPortal.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtZaimPortal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtZaimPortal.ExecuteEnterClick = False
        Me.btnmnuFtZaimPortal.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtZaimPortal.Location = New System.Drawing.Point(8, 134)
        Me.btnmnuFtZaimPortal.MenuID = "mnuFtZaimPortal"
        Me.btnmnuFtZaimPortal.MenuNumber = "89"
        Me.btnmnuFtZaimPortal.Name = "btnmnuFtZaimPortal"
        Me.btnmnuFtZaimPortal.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtZaimPortal.TabIndex = 3
        Me.btnmnuFtZaimPortal.Text = "btnmnuFtZaimPortal"
        Me.btnmnuFtZaimPortal.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblGinkoSettei
        '
        Appearance9.ImageBackground = CType(resources.GetObject("Appearance6.ImageBackground"), System.Drawing.Image)
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblGinkoSettei.Appearance = Appearance9
        Me.lblGinkoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGinkoSettei.Location = New System.Drawing.Point(0, 2)
        Me.lblGinkoSettei.Name = "lblGinkoSettei"
        Me.lblGinkoSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblGinkoSettei.TabIndex = 0
        Me.lblGinkoSettei.Text = "　　　　銀行 ・カードデータ取込 設定処理"
        '
        'btnmnuFtMappingBankInput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingBankInput.Appearance = Appearance7
        Me.btnmnuFtMappingBankInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingBankInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingBankInput.ExecuteEnterClick = False
        Me.btnmnuFtMappingBankInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingBankInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtMappingBankInput.MenuID = "mnuFtMappingBankInput"
        Me.btnmnuFtMappingBankInput.MenuNumber = "81"
        Me.btnmnuFtMappingBankInput.Name = "btnmnuFtMappingBankInput"
        Me.btnmnuFtMappingBankInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingBankInput.TabIndex = 0
        Me.btnmnuFtMappingBankInput.Text = "btnmnuFtMappingBankInput"
        Me.btnmnuFtMappingBankInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbFtMappingReceiptInput
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtMappingReceiptInput.ContentAreaAppearance = Appearance8
        Me.gpbFtMappingReceiptInput.Controls.Add(Me.btnmnuFtFreeFormat)
        Me.gpbFtMappingReceiptInput.Controls.Add(Me.lblTsuChoTorikomi)
        Me.gpbFtMappingReceiptInput.Controls.Add(Me.btnmnuFtReceiptDataImport)
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtMappingReceiptInput.HeaderAppearance = Appearance11
        Me.gpbFtMappingReceiptInput.Location = New System.Drawing.Point(8, 52)
        Me.gpbFtMappingReceiptInput.Name = "gpbFtMappingReceiptInput"
        Me.gpbFtMappingReceiptInput.Size = New System.Drawing.Size(280, 116)
        Me.gpbFtMappingReceiptInput.TabIndex = 7
        '
        'btnmnuFtFreeFormat
        '
        Appearance16.TextHAlignAsString = "Left"
        Me.btnmnuFtFreeFormat.Appearance = Appearance16
        Me.btnmnuFtFreeFormat.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtFreeFormat.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtFreeFormat.ExecuteEnterClick = False
        Me.btnmnuFtFreeFormat.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtFreeFormat.Location = New System.Drawing.Point(8, 84)
        Me.btnmnuFtFreeFormat.MenuID = "mnuFtFreeFormat"
        Me.btnmnuFtFreeFormat.MenuNumber = "39"
        Me.btnmnuFtFreeFormat.Name = "btnmnuFtFreeFormat"
        Me.btnmnuFtFreeFormat.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtFreeFormat.TabIndex = 1
        Me.btnmnuFtFreeFormat.Text = "btnmnuFtFreeFormat"
        Me.btnmnuFtFreeFormat.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTsuChoTorikomi
        '
        Appearance17.ImageBackground = CType(resources.GetObject("Appearance11.ImageBackground"), System.Drawing.Image)
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTsuChoTorikomi.Appearance = Appearance17
        Me.lblTsuChoTorikomi.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuChoTorikomi.Location = New System.Drawing.Point(0, 2)
        Me.lblTsuChoTorikomi.Name = "lblTsuChoTorikomi"
        Me.lblTsuChoTorikomi.Size = New System.Drawing.Size(280, 38)
        Me.lblTsuChoTorikomi.TabIndex = 0
        Me.lblTsuChoTorikomi.Text = "　　　　通帳 ・レシートAI-OCR 読取処理"
        '
        'btnmnuFtReceiptDataImport
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuFtReceiptDataImport.Appearance = Appearance18
        Me.btnmnuFtReceiptDataImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtReceiptDataImport.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtReceiptDataImport.ExecuteEnterClick = False
        Me.btnmnuFtReceiptDataImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtReceiptDataImport.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtReceiptDataImport.MenuID = "mnuFtReceiptDataImport"
        Me.btnmnuFtReceiptDataImport.MenuNumber = "31"
        Me.btnmnuFtReceiptDataImport.Name = "btnmnuFtReceiptDataImport"
        Me.btnmnuFtReceiptDataImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtReceiptDataImport.TabIndex = 0
        Me.btnmnuFtReceiptDataImport.Text = "btnmnuFtReceiptDataImport"
        Me.btnmnuFtReceiptDataImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbFtRiyoJisseki
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtRiyoJisseki.ContentAreaAppearance = Appearance13
        Me.gpbFtRiyoJisseki.Controls.Add(Me.btnmnuFtRiyoJisseki)
        Me.gpbFtRiyoJisseki.Controls.Add(Me.lblTokubetsu)
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtRiyoJisseki.HeaderAppearance = Appearance14
        Me.gpbFtRiyoJisseki.Location = New System.Drawing.Point(8, 357)
        Me.gpbFtRiyoJisseki.Name = "gpbFtRiyoJisseki"
        Me.gpbFtRiyoJisseki.Size = New System.Drawing.Size(280, 83)
        Me.gpbFtRiyoJisseki.TabIndex = 9
        '
        'btnmnuFtRiyoJisseki
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnmnuFtRiyoJisseki.Appearance = Appearance15
        Me.btnmnuFtRiyoJisseki.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtRiyoJisseki.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtRiyoJisseki.ExecuteEnterClick = False
        Me.btnmnuFtRiyoJisseki.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtRiyoJisseki.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtRiyoJisseki.MenuID = "mnuFtRiyoJisseki"
        Me.btnmnuFtRiyoJisseki.MenuNumber = "51"
        Me.btnmnuFtRiyoJisseki.Name = "btnmnuFtRiyoJisseki"
        Me.btnmnuFtRiyoJisseki.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtRiyoJisseki.TabIndex = 0
        Me.btnmnuFtRiyoJisseki.Text = "btnmnuFtRiyoJisseki"
        Me.btnmnuFtRiyoJisseki.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTokubetsu
        '
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokubetsu.Appearance = Appearance10
        Me.lblTokubetsu.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsu.Location = New System.Drawing.Point(0, 2)
        Me.lblTokubetsu.Name = "lblTokubetsu"
        Me.lblTokubetsu.Size = New System.Drawing.Size(280, 38)
        Me.lblTokubetsu.TabIndex = 0
        Me.lblTokubetsu.Text = "　　　　通帳 ・レシートAI-OCR 特別処理"
        '
        'gpbFtFinancialSelect
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtFinancialSelect.ContentAreaAppearance = Appearance20
        Me.gpbFtFinancialSelect.Controls.Add(Me.btnmnuFtFinancialSelect)
        Me.gpbFtFinancialSelect.Controls.Add(Me.lblGinkoTorikomi)
        Me.gpbFtFinancialSelect.Controls.Add(Me.btnmnuFtBankFileDataImport)
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtFinancialSelect.HeaderAppearance = Appearance24
        Me.gpbFtFinancialSelect.Location = New System.Drawing.Point(304, 163)
        Me.gpbFtFinancialSelect.Name = "gpbFtFinancialSelect"
        Me.gpbFtFinancialSelect.Size = New System.Drawing.Size(280, 104)
        Me.gpbFtFinancialSelect.TabIndex = 11
        '
        'btnmnuFtFinancialSelect
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnmnuFtFinancialSelect.Appearance = Appearance21
        Me.btnmnuFtFinancialSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtFinancialSelect.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtFinancialSelect.ExecuteEnterClick = False
        Me.btnmnuFtFinancialSelect.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtFinancialSelect.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtFinancialSelect.MenuID = "mnuFtFinancialSelect"
        Me.btnmnuFtFinancialSelect.MenuNumber = "71"
        Me.btnmnuFtFinancialSelect.Name = "btnmnuFtFinancialSelect"
        Me.btnmnuFtFinancialSelect.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtFinancialSelect.TabIndex = 0
        Me.btnmnuFtFinancialSelect.Text = "btnmnuFtFinancialSelect"
        Me.btnmnuFtFinancialSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblGinkoTorikomi
        '
        Appearance22.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblGinkoTorikomi.Appearance = Appearance22
        Me.lblGinkoTorikomi.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGinkoTorikomi.Location = New System.Drawing.Point(0, 2)
        Me.lblGinkoTorikomi.Name = "lblGinkoTorikomi"
        Me.lblGinkoTorikomi.Size = New System.Drawing.Size(280, 38)
        Me.lblGinkoTorikomi.TabIndex = 0
        Me.lblGinkoTorikomi.Text = "　　　　銀行 ・カードデータ取込処理"
        '
        'gpbFtReceiptDataImport
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtReceiptDataImport.ContentAreaAppearance = Appearance23
        Me.gpbFtReceiptDataImport.Controls.Add(Me.btnmnuFtMappingReceiptInput5)
        Me.gpbFtReceiptDataImport.Controls.Add(Me.btnmnuFtMappingReceiptInput4)
        Me.gpbFtReceiptDataImport.Controls.Add(Me.btnmnuFtMappingReceiptInput3)
        Me.gpbFtReceiptDataImport.Controls.Add(Me.btnmnuFtMappingReceiptInput2)
        Me.gpbFtReceiptDataImport.Controls.Add(Me.btnmnuFtMappingReceiptInput)
        Me.gpbFtReceiptDataImport.Controls.Add(Me.lblTsuChoSettei)
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtReceiptDataImport.HeaderAppearance = Appearance28
        Me.gpbFtReceiptDataImport.Location = New System.Drawing.Point(8, 172)
        Me.gpbFtReceiptDataImport.Name = "gpbFtReceiptDataImport"
        Me.gpbFtReceiptDataImport.Size = New System.Drawing.Size(280, 181)
        Me.gpbFtReceiptDataImport.TabIndex = 8
        '
        'btnmnuFtMappingReceiptInput5
        '
        Appearance36.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingReceiptInput5.Appearance = Appearance36
        Me.btnmnuFtMappingReceiptInput5.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingReceiptInput5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingReceiptInput5.ExecuteEnterClick = False
        Me.btnmnuFtMappingReceiptInput5.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingReceiptInput5.Location = New System.Drawing.Point(9, 148)
        Me.btnmnuFtMappingReceiptInput5.MenuID = "mnuFtMappingReceiptInput5"
        Me.btnmnuFtMappingReceiptInput5.MenuNumber = "45"
        Me.btnmnuFtMappingReceiptInput5.Name = "btnmnuFtMappingReceiptInput5"
        Me.btnmnuFtMappingReceiptInput5.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingReceiptInput5.TabIndex = 4
        Me.btnmnuFtMappingReceiptInput5.Text = "btnmnuFtMappingReceiptInput5"
        Me.btnmnuFtMappingReceiptInput5.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtMappingReceiptInput4
        '
        Appearance37.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingReceiptInput4.Appearance = Appearance37
        Me.btnmnuFtMappingReceiptInput4.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingReceiptInput4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingReceiptInput4.ExecuteEnterClick = False
        Me.btnmnuFtMappingReceiptInput4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingReceiptInput4.Location = New System.Drawing.Point(9, 122)
        Me.btnmnuFtMappingReceiptInput4.MenuID = "mnuFtMappingReceiptInput4"
        Me.btnmnuFtMappingReceiptInput4.MenuNumber = "44"
        Me.btnmnuFtMappingReceiptInput4.Name = "btnmnuFtMappingReceiptInput4"
        Me.btnmnuFtMappingReceiptInput4.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingReceiptInput4.TabIndex = 3
        Me.btnmnuFtMappingReceiptInput4.Text = "btnmnuFtMappingReceiptInput4"
        Me.btnmnuFtMappingReceiptInput4.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtMappingReceiptInput3
        '
        Appearance38.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingReceiptInput3.Appearance = Appearance38
        Me.btnmnuFtMappingReceiptInput3.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingReceiptInput3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingReceiptInput3.ExecuteEnterClick = False
        Me.btnmnuFtMappingReceiptInput3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingReceiptInput3.Location = New System.Drawing.Point(9, 96)
        Me.btnmnuFtMappingReceiptInput3.MenuID = "mnuFtMappingReceiptInput3"
        Me.btnmnuFtMappingReceiptInput3.MenuNumber = "43"
        Me.btnmnuFtMappingReceiptInput3.Name = "btnmnuFtMappingReceiptInput3"
        Me.btnmnuFtMappingReceiptInput3.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingReceiptInput3.TabIndex = 2
        Me.btnmnuFtMappingReceiptInput3.Text = "btnmnuFtMappingReceiptInput3"
        Me.btnmnuFtMappingReceiptInput3.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtMappingReceiptInput2
        '
        Appearance39.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingReceiptInput2.Appearance = Appearance39
        Me.btnmnuFtMappingReceiptInput2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingReceiptInput2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingReceiptInput2.ExecuteEnterClick = False
        Me.btnmnuFtMappingReceiptInput2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingReceiptInput2.Location = New System.Drawing.Point(9, 70)
        Me.btnmnuFtMappingReceiptInput2.MenuID = "mnuFtMappingReceiptInput2"
        Me.btnmnuFtMappingReceiptInput2.MenuNumber = "42"
        Me.btnmnuFtMappingReceiptInput2.Name = "btnmnuFtMappingReceiptInput2"
        Me.btnmnuFtMappingReceiptInput2.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingReceiptInput2.TabIndex = 1
        Me.btnmnuFtMappingReceiptInput2.Text = "btnmnuFtMappingReceiptInput2"
        Me.btnmnuFtMappingReceiptInput2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtMappingReceiptInput
        '
        Appearance30.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingReceiptInput.Appearance = Appearance30
        Me.btnmnuFtMappingReceiptInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingReceiptInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingReceiptInput.ExecuteEnterClick = False
        Me.btnmnuFtMappingReceiptInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingReceiptInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtMappingReceiptInput.MenuID = "mnuFtMappingReceiptInput"
        Me.btnmnuFtMappingReceiptInput.MenuNumber = "41"
        Me.btnmnuFtMappingReceiptInput.Name = "btnmnuFtMappingReceiptInput"
        Me.btnmnuFtMappingReceiptInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingReceiptInput.TabIndex = 0
        Me.btnmnuFtMappingReceiptInput.Text = "btnmnuFtMappingReceiptInput"
        Me.btnmnuFtMappingReceiptInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTsuChoSettei
        '
        Appearance31.ImageBackground = CType(resources.GetObject("Appearance28.ImageBackground"), System.Drawing.Image)
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblTsuChoSettei.Appearance = Appearance31
        Me.lblTsuChoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuChoSettei.Location = New System.Drawing.Point(0, 2)
        Me.lblTsuChoSettei.Name = "lblTsuChoSettei"
        Me.lblTsuChoSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblTsuChoSettei.TabIndex = 0
        Me.lblTsuChoSettei.Text = "　　　　通帳 ・レシートAI-OCR 設定処理"
        '
        'gpbFtZaim
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbFtZaim.ContentAreaAppearance = Appearance32
        Me.gpbFtZaim.Controls.Add(Me.lblGinkoJizenSettei)
        Me.gpbFtZaim.Controls.Add(Me.btnmnuFtZaimRenkei)
        Me.gpbFtZaim.Controls.Add(Me.btnmnuFtMappingAccountInput)
        Appearance19.ForeColor = System.Drawing.Color.Blue
        Me.gpbFtZaim.HeaderAppearance = Appearance19
        Me.gpbFtZaim.Location = New System.Drawing.Point(304, 52)
        Me.gpbFtZaim.Name = "gpbFtZaim"
        Me.gpbFtZaim.Size = New System.Drawing.Size(280, 104)
        Me.gpbFtZaim.TabIndex = 10
        '
        'lblGinkoJizenSettei
        '
        Appearance34.ImageBackground = CType(resources.GetObject("Appearance31.ImageBackground"), System.Drawing.Image)
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblGinkoJizenSettei.Appearance = Appearance34
        Me.lblGinkoJizenSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGinkoJizenSettei.Location = New System.Drawing.Point(0, 2)
        Me.lblGinkoJizenSettei.Name = "lblGinkoJizenSettei"
        Me.lblGinkoJizenSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblGinkoJizenSettei.TabIndex = 0
        Me.lblGinkoJizenSettei.Text = "　　　　銀行 ・カードデータ取込 事前処理"
        '
        'btnmnuFtZaimRenkei
        '
        Appearance35.TextHAlignAsString = "Left"
        Me.btnmnuFtZaimRenkei.Appearance = Appearance35
        Me.btnmnuFtZaimRenkei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtZaimRenkei.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtZaimRenkei.ExecuteEnterClick = False
        Me.btnmnuFtZaimRenkei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtZaimRenkei.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFtZaimRenkei.MenuID = "mnuFtZaimRenkei"
        Me.btnmnuFtZaimRenkei.MenuNumber = "61"
        Me.btnmnuFtZaimRenkei.Name = "btnmnuFtZaimRenkei"
        Me.btnmnuFtZaimRenkei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtZaimRenkei.TabIndex = 0
        Me.btnmnuFtZaimRenkei.Text = "btnmnuFtZaimRenkei"
        Me.btnmnuFtZaimRenkei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFtMappingAccountInput
        '
        Appearance33.TextHAlignAsString = "Left"
        Me.btnmnuFtMappingAccountInput.Appearance = Appearance33
        Me.btnmnuFtMappingAccountInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFtMappingAccountInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnmnuFtMappingAccountInput.ExecuteEnterClick = False
        Me.btnmnuFtMappingAccountInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFtMappingAccountInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuFtMappingAccountInput.MenuID = "mnuFtMappingAccountInput"
        Me.btnmnuFtMappingAccountInput.MenuNumber = "62"
        Me.btnmnuFtMappingAccountInput.Name = "btnmnuFtMappingAccountInput"
        Me.btnmnuFtMappingAccountInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFtMappingAccountInput.TabIndex = 1
        Me.btnmnuFtMappingAccountInput.Text = "btnmnuFtMappingAccountInput"
        Me.btnmnuFtMappingAccountInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageFintech
        '
        Me.Controls.Add(Me.gpbFtZaimSetting)
        Me.Controls.Add(Me.gpbFtMappingReceiptInput)
        Me.Controls.Add(Me.gpbFtRiyoJisseki)
        Me.Controls.Add(Me.gpbFtFinancialSelect)
        Me.Controls.Add(Me.gpbFtReceiptDataImport)
        Me.Controls.Add(Me.gpbFtZaim)
        Me.Name = "ZaiFwMenuPageFintech"
        Me.Controls.SetChildIndex(Me.gpbFtZaim, 0)
        Me.Controls.SetChildIndex(Me.gpbFtReceiptDataImport, 0)
        Me.Controls.SetChildIndex(Me.gpbFtFinancialSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbFtRiyoJisseki, 0)
        Me.Controls.SetChildIndex(Me.gpbFtMappingReceiptInput, 0)
        Me.Controls.SetChildIndex(Me.gpbFtZaimSetting, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        CType(Me.gpbFtZaimSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtZaimSetting.ResumeLayout(False)
        CType(Me.gpbFtMappingReceiptInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtMappingReceiptInput.ResumeLayout(False)
        CType(Me.gpbFtRiyoJisseki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtRiyoJisseki.ResumeLayout(False)
        CType(Me.gpbFtFinancialSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtFinancialSelect.ResumeLayout(False)
        CType(Me.gpbFtReceiptDataImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtReceiptDataImport.ResumeLayout(False)
        CType(Me.gpbFtZaim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFtZaim.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
