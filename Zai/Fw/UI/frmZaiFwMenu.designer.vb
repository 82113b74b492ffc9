Partial Class frmZaiFwMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.MenuBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です
    'Windows フォーム デザイナーを使用して変更できます。   
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance1 = New Infragistics.Win.Appearance()
        Appearance2 = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwMenu))
        Appearance30 = New Infragistics.Win.Appearance()
        Appearance61 = New Infragistics.Win.Appearance()
        Appearance62 = New Infragistics.Win.Appearance()
        Appearance63 = New Infragistics.Win.Appearance()
        Appearance31 = New Infragistics.Win.Appearance()
        Appearance32 = New Infragistics.Win.Appearance()
        Appearance18 = New Infragistics.Win.Appearance()
        Appearance19 = New Infragistics.Win.Appearance()
        Appearance20 = New Infragistics.Win.Appearance()
        Appearance21 = New Infragistics.Win.Appearance()
        Appearance22 = New Infragistics.Win.Appearance()
        Me.btnMenu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.pnlPage = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnMenu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnSubInputMode = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblSubInputMode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.picKaiseiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.pnlBunsanShiwakeInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblBunsanShiwakeCount = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBunsanShiwakeTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblBunsanShiwakeTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblBunsanShiwakeDetail = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.picTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.lblSystemVersion = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.imgSystemLogo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.JalnorexQuickHelp1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexQuickHelp()
        Me.gpbMenuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlMenuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnMenu11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnMenu8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlBunsanShiwakeInfo.SuspendLayout()
        CType(Me.gpbMenuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMenuList.SuspendLayout()
        Me.pnlMenuList.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnChangeKomon = True
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'btnMenu1
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnMenu1.Appearance = Appearance11
        Me.btnMenu1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu1.ExecuteEnterClick = False
        Me.btnMenu1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu1.FunctionID = "ZaiF"
        Me.btnMenu1.Location = New System.Drawing.Point(8, 34)
        Me.btnMenu1.MenuNumber = "01"
        Me.btnMenu1.Name = "btnMenu1"
        Me.btnMenu1.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu1.TabIndex = 1
        Me.btnMenu1.Text = " 01 事前登録処理"
        Me.btnMenu1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlPage
        '
        Me.pnlPage.Location = New System.Drawing.Point(376, 104)
        Me.pnlPage.Name = "pnlPage"
        Me.pnlPage.Size = New System.Drawing.Size(600, 448)
        Me.pnlPage.TabIndex = 2
        '
        'btnMenu2
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnMenu2.Appearance = Appearance4
        Me.btnMenu2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu2.ExecuteEnterClick = False
        Me.btnMenu2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu2.FunctionID = "ZaiF"
        Me.btnMenu2.Location = New System.Drawing.Point(8, 60)
        Me.btnMenu2.MenuNumber = "02"
        Me.btnMenu2.Name = "btnMenu2"
        Me.btnMenu2.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu2.TabIndex = 2
        Me.btnMenu2.Text = " 02 仕訳入力・月次処理"
        Me.btnMenu2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu3
        '
        Appearance17.TextHAlignAsString = "Left"
        Me.btnMenu3.Appearance = Appearance17
        Me.btnMenu3.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu3.ExecuteEnterClick = False
        Me.btnMenu3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu3.FunctionID = "ZaiF"
        Me.btnMenu3.Location = New System.Drawing.Point(8, 86)
        Me.btnMenu3.MenuNumber = "03"
        Me.btnMenu3.Name = "btnMenu3"
        Me.btnMenu3.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu3.TabIndex = 3
        Me.btnMenu3.Text = " 03 消費税管理処理"
        Me.btnMenu3.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu4
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnMenu4.Appearance = Appearance24
        Me.btnMenu4.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu4.ExecuteEnterClick = False
        Me.btnMenu4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu4.FunctionID = "ZaiF"
        Me.btnMenu4.Location = New System.Drawing.Point(8, 112)
        Me.btnMenu4.MenuNumber = "04"
        Me.btnMenu4.Name = "btnMenu4"
        Me.btnMenu4.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu4.TabIndex = 4
        Me.btnMenu4.Text = " 04 補助管理処理"
        Me.btnMenu4.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu5
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnMenu5.Appearance = Appearance25
        Me.btnMenu5.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu5.ExecuteEnterClick = False
        Me.btnMenu5.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu5.FunctionID = "ZaiF"
        Me.btnMenu5.Location = New System.Drawing.Point(8, 138)
        Me.btnMenu5.MenuNumber = "05"
        Me.btnMenu5.Name = "btnMenu5"
        Me.btnMenu5.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu5.TabIndex = 5
        Me.btnMenu5.Text = " 05 部門管理処理"
        Me.btnMenu5.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu6
        '
        Appearance26.TextHAlignAsString = "Left"
        Me.btnMenu6.Appearance = Appearance26
        Me.btnMenu6.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu6.ExecuteEnterClick = False
        Me.btnMenu6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu6.FunctionID = "ZaiF"
        Me.btnMenu6.Location = New System.Drawing.Point(8, 164)
        Me.btnMenu6.MenuNumber = "06"
        Me.btnMenu6.Name = "btnMenu6"
        Me.btnMenu6.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu6.TabIndex = 6
        Me.btnMenu6.Text = " 06 経営分析資料出力処理"
        Me.btnMenu6.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu7
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnMenu7.Appearance = Appearance10
        Me.btnMenu7.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu7.ExecuteEnterClick = False
        Me.btnMenu7.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu7.FunctionID = "ZaiF"
        Me.btnMenu7.Location = New System.Drawing.Point(8, 190)
        Me.btnMenu7.MenuNumber = "07"
        Me.btnMenu7.Name = "btnMenu7"
        Me.btnMenu7.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu7.TabIndex = 7
        Me.btnMenu7.Text = " 07 管理資料出力処理"
        Me.btnMenu7.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu9
        '
        Appearance27.TextHAlignAsString = "Left"
        Me.btnMenu9.Appearance = Appearance27
        Me.btnMenu9.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu9.ExecuteEnterClick = False
        Me.btnMenu9.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu9.FunctionID = "ZaiF"
        Me.btnMenu9.Location = New System.Drawing.Point(8, 242)
        Me.btnMenu9.MenuNumber = "09"
        Me.btnMenu9.Name = "btnMenu9"
        Me.btnMenu9.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu9.TabIndex = 9
        Me.btnMenu9.Text = " 09 決算関連処理"
        Me.btnMenu9.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu10
        '
        Appearance28.TextHAlignAsString = "Left"
        Me.btnMenu10.Appearance = Appearance28
        Me.btnMenu10.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu10.ExecuteEnterClick = False
        Me.btnMenu10.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu10.FunctionID = "ZaiF"
        Me.btnMenu10.Location = New System.Drawing.Point(8, 268)
        Me.btnMenu10.MenuNumber = "10"
        Me.btnMenu10.Name = "btnMenu10"
        Me.btnMenu10.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu10.TabIndex = 10
        Me.btnMenu10.Text = " 10 会計チェック処理"
        Me.btnMenu10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu0
        '
        Appearance1.TextHAlignAsString = "Left"
        Me.btnMenu0.Appearance = Appearance1
        Me.btnMenu0.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu0.ExecuteEnterClick = False
        Me.btnMenu0.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu0.FunctionID = "ZaiF"
        Me.btnMenu0.Location = New System.Drawing.Point(8, 8)
        Me.btnMenu0.MenuNumber = "00"
        Me.btnMenu0.Name = "btnMenu0"
        Me.btnMenu0.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu0.TabIndex = 0
        Me.btnMenu0.Text = " 00 ユーザ設定メニュー"
        Me.btnMenu0.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu13
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnMenu13.Appearance = Appearance2
        Me.btnMenu13.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu13.ExecuteEnterClick = False
        Me.btnMenu13.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu13.FunctionID = "ZaiF"
        Me.btnMenu13.Location = New System.Drawing.Point(8, 346)
        Me.btnMenu13.MenuNumber = "13"
        Me.btnMenu13.Name = "btnMenu13"
        Me.btnMenu13.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu13.TabIndex = 13
        Me.btnMenu13.Text = " 13 特別処理"
        Me.btnMenu13.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.BackgroundImage = CType(resources.GetObject("JalnorexPanel1.BackgroundImage"), System.Drawing.Image)
        Me.JalnorexPanel1.Controls.Add(Me.btnSubInputMode)
        Me.JalnorexPanel1.Controls.Add(Me.lblSubInputMode)
        Me.JalnorexPanel1.Controls.Add(Me.picKaiseiInfo)
        Me.JalnorexPanel1.Controls.Add(Me.pnlBunsanShiwakeInfo)
        Me.JalnorexPanel1.Controls.Add(Me.picTitle)
        Me.JalnorexPanel1.Controls.Add(Me.lblSystemVersion)
        Me.JalnorexPanel1.Controls.Add(Me.imgSystemLogo)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(0, 37)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(1016, 64)
        Me.JalnorexPanel1.TabIndex = 56
        '
        'btnSubInputMode
        '
        Me.btnSubInputMode.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSubInputMode.Location = New System.Drawing.Point(920, 0)
        Me.btnSubInputMode.Name = "btnSubInputMode"
        Me.btnSubInputMode.Size = New System.Drawing.Size(95, 28)
        Me.btnSubInputMode.TabIndex = 0
        Me.btnSubInputMode.TabStop = False
        Me.btnSubInputMode.Text = "[サブモード]切替"
        Me.btnSubInputMode.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSubInputMode
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance30.ForeColor = System.Drawing.Color.Red
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSubInputMode.Appearance = Appearance30
        Me.lblSubInputMode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSubInputMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubInputMode.InnerBorderPadding = New System.Drawing.Size(4, 6)
        Me.lblSubInputMode.Location = New System.Drawing.Point(920, 1)
        Me.lblSubInputMode.Name = "lblSubInputMode"
        Me.lblSubInputMode.Size = New System.Drawing.Size(95, 28)
        Me.lblSubInputMode.TabIndex = 68
        Me.lblSubInputMode.Text = "[サブモード]"
        Me.lblSubInputMode.Visible = False
        '
        'picKaiseiInfo
        '
        Me.picKaiseiInfo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKaiseiInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKaiseiInfo.Image = CType(resources.GetObject("picKaiseiInfo.Image"), Object)
        Me.picKaiseiInfo.Location = New System.Drawing.Point(160, 2)
        Me.picKaiseiInfo.Name = "picKaiseiInfo"
        Me.picKaiseiInfo.Size = New System.Drawing.Size(60, 60)
        Me.picKaiseiInfo.TabIndex = 61
        '
        'pnlBunsanShiwakeInfo
        '
        Me.pnlBunsanShiwakeInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlBunsanShiwakeInfo.Controls.Add(Me.lblBunsanShiwakeCount)
        Me.pnlBunsanShiwakeInfo.Controls.Add(Me.lblBunsanShiwakeTitle1)
        Me.pnlBunsanShiwakeInfo.Controls.Add(Me.lblBunsanShiwakeTitle2)
        Me.pnlBunsanShiwakeInfo.Controls.Add(Me.lblBunsanShiwakeDetail)
        Me.pnlBunsanShiwakeInfo.Location = New System.Drawing.Point(713, 10)
        Me.pnlBunsanShiwakeInfo.Name = "pnlBunsanShiwakeInfo"
        Me.pnlBunsanShiwakeInfo.Size = New System.Drawing.Size(174, 51)
        Me.pnlBunsanShiwakeInfo.TabIndex = 60
        Me.pnlBunsanShiwakeInfo.Visible = False
        '
        'lblBunsanShiwakeCount
        '
        Me.lblBunsanShiwakeCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer))
        Appearance61.TextHAlignAsString = "Right"
        Me.lblBunsanShiwakeCount.Appearance = Appearance61
        Me.lblBunsanShiwakeCount.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance62.TextHAlignAsString = "Right"
        Me.lblBunsanShiwakeCount.HotTrackAppearance = Appearance62
        Me.lblBunsanShiwakeCount.Location = New System.Drawing.Point(81, 24)
        Me.lblBunsanShiwakeCount.Name = "lblBunsanShiwakeCount"
        Me.lblBunsanShiwakeCount.Size = New System.Drawing.Size(68, 19)
        Me.lblBunsanShiwakeCount.TabIndex = 63
        Me.lblBunsanShiwakeCount.Text = "999,999"
        '
        'lblBunsanShiwakeTitle1
        '
        Me.lblBunsanShiwakeTitle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunsanShiwakeTitle1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBunsanShiwakeTitle1.Location = New System.Drawing.Point(6, 7)
        Me.lblBunsanShiwakeTitle1.Name = "lblBunsanShiwakeTitle1"
        Me.lblBunsanShiwakeTitle1.Size = New System.Drawing.Size(98, 14)
        Me.lblBunsanShiwakeTitle1.TabIndex = 59
        Me.lblBunsanShiwakeTitle1.TabStop = False
        Me.lblBunsanShiwakeTitle1.Text = "分散入力情報"
        Me.lblBunsanShiwakeTitle1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblBunsanShiwakeTitle2
        '
        Me.lblBunsanShiwakeTitle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblBunsanShiwakeTitle2.Location = New System.Drawing.Point(3, 12)
        Me.lblBunsanShiwakeTitle2.Name = "lblBunsanShiwakeTitle2"
        Me.lblBunsanShiwakeTitle2.Size = New System.Drawing.Size(110, 6)
        Me.lblBunsanShiwakeTitle2.TabIndex = 61
        '
        'lblBunsanShiwakeDetail
        '
        Appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer))
        Appearance63.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(6, Byte), Integer))
        Appearance63.TextHAlignAsString = "Left"
        Appearance63.TextVAlignAsString = "Bottom"
        Me.lblBunsanShiwakeDetail.Appearance = Appearance63
        Me.lblBunsanShiwakeDetail.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBunsanShiwakeDetail.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunsanShiwakeDetail.InnerBorderPadding = New System.Drawing.Size(4, 6)
        Me.lblBunsanShiwakeDetail.Location = New System.Drawing.Point(0, 12)
        Me.lblBunsanShiwakeDetail.Name = "lblBunsanShiwakeDetail"
        Me.lblBunsanShiwakeDetail.Size = New System.Drawing.Size(174, 36)
        Me.lblBunsanShiwakeDetail.TabIndex = 64
        Me.lblBunsanShiwakeDetail.Text = "未反映仕訳：                 枚"
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.Color.Transparent
        Me.picTitle.BorderShadowColor = System.Drawing.Color.Empty
        Me.picTitle.Image = CType(resources.GetObject("picTitle.Image"), Object)
        Me.picTitle.ImageTransparentColor = System.Drawing.Color.White
        Me.picTitle.Location = New System.Drawing.Point(308, 15)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(400, 35)
        Me.picTitle.TabIndex = 57
        '
        'lblSystemVersion
        '
        Me.lblSystemVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblSystemVersion.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSystemVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(6, Byte), Integer))
        Me.lblSystemVersion.Location = New System.Drawing.Point(888, 36)
        Me.lblSystemVersion.Name = "lblSystemVersion"
        Me.lblSystemVersion.Size = New System.Drawing.Size(112, 32)
        Me.lblSystemVersion.TabIndex = 2
        Me.lblSystemVersion.TabStop = False
        Me.lblSystemVersion.Text = "【Ver.R08.0】"
        Me.lblSystemVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgSystemLogo
        '
        Me.imgSystemLogo.BackColor = System.Drawing.Color.Transparent
        Me.imgSystemLogo.BorderShadowColor = System.Drawing.Color.Empty
        Me.imgSystemLogo.Image = CType(resources.GetObject("imgSystemLogo.Image"), Object)
        Me.imgSystemLogo.ImageTransparentColor = System.Drawing.Color.White
        Me.imgSystemLogo.Location = New System.Drawing.Point(16, 10)
        Me.imgSystemLogo.Name = "imgSystemLogo"
        Me.imgSystemLogo.Size = New System.Drawing.Size(130, 43)
        Me.imgSystemLogo.TabIndex = 0
        '
        'JalnorexQuickHelp1
        '
        Me.JalnorexQuickHelp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexQuickHelp1.Location = New System.Drawing.Point(160, 552)
        Me.JalnorexQuickHelp1.Name = "JalnorexQuickHelp1"
        Me.JalnorexQuickHelp1.Q1Text = "システムの特徴"
        Me.JalnorexQuickHelp1.Q2Text = "処理の流れ"
        Me.JalnorexQuickHelp1.Q3Text = "出力帳表サンプル"
        Me.JalnorexQuickHelp1.Q4Enabled = True
        Me.JalnorexQuickHelp1.Q4Text = "Ｑ＆Ａ"
        Me.JalnorexQuickHelp1.Size = New System.Drawing.Size(658, 72)
        Me.JalnorexQuickHelp1.TabIndex = 3
        '
        'gpbMenuList
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gpbMenuList.ContentAreaAppearance = Appearance31
        Me.gpbMenuList.Controls.Add(Me.pnlMenuList)
        Appearance32.ForeColor = System.Drawing.Color.Blue
        Me.gpbMenuList.HeaderAppearance = Appearance32
        Me.gpbMenuList.Location = New System.Drawing.Point(48, 112)
        Me.gpbMenuList.Name = "gpbMenuList"
        Me.gpbMenuList.Size = New System.Drawing.Size(288, 436)
        Me.gpbMenuList.TabIndex = 1
        '
        'pnlMenuList
        '
        Me.pnlMenuList.AutoScroll = True
        Me.pnlMenuList.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlMenuList.Controls.Add(Me.btnMenu11)
        Me.pnlMenuList.Controls.Add(Me.btnMenu12)
        Me.pnlMenuList.Controls.Add(Me.btnMenu15)
        Me.pnlMenuList.Controls.Add(Me.btnMenu14)
        Me.pnlMenuList.Controls.Add(Me.btnMenu8)
        Me.pnlMenuList.Controls.Add(Me.btnMenu0)
        Me.pnlMenuList.Controls.Add(Me.btnMenu1)
        Me.pnlMenuList.Controls.Add(Me.btnMenu2)
        Me.pnlMenuList.Controls.Add(Me.btnMenu3)
        Me.pnlMenuList.Controls.Add(Me.btnMenu4)
        Me.pnlMenuList.Controls.Add(Me.btnMenu5)
        Me.pnlMenuList.Controls.Add(Me.btnMenu6)
        Me.pnlMenuList.Controls.Add(Me.btnMenu7)
        Me.pnlMenuList.Controls.Add(Me.btnMenu9)
        Me.pnlMenuList.Controls.Add(Me.btnMenu10)
        Me.pnlMenuList.Controls.Add(Me.btnMenu13)
        Me.pnlMenuList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenuList.Location = New System.Drawing.Point(3, 3)
        Me.pnlMenuList.Name = "pnlMenuList"
        Me.pnlMenuList.Size = New System.Drawing.Size(282, 430)
        Me.pnlMenuList.TabIndex = 0
        '
        'btnMenu11
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnMenu11.Appearance = Appearance18
        Me.btnMenu11.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu11.ExecuteEnterClick = False
        Me.btnMenu11.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu11.FunctionID = "ZaiF"
        Me.btnMenu11.Location = New System.Drawing.Point(8, 294)
        Me.btnMenu11.MenuNumber = "11"
        Me.btnMenu11.Name = "btnMenu11"
        Me.btnMenu11.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu11.TabIndex = 11
        Me.btnMenu11.Text = " 11 外部データからの仕訳取込処理"
        Me.btnMenu11.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu12
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnMenu12.Appearance = Appearance19
        Me.btnMenu12.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu12.ExecuteEnterClick = False
        Me.btnMenu12.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu12.FunctionID = "ZaiF"
        Me.btnMenu12.Location = New System.Drawing.Point(8, 320)
        Me.btnMenu12.MenuNumber = "12"
        Me.btnMenu12.Name = "btnMenu12"
        Me.btnMenu12.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu12.TabIndex = 12
        Me.btnMenu12.Text = " 12 スマート・インプット処理"
        Me.btnMenu12.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu15
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnMenu15.Appearance = Appearance20
        Me.btnMenu15.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu15.ExecuteEnterClick = False
        Me.btnMenu15.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu15.FunctionID = "ZaiF"
        Me.btnMenu15.Location = New System.Drawing.Point(8, 398)
        Me.btnMenu15.MenuNumber = "15"
        Me.btnMenu15.Name = "btnMenu15"
        Me.btnMenu15.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu15.TabIndex = 15
        Me.btnMenu15.Text = " 15 プロジェクト原価管理処理"
        Me.btnMenu15.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu14
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnMenu14.Appearance = Appearance21
        Me.btnMenu14.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu14.ExecuteEnterClick = False
        Me.btnMenu14.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu14.FunctionID = "ZaiF"
        Me.btnMenu14.Location = New System.Drawing.Point(8, 372)
        Me.btnMenu14.MenuNumber = "14"
        Me.btnMenu14.Name = "btnMenu14"
        Me.btnMenu14.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu14.TabIndex = 14
        Me.btnMenu14.Text = " 14 PC会計データ取込処理"
        Me.btnMenu14.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu8
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.btnMenu8.Appearance = Appearance22
        Me.btnMenu8.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu8.ExecuteEnterClick = False
        Me.btnMenu8.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu8.FunctionID = "ZaiF"
        Me.btnMenu8.Location = New System.Drawing.Point(8, 216)
        Me.btnMenu8.MenuNumber = "08"
        Me.btnMenu8.Name = "btnMenu8"
        Me.btnMenu8.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu8.TabIndex = 8
        Me.btnMenu8.Text = " 08 キャッシュ・フロー計算書処理"
        Me.btnMenu8.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        '
        'frmZaiFwMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbMenuList)
        Me.Controls.Add(Me.JalnorexQuickHelp1)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.pnlPage)
        Me.Name = "frmZaiFwMenu"
        Me.Text = "財務会計システムメニュー"
        Me.Controls.SetChildIndex(Me.pnlPage, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexQuickHelp1, 0)
        Me.Controls.SetChildIndex(Me.gpbMenuList, 0)
        Me.Controls.SetChildIndex(Me.staMenu, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlBunsanShiwakeInfo.ResumeLayout(False)
        CType(Me.gpbMenuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMenuList.ResumeLayout(False)
        Me.pnlMenuList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
