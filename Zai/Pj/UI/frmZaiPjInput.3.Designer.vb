Partial Class frmZaiPjInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjInput))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim sheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbProjectInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.picGenkaFurikaeChangeBan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.picKanseiDateChangeBan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.chkKanseiHandan = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkGenkaFurikae = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkNendoIdo = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtDateKansei = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtProjectCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblColon14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblColon11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDateKansei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDateShuryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDateKaishi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblUkeoiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHacchusha = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBasho = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColon1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtHacchusha = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblProjectCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtBasho = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtUkeoiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtDateShuryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtDateKaishi = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.dgdProjectList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtProjectList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.lblHyojijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHyojijunContent = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTeiseiMode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblProjectInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.gpbProjectInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectInfo.SuspendLayout()
        CType(Me.chkKanseiHandan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenkaFurikae, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNendoIdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHacchusha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBasho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeoiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdProjectList.SuspendLayout()
        CType(Me.shtProjectList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認"
        Me.uclBaseFunction.F5KeyText = "ﾌﾟﾛｼﾞｪｸﾄｺｰﾄﾞ変更"
        Me.uclBaseFunction.F6KeyText = "追加"
        Me.uclBaseFunction.F8KeyText = "削除"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'gpbProjectInfo
        '
        Me.gpbProjectInfo.Controls.Add(Me.picGenkaFurikaeChangeBan)
        Me.gpbProjectInfo.Controls.Add(Me.picKanseiDateChangeBan)
        Me.gpbProjectInfo.Controls.Add(Me.chkKanseiHandan)
        Me.gpbProjectInfo.Controls.Add(Me.chkGenkaFurikae)
        Me.gpbProjectInfo.Controls.Add(Me.chkNendoIdo)
        Me.gpbProjectInfo.Controls.Add(Me.lblYen)
        Me.gpbProjectInfo.Controls.Add(Me.lblBumonName)
        Me.gpbProjectInfo.Controls.Add(Me.txtDateKansei)
        Me.gpbProjectInfo.Controls.Add(Me.txtProjectCode)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon14)
        Me.gpbProjectInfo.Controls.Add(Me.lblBumonCode)
        Me.gpbProjectInfo.Controls.Add(Me.uclBumonCode)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon11)
        Me.gpbProjectInfo.Controls.Add(Me.lblDateKansei)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon9)
        Me.gpbProjectInfo.Controls.Add(Me.lblDateShuryo)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon8)
        Me.gpbProjectInfo.Controls.Add(Me.lblDateKaishi)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon6)
        Me.gpbProjectInfo.Controls.Add(Me.lblUkeoiKingaku)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon5)
        Me.gpbProjectInfo.Controls.Add(Me.lblHacchusha)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon4)
        Me.gpbProjectInfo.Controls.Add(Me.lblBasho)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon3)
        Me.gpbProjectInfo.Controls.Add(Me.lblFurigana)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon2)
        Me.gpbProjectInfo.Controls.Add(Me.lblProjectName)
        Me.gpbProjectInfo.Controls.Add(Me.lblColon1)
        Me.gpbProjectInfo.Controls.Add(Me.txtHacchusha)
        Me.gpbProjectInfo.Controls.Add(Me.lblProjectCode)
        Me.gpbProjectInfo.Controls.Add(Me.txtBasho)
        Me.gpbProjectInfo.Controls.Add(Me.txtUkeoiKingaku)
        Me.gpbProjectInfo.Controls.Add(Me.txtDateShuryo)
        Me.gpbProjectInfo.Controls.Add(Me.txtDateKaishi)
        Me.gpbProjectInfo.Controls.Add(Me.txtFurigana)
        Me.gpbProjectInfo.Controls.Add(Me.txtProjectName)
        Me.gpbProjectInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpbProjectInfo.HeaderAppearance = Appearance21
        Me.gpbProjectInfo.Location = New System.Drawing.Point(472, 71)
        Me.gpbProjectInfo.Name = "gpbProjectInfo"
        Me.gpbProjectInfo.Size = New System.Drawing.Size(504, 473)
        Me.gpbProjectInfo.TabIndex = 0
        '
        'picGenkaFurikaeChangeBan
        '
        Me.picGenkaFurikaeChangeBan.BorderShadowColor = System.Drawing.Color.Empty
        Me.picGenkaFurikaeChangeBan.Image = CType(resources.GetObject("picGenkaFurikaeChangeBan.Image"), Object)
        Me.picGenkaFurikaeChangeBan.Location = New System.Drawing.Point(361, 320)
        Me.picGenkaFurikaeChangeBan.Name = "picGenkaFurikaeChangeBan"
        Me.picGenkaFurikaeChangeBan.Size = New System.Drawing.Size(17, 17)
        Me.picGenkaFurikaeChangeBan.TabIndex = 99
        Me.lblToolTip.SetToolTip(Me.picGenkaFurikaeChangeBan, "前期以前に設定している内容を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更する" & _
                "ことはできません。")
        Me.picGenkaFurikaeChangeBan.Visible = False
        '
        'picKanseiDateChangeBan
        '
        Me.picKanseiDateChangeBan.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKanseiDateChangeBan.Image = CType(resources.GetObject("picKanseiDateChangeBan.Image"), Object)
        Me.picKanseiDateChangeBan.Location = New System.Drawing.Point(361, 400)
        Me.picKanseiDateChangeBan.Name = "picKanseiDateChangeBan"
        Me.picKanseiDateChangeBan.Size = New System.Drawing.Size(17, 17)
        Me.picKanseiDateChangeBan.TabIndex = 98
        Me.lblToolTip.SetToolTip(Me.picKanseiDateChangeBan, "前期以前に完成しているプロジェクトの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完成年月日を変更することはできませ" & _
                "ん。")
        Me.picKanseiDateChangeBan.Visible = False
        '
        'chkKanseiHandan
        '
        Me.chkKanseiHandan.Location = New System.Drawing.Point(16, 368)
        Me.chkKanseiHandan.Name = "chkKanseiHandan"
        Me.chkKanseiHandan.Size = New System.Drawing.Size(290, 20)
        Me.chkKanseiHandan.TabIndex = 10
        Me.chkKanseiHandan.Text = "完成の判断を売上伝票で自動判断しない"
        '
        'chkGenkaFurikae
        '
        Me.chkGenkaFurikae.Location = New System.Drawing.Point(16, 320)
        Me.chkGenkaFurikae.Name = "chkGenkaFurikae"
        Me.chkGenkaFurikae.Size = New System.Drawing.Size(347, 20)
        Me.chkGenkaFurikae.TabIndex = 9
        Me.chkGenkaFurikae.Text = "未成時の発生額を○○○○○○○○へ振替しない"
        '
        'chkNendoIdo
        '
        Me.chkNendoIdo.Location = New System.Drawing.Point(16, 432)
        Me.chkNendoIdo.Name = "chkNendoIdo"
        Me.chkNendoIdo.Size = New System.Drawing.Size(266, 20)
        Me.chkNendoIdo.TabIndex = 12
        Me.chkNendoIdo.Text = "完成後に処理年度更新で翌年に残す"
        '
        'lblYen
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblYen.Appearance = Appearance1
        Me.lblYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen.Location = New System.Drawing.Point(312, 195)
        Me.lblYen.Name = "lblYen"
        Me.lblYen.Size = New System.Drawing.Size(24, 20)
        Me.lblYen.TabIndex = 97
        Me.lblYen.Text = "円"
        '
        'lblBumonName
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblBumonName.Appearance = Appearance26
        Me.lblBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonName.Location = New System.Drawing.Point(200, 288)
        Me.lblBumonName.Name = "lblBumonName"
        Me.lblBumonName.Size = New System.Drawing.Size(176, 20)
        Me.lblBumonName.TabIndex = 96
        '
        'txtDateKansei
        '
        Me.txtDateKansei.Day = 0
        Me.txtDateKansei.DefaultValue = New Date(CType(0, Long))
        Me.txtDateKansei.Era = "令和"
        Me.txtDateKansei.EraNumber = 5
        Me.txtDateKansei.EraRangeDate = New Date(CType(0, Long))
        Me.txtDateKansei.EraSetting = True
        Me.txtDateKansei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateKansei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateKansei.Location = New System.Drawing.Point(152, 400)
        Me.txtDateKansei.Month = 0
        Me.txtDateKansei.Name = "txtDateKansei"
        Me.txtDateKansei.Size = New System.Drawing.Size(190, 20)
        Me.txtDateKansei.TabIndex = 11
        Me.txtDateKansei.Value = New Date(CType(0, Long))
        Me.txtDateKansei.Year = 0
        '
        'txtProjectCode
        '
        Me.txtProjectCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.txtProjectCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectCode.Format = "Aa9"
        Me.txtProjectCode.HighlightText = True
        Me.txtProjectCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProjectCode.Location = New System.Drawing.Point(152, 32)
        Me.txtProjectCode.MaxLength = 3
        Me.txtProjectCode.Name = "txtProjectCode"
        Me.txtProjectCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterAction, GrapeCity.Win.Input.KeyActions.BackwardCaretMovement})
        Me.txtProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.txtProjectCode.TabIndex = 0
        Me.txtProjectCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblColon14
        '
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblColon14.Appearance = Appearance28
        Me.lblColon14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon14.Location = New System.Drawing.Point(136, 288)
        Me.lblColon14.Name = "lblColon14"
        Me.lblColon14.Size = New System.Drawing.Size(16, 20)
        Me.lblColon14.TabIndex = 95
        Me.lblColon14.Text = "："
        '
        'lblBumonCode
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblBumonCode.Appearance = Appearance29
        Me.lblBumonCode.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonCode.Location = New System.Drawing.Point(16, 288)
        Me.lblBumonCode.Name = "lblBumonCode"
        Me.lblBumonCode.Size = New System.Drawing.Size(120, 20)
        Me.lblBumonCode.TabIndex = 94
        Me.lblBumonCode.Text = "集計先部門ｺｰﾄﾞ"
        '
        'uclBumonCode
        '
        Me.uclBumonCode.BumonLevel = 0
        Me.uclBumonCode.GuideData = Nothing
        Me.uclBumonCode.IsKyotsuhiBumon = False
        Me.uclBumonCode.IsNinniShukeisaki = False
        Me.uclBumonCode.Location = New System.Drawing.Point(152, 288)
        Me.uclBumonCode.Modified = False
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCode.TabIndex = 8
        '
        'lblColon11
        '
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblColon11.Appearance = Appearance31
        Me.lblColon11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon11.Location = New System.Drawing.Point(136, 400)
        Me.lblColon11.Name = "lblColon11"
        Me.lblColon11.Size = New System.Drawing.Size(16, 20)
        Me.lblColon11.TabIndex = 87
        Me.lblColon11.Text = "："
        '
        'lblDateKansei
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblDateKansei.Appearance = Appearance33
        Me.lblDateKansei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblDateKansei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateKansei.Location = New System.Drawing.Point(16, 400)
        Me.lblDateKansei.Name = "lblDateKansei"
        Me.lblDateKansei.Size = New System.Drawing.Size(84, 20)
        Me.lblDateKansei.TabIndex = 86
        Me.lblDateKansei.Text = "完成年月日"
        '
        'lblColon9
        '
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblColon9.Appearance = Appearance35
        Me.lblColon9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon9.Location = New System.Drawing.Point(136, 256)
        Me.lblColon9.Name = "lblColon9"
        Me.lblColon9.Size = New System.Drawing.Size(16, 20)
        Me.lblColon9.TabIndex = 83
        Me.lblColon9.Text = "："
        '
        'lblDateShuryo
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblDateShuryo.Appearance = Appearance2
        Me.lblDateShuryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblDateShuryo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateShuryo.Location = New System.Drawing.Point(16, 256)
        Me.lblDateShuryo.Name = "lblDateShuryo"
        Me.lblDateShuryo.Size = New System.Drawing.Size(120, 20)
        Me.lblDateShuryo.TabIndex = 82
        Me.lblDateShuryo.Text = "終了予定年月日"
        '
        'lblColon8
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblColon8.Appearance = Appearance3
        Me.lblColon8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon8.Location = New System.Drawing.Point(136, 224)
        Me.lblColon8.Name = "lblColon8"
        Me.lblColon8.Size = New System.Drawing.Size(16, 20)
        Me.lblColon8.TabIndex = 81
        Me.lblColon8.Text = "："
        '
        'lblDateKaishi
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblDateKaishi.Appearance = Appearance4
        Me.lblDateKaishi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblDateKaishi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateKaishi.Location = New System.Drawing.Point(16, 224)
        Me.lblDateKaishi.Name = "lblDateKaishi"
        Me.lblDateKaishi.Size = New System.Drawing.Size(84, 20)
        Me.lblDateKaishi.TabIndex = 80
        Me.lblDateKaishi.Text = "開始年月日"
        '
        'lblColon6
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblColon6.Appearance = Appearance5
        Me.lblColon6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon6.Location = New System.Drawing.Point(136, 192)
        Me.lblColon6.Name = "lblColon6"
        Me.lblColon6.Size = New System.Drawing.Size(16, 20)
        Me.lblColon6.TabIndex = 77
        Me.lblColon6.Text = "："
        '
        'lblUkeoiKingaku
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblUkeoiKingaku.Appearance = Appearance6
        Me.lblUkeoiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblUkeoiKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUkeoiKingaku.Location = New System.Drawing.Point(16, 192)
        Me.lblUkeoiKingaku.Name = "lblUkeoiKingaku"
        Me.lblUkeoiKingaku.Size = New System.Drawing.Size(72, 20)
        Me.lblUkeoiKingaku.TabIndex = 76
        Me.lblUkeoiKingaku.Text = "請負金額"
        '
        'lblColon5
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblColon5.Appearance = Appearance7
        Me.lblColon5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon5.Location = New System.Drawing.Point(136, 160)
        Me.lblColon5.Name = "lblColon5"
        Me.lblColon5.Size = New System.Drawing.Size(16, 20)
        Me.lblColon5.TabIndex = 75
        Me.lblColon5.Text = "："
        '
        'lblHacchusha
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHacchusha.Appearance = Appearance8
        Me.lblHacchusha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHacchusha.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHacchusha.Location = New System.Drawing.Point(16, 160)
        Me.lblHacchusha.Name = "lblHacchusha"
        Me.lblHacchusha.Size = New System.Drawing.Size(72, 20)
        Me.lblHacchusha.TabIndex = 74
        Me.lblHacchusha.Text = "発注者"
        '
        'lblColon4
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblColon4.Appearance = Appearance9
        Me.lblColon4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon4.Location = New System.Drawing.Point(136, 128)
        Me.lblColon4.Name = "lblColon4"
        Me.lblColon4.Size = New System.Drawing.Size(16, 20)
        Me.lblColon4.TabIndex = 73
        Me.lblColon4.Text = "："
        '
        'lblBasho
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblBasho.Appearance = Appearance10
        Me.lblBasho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblBasho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBasho.Location = New System.Drawing.Point(16, 128)
        Me.lblBasho.Name = "lblBasho"
        Me.lblBasho.Size = New System.Drawing.Size(72, 20)
        Me.lblBasho.TabIndex = 72
        Me.lblBasho.Text = "場所"
        '
        'lblColon3
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblColon3.Appearance = Appearance11
        Me.lblColon3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon3.Location = New System.Drawing.Point(136, 96)
        Me.lblColon3.Name = "lblColon3"
        Me.lblColon3.Size = New System.Drawing.Size(16, 20)
        Me.lblColon3.TabIndex = 71
        Me.lblColon3.Text = "："
        '
        'lblFurigana
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFurigana.Appearance = Appearance12
        Me.lblFurigana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblFurigana.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFurigana.Location = New System.Drawing.Point(16, 96)
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Size = New System.Drawing.Size(72, 20)
        Me.lblFurigana.TabIndex = 70
        Me.lblFurigana.Text = "フリガナ"
        '
        'lblColon2
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblColon2.Appearance = Appearance13
        Me.lblColon2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon2.Location = New System.Drawing.Point(136, 64)
        Me.lblColon2.Name = "lblColon2"
        Me.lblColon2.Size = New System.Drawing.Size(16, 20)
        Me.lblColon2.TabIndex = 69
        Me.lblColon2.Text = "："
        '
        'lblProjectName
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblProjectName.Appearance = Appearance14
        Me.lblProjectName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblProjectName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectName.Location = New System.Drawing.Point(16, 64)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(104, 20)
        Me.lblProjectName.TabIndex = 68
        Me.lblProjectName.Text = "ﾌﾟﾛｼﾞｪｸﾄ名称"
        '
        'lblColon1
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblColon1.Appearance = Appearance15
        Me.lblColon1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblColon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon1.Location = New System.Drawing.Point(136, 32)
        Me.lblColon1.Name = "lblColon1"
        Me.lblColon1.Size = New System.Drawing.Size(16, 20)
        Me.lblColon1.TabIndex = 67
        Me.lblColon1.Text = "："
        '
        'txtHacchusha
        '
        Me.txtHacchusha.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.txtHacchusha.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtHacchusha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHacchusha.HighlightText = True
        Me.txtHacchusha.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHacchusha.Location = New System.Drawing.Point(152, 160)
        Me.txtHacchusha.MaxLength = 20
        Me.txtHacchusha.Name = "txtHacchusha"
        Me.txtHacchusha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterAction, GrapeCity.Win.Input.KeyActions.BackwardCaretMovement})
        Me.txtHacchusha.Size = New System.Drawing.Size(171, 20)
        Me.txtHacchusha.TabIndex = 4
        Me.txtHacchusha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblProjectCode
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblProjectCode.Appearance = Appearance16
        Me.lblProjectCode.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblProjectCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectCode.Location = New System.Drawing.Point(16, 32)
        Me.lblProjectCode.Name = "lblProjectCode"
        Me.lblProjectCode.Size = New System.Drawing.Size(104, 20)
        Me.lblProjectCode.TabIndex = 15
        Me.lblProjectCode.Text = "ﾌﾟﾛｼﾞｪｸﾄｺｰﾄﾞ"
        '
        'txtBasho
        '
        Me.txtBasho.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.txtBasho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtBasho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBasho.HighlightText = True
        Me.txtBasho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBasho.Location = New System.Drawing.Point(152, 128)
        Me.txtBasho.MaxLength = 40
        Me.txtBasho.Name = "txtBasho"
        Me.txtBasho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterAction, GrapeCity.Win.Input.KeyActions.BackwardCaretMovement})
        Me.txtBasho.Size = New System.Drawing.Size(333, 20)
        Me.txtBasho.TabIndex = 3
        Me.txtBasho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtUkeoiKingaku
        '
        Me.txtUkeoiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUkeoiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtUkeoiKingaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.txtUkeoiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtUkeoiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeoiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeoiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtUkeoiKingaku.Location = New System.Drawing.Point(152, 192)
        Me.txtUkeoiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtUkeoiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtUkeoiKingaku.Name = "txtUkeoiKingaku"
        Me.txtUkeoiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculationStart, GrapeCity.Win.Input.KeyActions.CalculationStart, GrapeCity.Win.Input.KeyActions.CalculationStart, GrapeCity.Win.Input.KeyActions.CalculationStart, GrapeCity.Win.Input.KeyActions.EnterAction, GrapeCity.Win.Input.KeyActions.BackwardCaretMovement})
        Me.txtUkeoiKingaku.Size = New System.Drawing.Size(160, 20)
        Me.txtUkeoiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeoiKingaku.TabIndex = 5
        Me.txtUkeoiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtUkeoiKingaku.Value = Nothing
        '
        'txtDateShuryo
        '
        Me.txtDateShuryo.Day = 0
        Me.txtDateShuryo.DefaultValue = New Date(CType(0, Long))
        Me.txtDateShuryo.Era = "令和"
        Me.txtDateShuryo.EraNumber = 5
        Me.txtDateShuryo.EraRangeDate = New Date(CType(0, Long))
        Me.txtDateShuryo.EraSetting = True
        Me.txtDateShuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateShuryo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateShuryo.Location = New System.Drawing.Point(152, 256)
        Me.txtDateShuryo.Month = 0
        Me.txtDateShuryo.Name = "txtDateShuryo"
        Me.txtDateShuryo.Size = New System.Drawing.Size(190, 20)
        Me.txtDateShuryo.TabIndex = 7
        Me.txtDateShuryo.Value = New Date(CType(0, Long))
        Me.txtDateShuryo.Year = 0
        '
        'txtDateKaishi
        '
        Me.txtDateKaishi.Day = 0
        Me.txtDateKaishi.DefaultValue = New Date(CType(0, Long))
        Me.txtDateKaishi.Era = "令和"
        Me.txtDateKaishi.EraNumber = 5
        Me.txtDateKaishi.EraRangeDate = New Date(CType(0, Long))
        Me.txtDateKaishi.EraSetting = True
        Me.txtDateKaishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateKaishi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateKaishi.Location = New System.Drawing.Point(152, 224)
        Me.txtDateKaishi.Month = 0
        Me.txtDateKaishi.Name = "txtDateKaishi"
        Me.txtDateKaishi.Size = New System.Drawing.Size(190, 20)
        Me.txtDateKaishi.TabIndex = 6
        Me.txtDateKaishi.Value = New Date(CType(0, Long))
        Me.txtDateKaishi.Year = 0
        '
        'txtFurigana
        '
        Me.txtFurigana.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.txtFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFurigana.HighlightText = True
        Me.txtFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtFurigana.Location = New System.Drawing.Point(152, 96)
        Me.txtFurigana.MaxLength = 10
        Me.txtFurigana.Name = "txtFurigana"
        Me.txtFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterAction, GrapeCity.Win.Input.KeyActions.BackwardCaretMovement})
        Me.txtFurigana.Size = New System.Drawing.Size(97, 20)
        Me.txtFurigana.TabIndex = 2
        Me.txtFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtProjectName
        '
        Me.txtProjectName.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.txtProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName.HighlightText = True
        Me.txtProjectName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtProjectName.Location = New System.Drawing.Point(152, 64)
        Me.txtProjectName.MaxLength = 20
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterAction, GrapeCity.Win.Input.KeyActions.BackwardCaretMovement})
        Me.txtProjectName.Size = New System.Drawing.Size(178, 20)
        Me.txtProjectName.TabIndex = 1
        Me.txtProjectName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'dgdProjectList
        '
        Me.dgdProjectList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdProjectList.Controls.Add(Me.shtProjectList)
        Me.dgdProjectList.Location = New System.Drawing.Point(24, 79)
        Me.dgdProjectList.Name = "dgdProjectList"
        Me.dgdProjectList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdProjectList.ShowTabs = False
        Me.dgdProjectList.Size = New System.Drawing.Size(429, 466)
        Me.dgdProjectList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdProjectList.TabIndex = 69
        '
        'shtProjectList
        '
        Me.shtProjectList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtProjectList.CustomToolTipInfo = sheetToolTipDataCollection1
        Me.shtProjectList.Data = CType(resources.GetObject("shtProjectList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtProjectList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtProjectList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtProjectList.Location = New System.Drawing.Point(2, 2)
        Me.shtProjectList.Name = "shtProjectList"
        Me.shtProjectList.Size = New System.Drawing.Size(408, 462)
        Me.shtProjectList.TabIndex = 0
        Me.shtProjectList.TabStop = False
        Me.shtProjectList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblHyojijun
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHyojijun.Appearance = Appearance17
        Me.lblHyojijun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHyojijun.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyojijun.Location = New System.Drawing.Point(24, 55)
        Me.lblHyojijun.Name = "lblHyojijun"
        Me.lblHyojijun.Size = New System.Drawing.Size(72, 20)
        Me.lblHyojijun.TabIndex = 70
        Me.lblHyojijun.Text = "表示順 ："
        '
        'lblHyojijunContent
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblHyojijunContent.Appearance = Appearance18
        Me.lblHyojijunContent.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHyojijunContent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyojijunContent.Location = New System.Drawing.Point(93, 55)
        Me.lblHyojijunContent.Name = "lblHyojijunContent"
        Me.lblHyojijunContent.Size = New System.Drawing.Size(304, 20)
        Me.lblHyojijunContent.TabIndex = 71
        '
        'lblTeiseiMode
        '
        Me.lblTeiseiMode.BackColorInternal = System.Drawing.Color.Yellow
        Me.lblTeiseiMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeiseiMode.Location = New System.Drawing.Point(864, 47)
        Me.lblTeiseiMode.Name = "lblTeiseiMode"
        Me.lblTeiseiMode.Size = New System.Drawing.Size(112, 24)
        Me.lblTeiseiMode.TabIndex = 179
        Me.lblTeiseiMode.Text = teiseiModeText
        '
        'lblProjectInfo
        '
        Appearance19.ForeColor = System.Drawing.Color.Blue
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblProjectInfo.Appearance = Appearance19
        Me.lblProjectInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblProjectInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectInfo.Location = New System.Drawing.Point(480, 64)
        Me.lblProjectInfo.Name = "lblProjectInfo"
        Me.lblProjectInfo.Size = New System.Drawing.Size(104, 20)
        Me.lblProjectInfo.TabIndex = 98
        Me.lblProjectInfo.Text = "プロジェクト情報"
        '
        'lblToolTip
        '
        Me.lblToolTip.AutoPopDelay = 30000
        Me.lblToolTip.InitialDelay = 100
        Me.lblToolTip.OwnerDraw = True
        Me.lblToolTip.ReshowDelay = 100
        '
        'frmZaiPjInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblProjectInfo)
        Me.Controls.Add(Me.lblTeiseiMode)
        Me.Controls.Add(Me.lblHyojijunContent)
        Me.Controls.Add(Me.lblHyojijun)
        Me.Controls.Add(Me.dgdProjectList)
        Me.Controls.Add(Me.gpbProjectInfo)
        Me.Name = "frmZaiPjInput"
        Me.Text = "プロジェクト登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectInfo, 0)
        Me.Controls.SetChildIndex(Me.dgdProjectList, 0)
        Me.Controls.SetChildIndex(Me.lblHyojijun, 0)
        Me.Controls.SetChildIndex(Me.lblHyojijunContent, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.lblTeiseiMode, 0)
        Me.Controls.SetChildIndex(Me.lblProjectInfo, 0)
        CType(Me.gpbProjectInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectInfo.ResumeLayout(False)
        CType(Me.chkKanseiHandan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkaFurikae, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNendoIdo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHacchusha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBasho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeoiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdProjectList.ResumeLayout(False)
        CType(Me.shtProjectList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
