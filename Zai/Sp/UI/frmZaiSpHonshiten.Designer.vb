<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpHonshiten
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpHonshiten))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclNaibuTorihikiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.pnlNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNaibuTorihikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNaibuTorihikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKomonsaki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdCmmKomonsakiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.uclShiwakeList = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide()
        Me.uclShiwakeListTotal = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide()
        Me.btnAdd = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.plnButton = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlShiwakeList = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblShiwakeList = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.picShiwakeList = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.pnlShiwakeListTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblShiwakeListTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.picShiwakeListTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.pnlZenkiIzenZandakaKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optZenkiIzenZandakaKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optZenkiIzenZandakaKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclZenkiIzenZandakaKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKiKbn.SuspendLayout()
        Me.pnlMonth.SuspendLayout()
        Me.pnlNaibuTorihikiKbn.SuspendLayout()
        CType(Me.dgdCmmKomonsakiInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plnButton.SuspendLayout()
        Me.pnlShiwakeList.SuspendLayout()
        Me.pnlShiwakeListTotal.SuspendLayout()
        Me.pnlZenkiIzenZandakaKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(16, 41)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclKiKbn.TabIndex = 61
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "当期・翌期"
        '
        'uclMonth
        '
        Me.uclMonth.Location = New System.Drawing.Point(16, 65)
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(128, 20)
        Me.uclMonth.TabIndex = 62
        Me.uclMonth.TabStop = False
        Me.uclMonth.Text = "合併する月"
        '
        'uclNaibuTorihikiKbn
        '
        Me.uclNaibuTorihikiKbn.Location = New System.Drawing.Point(16, 113)
        Me.uclNaibuTorihikiKbn.Name = "uclNaibuTorihikiKbn"
        Me.uclNaibuTorihikiKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclNaibuTorihikiKbn.TabIndex = 63
        Me.uclNaibuTorihikiKbn.TabStop = False
        Me.uclNaibuTorihikiKbn.Text = "内部取引仕訳"
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn1)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn0)
        Me.pnlKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKiKbn.Location = New System.Drawing.Point(152, 41)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(200, 24)
        Me.pnlKiKbn.TabIndex = 0
        '
        'optKiKbn1
        '
        Me.optKiKbn1.Location = New System.Drawing.Point(72, 0)
        Me.optKiKbn1.Name = "optKiKbn1"
        Me.optKiKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKiKbn1.TabIndex = 1
        Me.optKiKbn1.Text = "翌期"
        '
        'optKiKbn0
        '
        Me.optKiKbn0.Checked = True
        Me.optKiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKiKbn0.Name = "optKiKbn0"
        Me.optKiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKiKbn0.TabIndex = 0
        Me.optKiKbn0.TabStop = True
        Me.optKiKbn0.Text = "当期"
        '
        'pnlMonth
        '
        Me.pnlMonth.Controls.Add(Me.lblToMonth)
        Me.pnlMonth.Controls.Add(Me.lblFromToMonth)
        Me.pnlMonth.Controls.Add(Me.lblFromMonth)
        Me.pnlMonth.Controls.Add(Me.uclToMonth)
        Me.pnlMonth.Controls.Add(Me.uclFromMonth)
        Me.pnlMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMonth.Location = New System.Drawing.Point(152, 65)
        Me.pnlMonth.Name = "pnlMonth"
        Me.pnlMonth.Size = New System.Drawing.Size(200, 24)
        Me.pnlMonth.TabIndex = 1
        '
        'lblToMonth
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblToMonth.Appearance = Appearance1
        Me.lblToMonth.Location = New System.Drawing.Point(96, 0)
        Me.lblToMonth.Name = "lblToMonth"
        Me.lblToMonth.Size = New System.Drawing.Size(20, 20)
        Me.lblToMonth.TabIndex = 10
        Me.lblToMonth.Text = "月"
        '
        'lblFromToMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToMonth.Appearance = Appearance2
        Me.lblFromToMonth.Location = New System.Drawing.Point(48, 0)
        Me.lblFromToMonth.Name = "lblFromToMonth"
        Me.lblFromToMonth.Size = New System.Drawing.Size(20, 20)
        Me.lblFromToMonth.TabIndex = 9
        Me.lblFromToMonth.Text = "～"
        '
        'lblFromMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromMonth.Appearance = Appearance3
        Me.lblFromMonth.Location = New System.Drawing.Point(24, 0)
        Me.lblFromMonth.Name = "lblFromMonth"
        Me.lblFromMonth.Size = New System.Drawing.Size(20, 20)
        Me.lblFromMonth.TabIndex = 8
        Me.lblFromMonth.Text = "月"
        '
        'uclToMonth
        '
        Me.uclToMonth.GuideData = Nothing
        Me.uclToMonth.IsDrawGuideFlg = False
        Me.uclToMonth.Location = New System.Drawing.Point(72, 0)
        Me.uclToMonth.Modified = False
        Me.uclToMonth.Name = "uclToMonth"
        Me.uclToMonth.ShiwakeStartCheck = True
        Me.uclToMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToMonth.TabIndex = 7
        Me.uclToMonth.Value = Nothing
        '
        'uclFromMonth
        '
        Me.uclFromMonth.GuideData = Nothing
        Me.uclFromMonth.IsDrawGuideFlg = False
        Me.uclFromMonth.Location = New System.Drawing.Point(0, 0)
        Me.uclFromMonth.Modified = False
        Me.uclFromMonth.Name = "uclFromMonth"
        Me.uclFromMonth.ShiwakeStartCheck = True
        Me.uclFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromMonth.TabIndex = 6
        Me.uclFromMonth.Value = Nothing
        '
        'pnlNaibuTorihikiKbn
        '
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn1)
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn0)
        Me.pnlNaibuTorihikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlNaibuTorihikiKbn.Location = New System.Drawing.Point(152, 113)
        Me.pnlNaibuTorihikiKbn.Name = "pnlNaibuTorihikiKbn"
        Me.pnlNaibuTorihikiKbn.Size = New System.Drawing.Size(200, 24)
        Me.pnlNaibuTorihikiKbn.TabIndex = 3
        '
        'optNaibuTorihikiKbn1
        '
        Me.optNaibuTorihikiKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optNaibuTorihikiKbn1.Name = "optNaibuTorihikiKbn1"
        Me.optNaibuTorihikiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optNaibuTorihikiKbn1.TabIndex = 1
        Me.optNaibuTorihikiKbn1.Text = "合併する"
        '
        'optNaibuTorihikiKbn0
        '
        Me.optNaibuTorihikiKbn0.Checked = True
        Me.optNaibuTorihikiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNaibuTorihikiKbn0.Name = "optNaibuTorihikiKbn0"
        Me.optNaibuTorihikiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNaibuTorihikiKbn0.TabIndex = 0
        Me.optNaibuTorihikiKbn0.TabStop = True
        Me.optNaibuTorihikiKbn0.Text = "合併しない"
        '
        'lblKomonsaki
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKomonsaki.Appearance = Appearance7
        Me.lblKomonsaki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.lblKomonsaki.Location = New System.Drawing.Point(8, 8)
        Me.lblKomonsaki.Name = "lblKomonsaki"
        Me.lblKomonsaki.Size = New System.Drawing.Size(112, 20)
        Me.lblKomonsaki.TabIndex = 67
        Me.lblKomonsaki.Text = "合併する顧問先"
        '
        'dgdCmmKomonsakiInfo
        '
        Me.dgdCmmKomonsakiInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdCmmKomonsakiInfo.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdCmmKomonsakiInfo.ColumnHeaders.Highlight = False
        Me.dgdCmmKomonsakiInfo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdCmmKomonsakiInfo.Data = CType(resources.GetObject("dgdCmmKomonsakiInfo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdCmmKomonsakiInfo.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdCmmKomonsakiInfo.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Vertical
        Me.dgdCmmKomonsakiInfo.ExitOnArrows = True
        Me.dgdCmmKomonsakiInfo.FocusBackColor = System.Drawing.Color.Empty
        Me.dgdCmmKomonsakiInfo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.D_Switch
        Me.dgdCmmKomonsakiInfo.Location = New System.Drawing.Point(8, 32)
        Me.dgdCmmKomonsakiInfo.MaxMRows = 1
        Me.dgdCmmKomonsakiInfo.Name = "dgdCmmKomonsakiInfo"
        Me.dgdCmmKomonsakiInfo.RowFooters.MaxMFooters = 1
        Me.dgdCmmKomonsakiInfo.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdCmmKomonsakiInfo.RowHeaders.Highlight = False
        Me.dgdCmmKomonsakiInfo.RowHeaders.MaxMHeaders = 1
        Me.dgdCmmKomonsakiInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdCmmKomonsakiInfo.SelectableArea = CType(2, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdCmmKomonsakiInfo.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdCmmKomonsakiInfo.Size = New System.Drawing.Size(533, 340)
        Me.dgdCmmKomonsakiInfo.TabIndex = 0
        Me.dgdCmmKomonsakiInfo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdCmmKomonsakiInfo.ViewMode = CType(3, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'uclShiwakeList
        '
        Me.uclShiwakeList.GuideData = Nothing
        Me.uclShiwakeList.Location = New System.Drawing.Point(552, 32)
        Me.uclShiwakeList.Name = "uclShiwakeList"
        Me.uclShiwakeList.ShiwakeStartCheck = True
        Me.uclShiwakeList.ShowYokki = True
        Me.uclShiwakeList.Size = New System.Drawing.Size(165, 338)
        Me.uclShiwakeList.TabIndex = 2
        Me.uclShiwakeList.TabStop = False
        '
        'uclShiwakeListTotal
        '
        Me.uclShiwakeListTotal.GuideData = Nothing
        Me.uclShiwakeListTotal.Location = New System.Drawing.Point(8, 32)
        Me.uclShiwakeListTotal.Name = "uclShiwakeListTotal"
        Me.uclShiwakeListTotal.ShiwakeStartCheck = True
        Me.uclShiwakeListTotal.ShowYokki = True
        Me.uclShiwakeListTotal.Size = New System.Drawing.Size(165, 338)
        Me.uclShiwakeListTotal.TabIndex = 0
        Me.uclShiwakeListTotal.TabStop = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAdd.ExecuteEnterClick = False
        Me.btnAdd.Location = New System.Drawing.Point(0, 0)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "顧問先追加"
        Me.btnAdd.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDelete
        '
        Me.btnDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDelete.Location = New System.Drawing.Point(112, 0)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 32)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "顧問先削除"
        Me.btnDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'plnButton
        '
        Me.plnButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.plnButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.plnButton.Controls.Add(Me.btnAdd)
        Me.plnButton.Controls.Add(Me.btnDelete)
        Me.plnButton.Location = New System.Drawing.Point(312, 378)
        Me.plnButton.Name = "plnButton"
        Me.plnButton.Size = New System.Drawing.Size(208, 32)
        Me.plnButton.TabIndex = 1
        '
        'pnlShiwakeList
        '
        Me.pnlShiwakeList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlShiwakeList.Controls.Add(Me.lblShiwakeList)
        Me.pnlShiwakeList.Controls.Add(Me.uclShiwakeList)
        Me.pnlShiwakeList.Controls.Add(Me.plnButton)
        Me.pnlShiwakeList.Controls.Add(Me.dgdCmmKomonsakiInfo)
        Me.pnlShiwakeList.Controls.Add(Me.lblKomonsaki)
        Me.pnlShiwakeList.Controls.Add(Me.picShiwakeList)
        Me.pnlShiwakeList.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlShiwakeList.Location = New System.Drawing.Point(16, 144)
        Me.pnlShiwakeList.Name = "pnlShiwakeList"
        Me.pnlShiwakeList.Size = New System.Drawing.Size(768, 416)
        Me.pnlShiwakeList.TabIndex = 4
        '
        'lblShiwakeList
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShiwakeList.Appearance = Appearance8
        Me.lblShiwakeList.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.lblShiwakeList.Location = New System.Drawing.Point(552, 8)
        Me.lblShiwakeList.Name = "lblShiwakeList"
        Me.lblShiwakeList.Size = New System.Drawing.Size(144, 20)
        Me.lblShiwakeList.TabIndex = 74
        Me.lblShiwakeList.Text = "各顧問先の仕訳伝票"
        Me.lblShiwakeList.WrapText = False
        '
        'picShiwakeList
        '
        Me.picShiwakeList.BorderShadowColor = System.Drawing.Color.Empty
        Me.picShiwakeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picShiwakeList.Image = CType(resources.GetObject("picShiwakeList.Image"), Object)
        Me.picShiwakeList.Location = New System.Drawing.Point(0, 0)
        Me.picShiwakeList.MaintainAspectRatio = False
        Me.picShiwakeList.Name = "picShiwakeList"
        Me.picShiwakeList.Size = New System.Drawing.Size(768, 416)
        Me.picShiwakeList.TabIndex = 4
        '
        'pnlShiwakeListTotal
        '
        Me.pnlShiwakeListTotal.Controls.Add(Me.lblShiwakeListTotal)
        Me.pnlShiwakeListTotal.Controls.Add(Me.uclShiwakeListTotal)
        Me.pnlShiwakeListTotal.Controls.Add(Me.picShiwakeListTotal)
        Me.pnlShiwakeListTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlShiwakeListTotal.Location = New System.Drawing.Point(792, 144)
        Me.pnlShiwakeListTotal.Name = "pnlShiwakeListTotal"
        Me.pnlShiwakeListTotal.Size = New System.Drawing.Size(180, 416)
        Me.pnlShiwakeListTotal.TabIndex = 4
        '
        'lblShiwakeListTotal
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShiwakeListTotal.Appearance = Appearance9
        Me.lblShiwakeListTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.lblShiwakeListTotal.Location = New System.Drawing.Point(8, 8)
        Me.lblShiwakeListTotal.Name = "lblShiwakeListTotal"
        Me.lblShiwakeListTotal.Size = New System.Drawing.Size(104, 20)
        Me.lblShiwakeListTotal.TabIndex = 75
        Me.lblShiwakeListTotal.Text = "仕訳伝票合計"
        '
        'picShiwakeListTotal
        '
        Me.picShiwakeListTotal.BorderShadowColor = System.Drawing.Color.Empty
        Me.picShiwakeListTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picShiwakeListTotal.Image = CType(resources.GetObject("picShiwakeListTotal.Image"), Object)
        Me.picShiwakeListTotal.Location = New System.Drawing.Point(0, 0)
        Me.picShiwakeListTotal.MaintainAspectRatio = False
        Me.picShiwakeListTotal.Name = "picShiwakeListTotal"
        Me.picShiwakeListTotal.Size = New System.Drawing.Size(180, 416)
        Me.picShiwakeListTotal.TabIndex = 0
        '
        'pnlZenkiIzenZandakaKbn
        '
        Me.pnlZenkiIzenZandakaKbn.Controls.Add(Me.optZenkiIzenZandakaKbn1)
        Me.pnlZenkiIzenZandakaKbn.Controls.Add(Me.optZenkiIzenZandakaKbn0)
        Me.pnlZenkiIzenZandakaKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlZenkiIzenZandakaKbn.Location = New System.Drawing.Point(152, 89)
        Me.pnlZenkiIzenZandakaKbn.Name = "pnlZenkiIzenZandakaKbn"
        Me.pnlZenkiIzenZandakaKbn.Size = New System.Drawing.Size(200, 24)
        Me.pnlZenkiIzenZandakaKbn.TabIndex = 2
        '
        'optZenkiIzenZandakaKbn1
        '
        Me.optZenkiIzenZandakaKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optZenkiIzenZandakaKbn1.Name = "optZenkiIzenZandakaKbn1"
        Me.optZenkiIzenZandakaKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optZenkiIzenZandakaKbn1.TabIndex = 1
        Me.optZenkiIzenZandakaKbn1.Text = "合併する"
        '
        'optZenkiIzenZandakaKbn0
        '
        Me.optZenkiIzenZandakaKbn0.Checked = True
        Me.optZenkiIzenZandakaKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optZenkiIzenZandakaKbn0.Name = "optZenkiIzenZandakaKbn0"
        Me.optZenkiIzenZandakaKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optZenkiIzenZandakaKbn0.TabIndex = 0
        Me.optZenkiIzenZandakaKbn0.TabStop = True
        Me.optZenkiIzenZandakaKbn0.Text = "合併しない"
        '
        'uclZenkiIzenZandakaKbn
        '
        Me.uclZenkiIzenZandakaKbn.Location = New System.Drawing.Point(16, 89)
        Me.uclZenkiIzenZandakaKbn.Name = "uclZenkiIzenZandakaKbn"
        Me.uclZenkiIzenZandakaKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclZenkiIzenZandakaKbn.TabIndex = 65
        Me.uclZenkiIzenZandakaKbn.TabStop = False
        Me.uclZenkiIzenZandakaKbn.Text = "前期以前残高"
        '
        'frmZaiSpHonshiten
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlZenkiIzenZandakaKbn)
        Me.Controls.Add(Me.uclZenkiIzenZandakaKbn)
        Me.Controls.Add(Me.pnlShiwakeListTotal)
        Me.Controls.Add(Me.pnlShiwakeList)
        Me.Controls.Add(Me.pnlNaibuTorihikiKbn)
        Me.Controls.Add(Me.pnlMonth)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.uclNaibuTorihikiKbn)
        Me.Controls.Add(Me.uclMonth)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Name = "frmZaiSpHonshiten"
        Me.Text = "本支店合併"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclMonth, 0)
        Me.Controls.SetChildIndex(Me.uclNaibuTorihikiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlKiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlNaibuTorihikiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlShiwakeList, 0)
        Me.Controls.SetChildIndex(Me.pnlShiwakeListTotal, 0)
        Me.Controls.SetChildIndex(Me.uclZenkiIzenZandakaKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlZenkiIzenZandakaKbn, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.pnlKiKbn.ResumeLayout(False)
        Me.pnlMonth.ResumeLayout(False)
        Me.pnlNaibuTorihikiKbn.ResumeLayout(False)
        CType(Me.dgdCmmKomonsakiInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plnButton.ResumeLayout(False)
        Me.pnlShiwakeList.ResumeLayout(False)
        Me.pnlShiwakeListTotal.ResumeLayout(False)
        Me.pnlZenkiIzenZandakaKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclNaibuTorihikiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlNaibuTorihikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optNaibuTorihikiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNaibuTorihikiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents btnAdd As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnDelete As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents plnButton As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKomonsaki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents dgdCmmKomonsakiInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents uclShiwakeList As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide
    Friend WithEvents uclShiwakeListTotal As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide
    Friend WithEvents lblShiwakeList As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiwakeListTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlShiwakeListTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents picShiwakeListTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents pnlShiwakeList As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents picShiwakeList As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents pnlZenkiIzenZandakaKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optZenkiIzenZandakaKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optZenkiIzenZandakaKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclZenkiIzenZandakaKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
End Class
