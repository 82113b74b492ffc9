Partial Class ZaiFwMenuPageKaikei1
    Inherits ZaiFwMenuPageBase

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageKaikei1))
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
        Me.gpbShisan = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuKcYosanhiRengetsu = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKcKamokuZandakaRengetsu = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKcNikiHikakuShisanKimatsu = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKcNikiHikakuShisanDogetsu = New ZaiFwMenuButton(Me.components)
        Me.lblShisan = New Framework.UI.JalnorexLabel()
        Me.btnmnuKcGokeiZandaka = New ZaiFwMenuButton(Me.components)
        Me.gpbShohizei = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuKcShohizeiUchiwakeCheck = New ZaiFwMenuButton(Me.components)
        Me.lblShohizei = New Framework.UI.JalnorexLabel()
        Me.btnmnuKcShohizeiErrorList = New ZaiFwMenuButton(Me.components)
        Me.gpbHikaku = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuKcYosanJissekiHikaku = New ZaiFwMenuButton(Me.components)
        Me.lblHikaku = New Framework.UI.JalnorexLabel()
        Me.gpbKensaku = New Framework.UI.JalnorexGroupBox()
        Me.lblKensaku = New Framework.UI.JalnorexLabel()
        Me.btnmnuKcShiwakeErrorCheckShiji = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbShisan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisan.SuspendLayout()
        CType(Me.gpbShohizei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShohizei.SuspendLayout()
        CType(Me.gpbHikaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHikaku.SuspendLayout()
        CType(Me.gpbKensaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKensaku.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "会計チェック処理①"
        '
        'gpbShisan
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShisan.ContentAreaAppearance = Appearance21
        Me.gpbShisan.Controls.Add(Me.btnmnuKcYosanhiRengetsu)
        Me.gpbShisan.Controls.Add(Me.btnmnuKcKamokuZandakaRengetsu)
        Me.gpbShisan.Controls.Add(Me.btnmnuKcNikiHikakuShisanKimatsu)
        Me.gpbShisan.Controls.Add(Me.btnmnuKcNikiHikakuShisanDogetsu)
        Me.gpbShisan.Controls.Add(Me.lblShisan)
        Me.gpbShisan.Controls.Add(Me.btnmnuKcGokeiZandaka)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisan.HeaderAppearance = Appearance1
        Me.gpbShisan.Location = New System.Drawing.Point(304, 52)
        Me.gpbShisan.Name = "gpbShisan"
        Me.gpbShisan.Size = New System.Drawing.Size(280, 208)
        Me.gpbShisan.TabIndex = 3
        '
        'btnmnuKcYosanhiRengetsu
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuKcYosanhiRengetsu.Appearance = Appearance2
        Me.btnmnuKcYosanhiRengetsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcYosanhiRengetsu.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcYosanhiRengetsu.ExecuteEnterClick = False
        Me.btnmnuKcYosanhiRengetsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcYosanhiRengetsu.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuKcYosanhiRengetsu.MenuID = "mnuKcYosanhiRengetsu"
        Me.btnmnuKcYosanhiRengetsu.MenuNumber = "55"
        Me.btnmnuKcYosanhiRengetsu.Name = "btnmnuKcYosanhiRengetsu"
        Me.btnmnuKcYosanhiRengetsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcYosanhiRengetsu.TabIndex = 5
        Me.btnmnuKcYosanhiRengetsu.Text = "btnmnuKcYosanhiRengetsu"
        Me.btnmnuKcYosanhiRengetsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcKamokuZandakaRengetsu
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuKcKamokuZandakaRengetsu.Appearance = Appearance3
        Me.btnmnuKcKamokuZandakaRengetsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcKamokuZandakaRengetsu.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcKamokuZandakaRengetsu.ExecuteEnterClick = False
        Me.btnmnuKcKamokuZandakaRengetsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcKamokuZandakaRengetsu.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuKcKamokuZandakaRengetsu.MenuID = "mnuKcKamokuZandakaRengetsu"
        Me.btnmnuKcKamokuZandakaRengetsu.MenuNumber = "54"
        Me.btnmnuKcKamokuZandakaRengetsu.Name = "btnmnuKcKamokuZandakaRengetsu"
        Me.btnmnuKcKamokuZandakaRengetsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcKamokuZandakaRengetsu.TabIndex = 4
        Me.btnmnuKcKamokuZandakaRengetsu.Text = "btnmnuKcKamokuZandakaRengetsu"
        Me.btnmnuKcKamokuZandakaRengetsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcNikiHikakuShisanKimatsu
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuKcNikiHikakuShisanKimatsu.Appearance = Appearance4
        Me.btnmnuKcNikiHikakuShisanKimatsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcNikiHikakuShisanKimatsu.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcNikiHikakuShisanKimatsu.ExecuteEnterClick = False
        Me.btnmnuKcNikiHikakuShisanKimatsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcNikiHikakuShisanKimatsu.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKcNikiHikakuShisanKimatsu.MenuID = "mnuKcNikiHikakuShisanKimatsu"
        Me.btnmnuKcNikiHikakuShisanKimatsu.MenuNumber = "53"
        Me.btnmnuKcNikiHikakuShisanKimatsu.Name = "btnmnuKcNikiHikakuShisanKimatsu"
        Me.btnmnuKcNikiHikakuShisanKimatsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcNikiHikakuShisanKimatsu.TabIndex = 3
        Me.btnmnuKcNikiHikakuShisanKimatsu.Text = "btnmnuKcNikiHikakuShisanKimatsu"
        Me.btnmnuKcNikiHikakuShisanKimatsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcNikiHikakuShisanDogetsu
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuKcNikiHikakuShisanDogetsu.Appearance = Appearance5
        Me.btnmnuKcNikiHikakuShisanDogetsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcNikiHikakuShisanDogetsu.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcNikiHikakuShisanDogetsu.ExecuteEnterClick = False
        Me.btnmnuKcNikiHikakuShisanDogetsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcNikiHikakuShisanDogetsu.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKcNikiHikakuShisanDogetsu.MenuID = "mnuKcNikiHikakuShisanDogetsu"
        Me.btnmnuKcNikiHikakuShisanDogetsu.MenuNumber = "52"
        Me.btnmnuKcNikiHikakuShisanDogetsu.Name = "btnmnuKcNikiHikakuShisanDogetsu"
        Me.btnmnuKcNikiHikakuShisanDogetsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcNikiHikakuShisanDogetsu.TabIndex = 2
        Me.btnmnuKcNikiHikakuShisanDogetsu.Text = "btnmnuKcNikiHikakuShisanDogetsu"
        Me.btnmnuKcNikiHikakuShisanDogetsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShisan
        '
        Appearance6.ImageBackground = CType(resources.GetObject("Appearance6.ImageBackground"), System.Drawing.Image)
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShisan.Appearance = Appearance6
        Me.lblShisan.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisan.Location = New System.Drawing.Point(0, 2)
        Me.lblShisan.Name = "lblShisan"
        Me.lblShisan.Size = New System.Drawing.Size(280, 38)
        Me.lblShisan.TabIndex = 0
        Me.lblShisan.Text = "試算表・連月表チェック"
        '
        'btnmnuKcGokeiZandaka
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuKcGokeiZandaka.Appearance = Appearance7
        Me.btnmnuKcGokeiZandaka.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcGokeiZandaka.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcGokeiZandaka.ExecuteEnterClick = False
        Me.btnmnuKcGokeiZandaka.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcGokeiZandaka.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKcGokeiZandaka.MenuID = "mnuKcGokeiZandaka"
        Me.btnmnuKcGokeiZandaka.MenuNumber = "51"
        Me.btnmnuKcGokeiZandaka.Name = "btnmnuKcGokeiZandaka"
        Me.btnmnuKcGokeiZandaka.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcGokeiZandaka.TabIndex = 1
        Me.btnmnuKcGokeiZandaka.Text = "btnmnuKcGokeiZandaka"
        Me.btnmnuKcGokeiZandaka.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbShohizei
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShohizei.ContentAreaAppearance = Appearance8
        Me.gpbShohizei.Controls.Add(Me.btnmnuKcShohizeiUchiwakeCheck)
        Me.gpbShohizei.Controls.Add(Me.lblShohizei)
        Me.gpbShohizei.Controls.Add(Me.btnmnuKcShohizeiErrorList)
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbShohizei.HeaderAppearance = Appearance9
        Me.gpbShohizei.Location = New System.Drawing.Point(8, 52)
        Me.gpbShohizei.Name = "gpbShohizei"
        Me.gpbShohizei.Size = New System.Drawing.Size(280, 208)
        Me.gpbShohizei.TabIndex = 1
        '
        'btnmnuKcShohizeiUchiwakeCheck
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuKcShohizeiUchiwakeCheck.Appearance = Appearance10
        Me.btnmnuKcShohizeiUchiwakeCheck.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcShohizeiUchiwakeCheck.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcShohizeiUchiwakeCheck.ExecuteEnterClick = False
        Me.btnmnuKcShohizeiUchiwakeCheck.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcShohizeiUchiwakeCheck.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKcShohizeiUchiwakeCheck.MenuID = "mnuKcShohizeiUchiwakeCheck"
        Me.btnmnuKcShohizeiUchiwakeCheck.MenuNumber = "32"
        Me.btnmnuKcShohizeiUchiwakeCheck.Name = "btnmnuKcShohizeiUchiwakeCheck"
        Me.btnmnuKcShohizeiUchiwakeCheck.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcShohizeiUchiwakeCheck.TabIndex = 2
        Me.btnmnuKcShohizeiUchiwakeCheck.Text = "btnmnuKcShohizeiUchiwakeCheck"
        Me.btnmnuKcShohizeiUchiwakeCheck.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShohizei
        '
        Appearance11.ImageBackground = CType(resources.GetObject("Appearance11.ImageBackground"), System.Drawing.Image)
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShohizei.Appearance = Appearance11
        Me.lblShohizei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizei.Location = New System.Drawing.Point(0, 2)
        Me.lblShohizei.Name = "lblShohizei"
        Me.lblShohizei.Size = New System.Drawing.Size(280, 38)
        Me.lblShohizei.TabIndex = 0
        Me.lblShohizei.Text = "消費税チェック"
        '
        'btnmnuKcShohizeiErrorList
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuKcShohizeiErrorList.Appearance = Appearance12
        Me.btnmnuKcShohizeiErrorList.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcShohizeiErrorList.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcShohizeiErrorList.ExecuteEnterClick = False
        Me.btnmnuKcShohizeiErrorList.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcShohizeiErrorList.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKcShohizeiErrorList.MenuID = "mnuKcShohizeiErrorList"
        Me.btnmnuKcShohizeiErrorList.MenuNumber = "31"
        Me.btnmnuKcShohizeiErrorList.Name = "btnmnuKcShohizeiErrorList"
        Me.btnmnuKcShohizeiErrorList.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcShohizeiErrorList.TabIndex = 1
        Me.btnmnuKcShohizeiErrorList.Text = "btnmnuKcShohizeiErrorList"
        Me.btnmnuKcShohizeiErrorList.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbHikaku
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbHikaku.ContentAreaAppearance = Appearance13
        Me.gpbHikaku.Controls.Add(Me.btnmnuKcYosanJissekiHikaku)
        Me.gpbHikaku.Controls.Add(Me.lblHikaku)
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbHikaku.HeaderAppearance = Appearance14
        Me.gpbHikaku.Location = New System.Drawing.Point(304, 260)
        Me.gpbHikaku.Name = "gpbHikaku"
        Me.gpbHikaku.Size = New System.Drawing.Size(280, 160)
        Me.gpbHikaku.TabIndex = 4
        '
        'btnmnuKcYosanJissekiHikaku
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnmnuKcYosanJissekiHikaku.Appearance = Appearance15
        Me.btnmnuKcYosanJissekiHikaku.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcYosanJissekiHikaku.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcYosanJissekiHikaku.ExecuteEnterClick = False
        Me.btnmnuKcYosanJissekiHikaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcYosanJissekiHikaku.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKcYosanJissekiHikaku.MenuID = "mnuKcYosanJissekiHikaku"
        Me.btnmnuKcYosanJissekiHikaku.MenuNumber = "61"
        Me.btnmnuKcYosanJissekiHikaku.Name = "btnmnuKcYosanJissekiHikaku"
        Me.btnmnuKcYosanJissekiHikaku.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcYosanJissekiHikaku.TabIndex = 1
        Me.btnmnuKcYosanJissekiHikaku.Text = "btnmnuKcYosanJissekiHikaku"
        Me.btnmnuKcYosanJissekiHikaku.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHikaku
        '
        Appearance16.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHikaku.Appearance = Appearance16
        Me.lblHikaku.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikaku.Location = New System.Drawing.Point(0, 2)
        Me.lblHikaku.Name = "lblHikaku"
        Me.lblHikaku.Size = New System.Drawing.Size(280, 38)
        Me.lblHikaku.TabIndex = 0
        Me.lblHikaku.Text = "比較チェック"
        '
        'gpbKensaku
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKensaku.ContentAreaAppearance = Appearance17
        Me.gpbKensaku.Controls.Add(Me.lblKensaku)
        Me.gpbKensaku.Controls.Add(Me.btnmnuKcShiwakeErrorCheckShiji)
        Appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbKensaku.HeaderAppearance = Appearance18
        Me.gpbKensaku.Location = New System.Drawing.Point(8, 260)
        Me.gpbKensaku.Name = "gpbKensaku"
        Me.gpbKensaku.Size = New System.Drawing.Size(280, 160)
        Me.gpbKensaku.TabIndex = 2
        '
        'lblKensaku
        '
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKensaku.Appearance = Appearance19
        Me.lblKensaku.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKensaku.Location = New System.Drawing.Point(0, 2)
        Me.lblKensaku.Name = "lblKensaku"
        Me.lblKensaku.Size = New System.Drawing.Size(280, 38)
        Me.lblKensaku.TabIndex = 0
        Me.lblKensaku.Text = "検索チェック"
        '
        'btnmnuKcShiwakeErrorCheckShiji
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuKcShiwakeErrorCheckShiji.Appearance = Appearance20
        Me.btnmnuKcShiwakeErrorCheckShiji.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcShiwakeErrorCheckShiji.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuKcShiwakeErrorCheckShiji.ExecuteEnterClick = False
        Me.btnmnuKcShiwakeErrorCheckShiji.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKcShiwakeErrorCheckShiji.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKcShiwakeErrorCheckShiji.MenuID = "mnuKcShiwakeErrorCheckShiji"
        Me.btnmnuKcShiwakeErrorCheckShiji.MenuNumber = "41"
        Me.btnmnuKcShiwakeErrorCheckShiji.Name = "btnmnuKcShiwakeErrorCheckShiji"
        Me.btnmnuKcShiwakeErrorCheckShiji.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKcShiwakeErrorCheckShiji.TabIndex = 1
        Me.btnmnuKcShiwakeErrorCheckShiji.Text = "btnmnuKcShiwakeErrorCheckShiji"
        Me.btnmnuKcShiwakeErrorCheckShiji.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageKaikei1
        '
        Me.Controls.Add(Me.gpbShisan)
        Me.Controls.Add(Me.gpbShohizei)
        Me.Controls.Add(Me.gpbHikaku)
        Me.Controls.Add(Me.gpbKensaku)
        Me.Name = "ZaiFwMenuPageKaikei1"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKensaku, 0)
        Me.Controls.SetChildIndex(Me.gpbHikaku, 0)
        Me.Controls.SetChildIndex(Me.gpbShohizei, 0)
        Me.Controls.SetChildIndex(Me.gpbShisan, 0)
        CType(Me.gpbShisan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisan.ResumeLayout(False)
        CType(Me.gpbShohizei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShohizei.ResumeLayout(False)
        CType(Me.gpbHikaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHikaku.ResumeLayout(False)
        CType(Me.gpbKensaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKensaku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbShisan As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShisan As Framework.UI.JalnorexLabel
    Friend WithEvents gpbShohizei As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShohizei As Framework.UI.JalnorexLabel
    Friend WithEvents gpbHikaku As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblHikaku As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKensaku As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKensaku As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuKcGokeiZandaka As ZaiFwMenuButton
    Friend WithEvents btnmnuKcShohizeiErrorList As ZaiFwMenuButton
    Friend WithEvents btnmnuKcShiwakeErrorCheckShiji As ZaiFwMenuButton
    Friend WithEvents btnmnuKcNikiHikakuShisanDogetsu As ZaiFwMenuButton
    Friend WithEvents btnmnuKcNikiHikakuShisanKimatsu As ZaiFwMenuButton
    Friend WithEvents btnmnuKcKamokuZandakaRengetsu As ZaiFwMenuButton
    Friend WithEvents btnmnuKcYosanhiRengetsu As ZaiFwMenuButton
    Friend WithEvents btnmnuKcYosanJissekiHikaku As ZaiFwMenuButton
    Friend WithEvents btnmnuKcShohizeiUchiwakeCheck As ZaiFwMenuButton
End Class
