Imports Jalnorex.Ixvorio.Framework.UI
Partial Class ZaiFwMenuPageTokubetsu
    Inherits ZaiFwMenuPageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageTokubetsu))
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
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbKaikei = New JalnorexGroupBox()
        Me.btnmnuSpShiwakeDataImport = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpZandakaDataImport = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpShiwakeDataChushutsu = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpKaikeiDataChushutsu = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpKaikeiDataHyodaiInput = New ZaiFwMenuButton(Me.components)
        Me.lblKaikei = New JalnorexLabel()
        Me.gpbTokubetsu = New JalnorexGroupBox()
        Me.btnmnuSpSetShohizeiritsu = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpShiwakeJishoZeiritsuChikan = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpTekiyoInyoInfo = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpIjyoRestoreShori = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpShiwakeKakuteiTsukiSettei = New ZaiFwMenuButton(Me.components)
        Me.lblTokubetsu = New JalnorexLabel()
        Me.btnmnuSpShiwakeKazeiKubunSettei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpZandakaSaikeisan = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpShiwakeErase = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpShiwakeList = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpNumbering = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpHonshiten = New ZaiFwMenuButton(Me.components)
        Me.gpbKamokuTaikei = New JalnorexGroupBox()
        Me.btnmnuSpKamokuTaikeiHenko = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSpExchangeKamokuYoso = New ZaiFwMenuButton(Me.components)
        Me.lblKamokuTaikei = New JalnorexLabel()
        Me.btnmnuSpShosaiOutputSetteiInput = New ZaiFwMenuButton(Me.components)
        Me.gpbShiwakeHistory = New JalnorexGroupBox()
        Me.lblShiwakeHistory = New JalnorexLabel()
        Me.btnmnuSpDenshiChoboHistoryOutput = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbKaikei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKaikei.SuspendLayout()
        CType(Me.gpbTokubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokubetsu.SuspendLayout()
        CType(Me.gpbKamokuTaikei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuTaikei.SuspendLayout()
        CType(Me.gpbShiwakeHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeHistory.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "特別処理"
        '
        'gpbKaikei
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKaikei.ContentAreaAppearance = Appearance32
        Me.gpbKaikei.Controls.Add(Me.btnmnuSpShiwakeDataImport)
        Me.gpbKaikei.Controls.Add(Me.btnmnuSpZandakaDataImport)
        Me.gpbKaikei.Controls.Add(Me.btnmnuSpShiwakeDataChushutsu)
        Me.gpbKaikei.Controls.Add(Me.btnmnuSpKaikeiDataChushutsu)
        Me.gpbKaikei.Controls.Add(Me.btnmnuSpKaikeiDataHyodaiInput)
        Me.gpbKaikei.Controls.Add(Me.lblKaikei)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKaikei.HeaderAppearance = Appearance1
        Me.gpbKaikei.Location = New System.Drawing.Point(304, 52)
        Me.gpbKaikei.Name = "gpbKaikei"
        Me.gpbKaikei.Size = New System.Drawing.Size(280, 186)
        Me.gpbKaikei.TabIndex = 2
        '
        'btnmnuSpShiwakeDataImport
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuSpShiwakeDataImport.Appearance = Appearance2
        Me.btnmnuSpShiwakeDataImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShiwakeDataImport.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShiwakeDataImport.ExecuteEnterClick = False
        Me.btnmnuSpShiwakeDataImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShiwakeDataImport.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuSpShiwakeDataImport.MenuID = "mnuSpShiwakeDataImport"
        Me.btnmnuSpShiwakeDataImport.MenuNumber = "55"
        Me.btnmnuSpShiwakeDataImport.Name = "btnmnuSpShiwakeDataImport"
        Me.btnmnuSpShiwakeDataImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShiwakeDataImport.TabIndex = 5
        Me.btnmnuSpShiwakeDataImport.Text = "btnmnuSpShiwakeDataImport"
        Me.btnmnuSpShiwakeDataImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpZandakaDataImport
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuSpZandakaDataImport.Appearance = Appearance3
        Me.btnmnuSpZandakaDataImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpZandakaDataImport.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpZandakaDataImport.ExecuteEnterClick = False
        Me.btnmnuSpZandakaDataImport.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpZandakaDataImport.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuSpZandakaDataImport.MenuID = "mnuSpZandakaDataImport"
        Me.btnmnuSpZandakaDataImport.MenuNumber = "54"
        Me.btnmnuSpZandakaDataImport.Name = "btnmnuSpZandakaDataImport"
        Me.btnmnuSpZandakaDataImport.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpZandakaDataImport.TabIndex = 4
        Me.btnmnuSpZandakaDataImport.Text = "btnmnuSpZandakaDataImport"
        Me.btnmnuSpZandakaDataImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpShiwakeDataChushutsu
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuSpShiwakeDataChushutsu.Appearance = Appearance4
        Me.btnmnuSpShiwakeDataChushutsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShiwakeDataChushutsu.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShiwakeDataChushutsu.ExecuteEnterClick = False
        Me.btnmnuSpShiwakeDataChushutsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShiwakeDataChushutsu.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuSpShiwakeDataChushutsu.MenuID = "mnuSpShiwakeDataChushutsu"
        Me.btnmnuSpShiwakeDataChushutsu.MenuNumber = "53"
        Me.btnmnuSpShiwakeDataChushutsu.Name = "btnmnuSpShiwakeDataChushutsu"
        Me.btnmnuSpShiwakeDataChushutsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShiwakeDataChushutsu.TabIndex = 3
        Me.btnmnuSpShiwakeDataChushutsu.Text = "btnmnuSpShiwakeDataChushutsu"
        Me.btnmnuSpShiwakeDataChushutsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpKaikeiDataChushutsu
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuSpKaikeiDataChushutsu.Appearance = Appearance5
        Me.btnmnuSpKaikeiDataChushutsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpKaikeiDataChushutsu.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpKaikeiDataChushutsu.ExecuteEnterClick = False
        Me.btnmnuSpKaikeiDataChushutsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpKaikeiDataChushutsu.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuSpKaikeiDataChushutsu.MenuID = "mnuSpKaikeiDataChushutsu"
        Me.btnmnuSpKaikeiDataChushutsu.MenuNumber = "52"
        Me.btnmnuSpKaikeiDataChushutsu.Name = "btnmnuSpKaikeiDataChushutsu"
        Me.btnmnuSpKaikeiDataChushutsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpKaikeiDataChushutsu.TabIndex = 2
        Me.btnmnuSpKaikeiDataChushutsu.Text = "btnmnuSpKaikeiDataChushutsu"
        Me.btnmnuSpKaikeiDataChushutsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpKaikeiDataHyodaiInput
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuSpKaikeiDataHyodaiInput.Appearance = Appearance6
        Me.btnmnuSpKaikeiDataHyodaiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpKaikeiDataHyodaiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpKaikeiDataHyodaiInput.ExecuteEnterClick = False
        Me.btnmnuSpKaikeiDataHyodaiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpKaikeiDataHyodaiInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuSpKaikeiDataHyodaiInput.MenuID = "mnuSpKaikeiDataHyodaiInput"
        Me.btnmnuSpKaikeiDataHyodaiInput.MenuNumber = "51"
        Me.btnmnuSpKaikeiDataHyodaiInput.Name = "btnmnuSpKaikeiDataHyodaiInput"
        Me.btnmnuSpKaikeiDataHyodaiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpKaikeiDataHyodaiInput.TabIndex = 1
        Me.btnmnuSpKaikeiDataHyodaiInput.Text = "btnmnuSpKaikeiDataHyodaiInput"
        Me.btnmnuSpKaikeiDataHyodaiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKaikei
        '
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKaikei.Appearance = Appearance7
        Me.lblKaikei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaikei.Location = New System.Drawing.Point(0, 2)
        Me.lblKaikei.Name = "lblKaikei"
        Me.lblKaikei.Size = New System.Drawing.Size(280, 38)
        Me.lblKaikei.TabIndex = 0
        Me.lblKaikei.Text = "会計データ抽出処理"
        '
        'gpbTokubetsu
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbTokubetsu.ContentAreaAppearance = Appearance8
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpSetShohizeiritsu)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpShiwakeJishoZeiritsuChikan)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpTekiyoInyoInfo)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpIjyoRestoreShori)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpShiwakeKakuteiTsukiSettei)
        Me.gpbTokubetsu.Controls.Add(Me.lblTokubetsu)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpShiwakeKazeiKubunSettei)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpZandakaSaikeisan)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpShiwakeErase)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpShiwakeList)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpNumbering)
        Me.gpbTokubetsu.Controls.Add(Me.btnmnuSpHonshiten)
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokubetsu.HeaderAppearance = Appearance9
        Me.gpbTokubetsu.Location = New System.Drawing.Point(8, 52)
        Me.gpbTokubetsu.Name = "gpbTokubetsu"
        Me.gpbTokubetsu.Size = New System.Drawing.Size(280, 393)
        Me.gpbTokubetsu.TabIndex = 1
        '
        'btnmnuSpSetShohizeiritsu
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuSpSetShohizeiritsu.Appearance = Appearance10
        Me.btnmnuSpSetShohizeiritsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpSetShohizeiritsu.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpSetShohizeiritsu.ExecuteEnterClick = False
        Me.btnmnuSpSetShohizeiritsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpSetShohizeiritsu.Location = New System.Drawing.Point(8, 356)
        Me.btnmnuSpSetShohizeiritsu.MenuID = "mnuSpSetShohizeiritsu"
        Me.btnmnuSpSetShohizeiritsu.MenuNumber = "43"
        Me.btnmnuSpSetShohizeiritsu.Name = "btnmnuSpSetShohizeiritsu"
        Me.btnmnuSpSetShohizeiritsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpSetShohizeiritsu.TabIndex = 11
        Me.btnmnuSpSetShohizeiritsu.Text = "btnmnuSpSetShohizeiritsu"
        Me.btnmnuSpSetShohizeiritsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpShiwakeJishoZeiritsuChikan
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.Appearance = Appearance11
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.ExecuteEnterClick = False
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.Location = New System.Drawing.Point(8, 330)
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.MenuID = "mnuSpShiwakeJishoZeiritsuChikanSelect"
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.MenuNumber = "42"
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.Name = "btnmnuSpShiwakeJishoZeiritsuChikan"
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.TabIndex = 10
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.Text = "btnmnuSpShiwakeJishoZeiritsuChikan"
        Me.btnmnuSpShiwakeJishoZeiritsuChikan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpTekiyoInyoInfo
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuSpTekiyoInyoInfo.Appearance = Appearance12
        Me.btnmnuSpTekiyoInyoInfo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpTekiyoInyoInfo.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpTekiyoInyoInfo.ExecuteEnterClick = False
        Me.btnmnuSpTekiyoInyoInfo.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpTekiyoInyoInfo.Location = New System.Drawing.Point(8, 226)
        Me.btnmnuSpTekiyoInyoInfo.MenuID = "mnuSpTekiyoInyoInfo"
        Me.btnmnuSpTekiyoInyoInfo.MenuNumber = "38"
        Me.btnmnuSpTekiyoInyoInfo.Name = "btnmnuSpTekiyoInyoInfo"
        Me.btnmnuSpTekiyoInyoInfo.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpTekiyoInyoInfo.TabIndex = 7
        Me.btnmnuSpTekiyoInyoInfo.Text = "btnmnuSpTekiyoInyoInfo"
        Me.btnmnuSpTekiyoInyoInfo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpIjyoRestoreShori
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuSpIjyoRestoreShori.Appearance = Appearance13
        Me.btnmnuSpIjyoRestoreShori.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpIjyoRestoreShori.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpIjyoRestoreShori.ExecuteEnterClick = False
        Me.btnmnuSpIjyoRestoreShori.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpIjyoRestoreShori.Location = New System.Drawing.Point(8, 304)
        Me.btnmnuSpIjyoRestoreShori.MenuID = "mnuSpIjyoRestoreShori"
        Me.btnmnuSpIjyoRestoreShori.MenuNumber = "41"
        Me.btnmnuSpIjyoRestoreShori.Name = "btnmnuSpIjyoRestoreShori"
        Me.btnmnuSpIjyoRestoreShori.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpIjyoRestoreShori.TabIndex = 9
        Me.btnmnuSpIjyoRestoreShori.Text = "btnmnuSpIjyoRestoreShori"
        Me.btnmnuSpIjyoRestoreShori.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpShiwakeKakuteiTsukiSettei
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.Appearance = Appearance14
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.ExecuteEnterClick = False
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.Location = New System.Drawing.Point(8, 278)
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.MenuID = "mnuSpShiwakeKakuteiTsukiSettei"
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.MenuNumber = "40"
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.Name = "btnmnuSpShiwakeKakuteiTsukiSettei"
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.TabIndex = 8
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.Text = "btnmnuSpShiwakeKakuteiTsukiSettei"
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuSpShiwakeKakuteiTsukiSettei.UseKomonsakiUser = False
        '
        'lblTokubetsu
        '
        Appearance15.ImageBackground = CType(resources.GetObject("Appearance15.ImageBackground"), System.Drawing.Image)
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTokubetsu.Appearance = Appearance15
        Me.lblTokubetsu.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsu.Location = New System.Drawing.Point(0, 2)
        Me.lblTokubetsu.Name = "lblTokubetsu"
        Me.lblTokubetsu.Size = New System.Drawing.Size(280, 38)
        Me.lblTokubetsu.TabIndex = 0
        Me.lblTokubetsu.Text = "特別処理"
        '
        'btnmnuSpShiwakeKazeiKubunSettei
        '
        Appearance16.TextHAlignAsString = "Left"
        Me.btnmnuSpShiwakeKazeiKubunSettei.Appearance = Appearance16
        Me.btnmnuSpShiwakeKazeiKubunSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShiwakeKazeiKubunSettei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShiwakeKazeiKubunSettei.ExecuteEnterClick = False
        Me.btnmnuSpShiwakeKazeiKubunSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShiwakeKazeiKubunSettei.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuSpShiwakeKazeiKubunSettei.MenuID = "mnuSpShiwakeKazeiKubunSettei"
        Me.btnmnuSpShiwakeKazeiKubunSettei.MenuNumber = "36"
        Me.btnmnuSpShiwakeKazeiKubunSettei.Name = "btnmnuSpShiwakeKazeiKubunSettei"
        Me.btnmnuSpShiwakeKazeiKubunSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShiwakeKazeiKubunSettei.TabIndex = 6
        Me.btnmnuSpShiwakeKazeiKubunSettei.Text = "btnmnuSpShiwakeKazeiKubunSettei"
        Me.btnmnuSpShiwakeKazeiKubunSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpZandakaSaikeisan
        '
        Appearance17.TextHAlignAsString = "Left"
        Me.btnmnuSpZandakaSaikeisan.Appearance = Appearance17
        Me.btnmnuSpZandakaSaikeisan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpZandakaSaikeisan.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpZandakaSaikeisan.ExecuteEnterClick = False
        Me.btnmnuSpZandakaSaikeisan.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpZandakaSaikeisan.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuSpZandakaSaikeisan.MenuID = "mnuSpZandakaSaikeisan"
        Me.btnmnuSpZandakaSaikeisan.MenuNumber = "35"
        Me.btnmnuSpZandakaSaikeisan.Name = "btnmnuSpZandakaSaikeisan"
        Me.btnmnuSpZandakaSaikeisan.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpZandakaSaikeisan.TabIndex = 5
        Me.btnmnuSpZandakaSaikeisan.Text = "btnmnuSpZandakaSaikeisan"
        Me.btnmnuSpZandakaSaikeisan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpShiwakeErase
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuSpShiwakeErase.Appearance = Appearance18
        Me.btnmnuSpShiwakeErase.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShiwakeErase.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShiwakeErase.ExecuteEnterClick = False
        Me.btnmnuSpShiwakeErase.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShiwakeErase.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuSpShiwakeErase.MenuID = "mnuSpShiwakeErase"
        Me.btnmnuSpShiwakeErase.MenuNumber = "34"
        Me.btnmnuSpShiwakeErase.Name = "btnmnuSpShiwakeErase"
        Me.btnmnuSpShiwakeErase.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShiwakeErase.TabIndex = 4
        Me.btnmnuSpShiwakeErase.Text = "btnmnuSpShiwakeErase"
        Me.btnmnuSpShiwakeErase.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpShiwakeList
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuSpShiwakeList.Appearance = Appearance19
        Me.btnmnuSpShiwakeList.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShiwakeList.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShiwakeList.ExecuteEnterClick = False
        Me.btnmnuSpShiwakeList.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShiwakeList.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuSpShiwakeList.MenuID = "mnuSpShiwakeList"
        Me.btnmnuSpShiwakeList.MenuNumber = "33"
        Me.btnmnuSpShiwakeList.Name = "btnmnuSpShiwakeList"
        Me.btnmnuSpShiwakeList.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShiwakeList.TabIndex = 3
        Me.btnmnuSpShiwakeList.Text = "btnmnuSpShiwakeList"
        Me.btnmnuSpShiwakeList.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpNumbering
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuSpNumbering.Appearance = Appearance20
        Me.btnmnuSpNumbering.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpNumbering.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpNumbering.ExecuteEnterClick = False
        Me.btnmnuSpNumbering.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpNumbering.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuSpNumbering.MenuID = "mnuSpNumbering"
        Me.btnmnuSpNumbering.MenuNumber = "32"
        Me.btnmnuSpNumbering.Name = "btnmnuSpNumbering"
        Me.btnmnuSpNumbering.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpNumbering.TabIndex = 2
        Me.btnmnuSpNumbering.Text = "btnmnuSpNumbering"
        Me.btnmnuSpNumbering.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSpHonshiten
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnmnuSpHonshiten.Appearance = Appearance21
        Me.btnmnuSpHonshiten.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpHonshiten.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpHonshiten.ExecuteEnterClick = False
        Me.btnmnuSpHonshiten.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpHonshiten.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuSpHonshiten.MenuID = "mnuSpHonshiten"
        Me.btnmnuSpHonshiten.MenuNumber = "31"
        Me.btnmnuSpHonshiten.Name = "btnmnuSpHonshiten"
        Me.btnmnuSpHonshiten.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpHonshiten.TabIndex = 1
        Me.btnmnuSpHonshiten.Text = "btnmnuSpHonshiten"
        Me.btnmnuSpHonshiten.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKamokuTaikei
        '
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKamokuTaikei.ContentAreaAppearance = Appearance22
        Me.gpbKamokuTaikei.Controls.Add(Me.btnmnuSpKamokuTaikeiHenko)
        Me.gpbKamokuTaikei.Controls.Add(Me.btnmnuSpExchangeKamokuYoso)
        Me.gpbKamokuTaikei.Controls.Add(Me.lblKamokuTaikei)
        Me.gpbKamokuTaikei.Controls.Add(Me.btnmnuSpShosaiOutputSetteiInput)
        Appearance23.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuTaikei.HeaderAppearance = Appearance23
        Me.gpbKamokuTaikei.Location = New System.Drawing.Point(304, 239)
        Me.gpbKamokuTaikei.Name = "gpbKamokuTaikei"
        Me.gpbKamokuTaikei.Size = New System.Drawing.Size(280, 102)
        Me.gpbKamokuTaikei.TabIndex = 3
        '
        'btnmnuSpKamokuTaikeiHenko
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnmnuSpKamokuTaikeiHenko.Appearance = Appearance24
        Me.btnmnuSpKamokuTaikeiHenko.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpKamokuTaikeiHenko.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpKamokuTaikeiHenko.ExecuteEnterClick = False
        Me.btnmnuSpKamokuTaikeiHenko.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpKamokuTaikeiHenko.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuSpKamokuTaikeiHenko.MenuID = "mnuSpKamokuTaikeiHenko"
        Me.btnmnuSpKamokuTaikeiHenko.MenuNumber = "62"
        Me.btnmnuSpKamokuTaikeiHenko.Name = "btnmnuSpKamokuTaikeiHenko"
        Me.btnmnuSpKamokuTaikeiHenko.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpKamokuTaikeiHenko.TabIndex = 2
        Me.btnmnuSpKamokuTaikeiHenko.Text = "btnmnuSpKamokuTaikeiHenko"
        Me.btnmnuSpKamokuTaikeiHenko.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuSpKamokuTaikeiHenko.UseKomonsakiUser = False
        '
        'btnmnuSpExchangeKamokuYoso
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnmnuSpExchangeKamokuYoso.Appearance = Appearance25
        Me.btnmnuSpExchangeKamokuYoso.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpExchangeKamokuYoso.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpExchangeKamokuYoso.Enabled = False
        Me.btnmnuSpExchangeKamokuYoso.ExecuteEnterClick = False
        Me.btnmnuSpExchangeKamokuYoso.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpExchangeKamokuYoso.IsCloudEnabled = False
        Me.btnmnuSpExchangeKamokuYoso.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuSpExchangeKamokuYoso.MenuID = "mnuSpExchangeKamokuYoso"
        Me.btnmnuSpExchangeKamokuYoso.Name = "btnmnuSpExchangeKamokuYoso"
        Me.btnmnuSpExchangeKamokuYoso.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpExchangeKamokuYoso.TabIndex = 3
        Me.btnmnuSpExchangeKamokuYoso.Text = "btnmnuSpExchangeKamokuYoso"
        Me.btnmnuSpExchangeKamokuYoso.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnmnuSpExchangeKamokuYoso.Visible = False
        '
        'lblKamokuTaikei
        '
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKamokuTaikei.Appearance = Appearance26
        Me.lblKamokuTaikei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuTaikei.Location = New System.Drawing.Point(0, 2)
        Me.lblKamokuTaikei.Name = "lblKamokuTaikei"
        Me.lblKamokuTaikei.Size = New System.Drawing.Size(280, 38)
        Me.lblKamokuTaikei.TabIndex = 0
        Me.lblKamokuTaikei.Text = "科目体系メンテナンス"
        '
        'btnmnuSpShosaiOutputSetteiInput
        '
        Appearance27.TextHAlignAsString = "Left"
        Me.btnmnuSpShosaiOutputSetteiInput.Appearance = Appearance27
        Me.btnmnuSpShosaiOutputSetteiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpShosaiOutputSetteiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpShosaiOutputSetteiInput.ExecuteEnterClick = False
        Me.btnmnuSpShosaiOutputSetteiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpShosaiOutputSetteiInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuSpShosaiOutputSetteiInput.MenuID = "mnuSpShosaiOutputSetteiInput"
        Me.btnmnuSpShosaiOutputSetteiInput.MenuNumber = "61"
        Me.btnmnuSpShosaiOutputSetteiInput.Name = "btnmnuSpShosaiOutputSetteiInput"
        Me.btnmnuSpShosaiOutputSetteiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpShosaiOutputSetteiInput.TabIndex = 1
        Me.btnmnuSpShosaiOutputSetteiInput.Text = "btnmnuSpShosaiOutputSetteiInput"
        Me.btnmnuSpShosaiOutputSetteiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbShiwakeHistory
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShiwakeHistory.ContentAreaAppearance = Appearance28
        Me.gpbShiwakeHistory.Controls.Add(Me.lblShiwakeHistory)
        Me.gpbShiwakeHistory.Controls.Add(Me.btnmnuSpDenshiChoboHistoryOutput)
        Appearance29.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeHistory.HeaderAppearance = Appearance29
        Me.gpbShiwakeHistory.Location = New System.Drawing.Point(304, 342)
        Me.gpbShiwakeHistory.Name = "gpbShiwakeHistory"
        Me.gpbShiwakeHistory.Size = New System.Drawing.Size(280, 102)
        Me.gpbShiwakeHistory.TabIndex = 5
        '
        'lblShiwakeHistory
        '
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance30.ImageBackground"), System.Drawing.Image)
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblShiwakeHistory.Appearance = Appearance30
        Me.lblShiwakeHistory.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeHistory.Location = New System.Drawing.Point(0, 2)
        Me.lblShiwakeHistory.Name = "lblShiwakeHistory"
        Me.lblShiwakeHistory.Size = New System.Drawing.Size(280, 38)
        Me.lblShiwakeHistory.TabIndex = 0
        Me.lblShiwakeHistory.Text = "仕訳伝票修正履歴"
        '
        'btnmnuSpDenshiChoboHistoryOutput
        '
        Appearance31.TextHAlignAsString = "Left"
        Me.btnmnuSpDenshiChoboHistoryOutput.Appearance = Appearance31
        Me.btnmnuSpDenshiChoboHistoryOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSpDenshiChoboHistoryOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSpDenshiChoboHistoryOutput.ExecuteEnterClick = False
        Me.btnmnuSpDenshiChoboHistoryOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSpDenshiChoboHistoryOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuSpDenshiChoboHistoryOutput.MenuID = "mnuSpDenshiChoboHistoryOutput"
        Me.btnmnuSpDenshiChoboHistoryOutput.MenuNumber = "71"
        Me.btnmnuSpDenshiChoboHistoryOutput.Name = "btnmnuSpDenshiChoboHistoryOutput"
        Me.btnmnuSpDenshiChoboHistoryOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSpDenshiChoboHistoryOutput.TabIndex = 1
        Me.btnmnuSpDenshiChoboHistoryOutput.Text = "btnmnuSpDenshiChoboHistoryOutput"
        Me.btnmnuSpDenshiChoboHistoryOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageTokubetsu
        '
        Me.Controls.Add(Me.gpbShiwakeHistory)
        Me.Controls.Add(Me.gpbKaikei)
        Me.Controls.Add(Me.gpbTokubetsu)
        Me.Controls.Add(Me.gpbKamokuTaikei)
        Me.Name = "ZaiFwMenuPageTokubetsu"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.gpbTokubetsu, 0)
        Me.Controls.SetChildIndex(Me.gpbKaikei, 0)
        Me.Controls.SetChildIndex(Me.gpbShiwakeHistory, 0)
        CType(Me.gpbKaikei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKaikei.ResumeLayout(False)
        CType(Me.gpbTokubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokubetsu.ResumeLayout(False)
        CType(Me.gpbKamokuTaikei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuTaikei.ResumeLayout(False)
        CType(Me.gpbShiwakeHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeHistory.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbKaikei As JalnorexGroupBox
    Friend WithEvents lblKaikei As JalnorexLabel
    Friend WithEvents gpbTokubetsu As JalnorexGroupBox
    Friend WithEvents lblTokubetsu As JalnorexLabel
    Friend WithEvents gpbKamokuTaikei As JalnorexGroupBox
    Friend WithEvents lblKamokuTaikei As JalnorexLabel
    Friend WithEvents btnmnuSpShiwakeList As ZaiFwMenuButton
    Friend WithEvents btnmnuSpNumbering As ZaiFwMenuButton
    Friend WithEvents btnmnuSpHonshiten As ZaiFwMenuButton
    Friend WithEvents btnmnuSpShiwakeKakuteiTsukiSettei As ZaiFwMenuButton
    Friend WithEvents btnmnuSpShiwakeKazeiKubunSettei As ZaiFwMenuButton
    Friend WithEvents btnmnuSpZandakaSaikeisan As ZaiFwMenuButton
    Friend WithEvents btnmnuSpShiwakeErase As ZaiFwMenuButton
    Friend WithEvents btnmnuSpShosaiOutputSetteiInput As ZaiFwMenuButton
    Friend WithEvents btnmnuSpIjyoRestoreShori As ZaiFwMenuButton
    Friend WithEvents btnmnuSpExchangeKamokuYoso As ZaiFwMenuButton
    Friend WithEvents btnmnuSpTekiyoInyoInfo As ZaiFwMenuButton
    Friend WithEvents btnmnuSpKaikeiDataHyodaiInput As ZaiFwMenuButton
    Friend WithEvents btnmnuSpKaikeiDataChushutsu As ZaiFwMenuButton
    Friend WithEvents btnmnuSpShiwakeDataChushutsu As ZaiFwMenuButton
    Friend WithEvents btnmnuSpZandakaDataImport As ZaiFwMenuButton
    Friend WithEvents btnmnuSpKamokuTaikeiHenko As ZaiFwMenuButton
    Friend WithEvents btnmnuSpShiwakeDataImport As ZaiFwMenuButton
    Friend WithEvents btnmnuSpSetShohizeiritsu As ZaiFwMenuButton
    Friend WithEvents gpbShiwakeHistory As JalnorexGroupBox
    Friend WithEvents lblShiwakeHistory As JalnorexLabel
    Friend WithEvents btnmnuSpDenshiChoboHistoryOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuSpShiwakeJishoZeiritsuChikan As ZaiFwMenuButton
End Class
