Partial Class frmZaiSpKaikeiDataShosaiInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DgdKaikeiDataShosai_ToolTipInfo As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpKaikeiDataShosaiInput))
        Me.uclHyodai = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblHyodaiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclDataKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblDataKbnName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKessanShiwakeName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblMeisaiGokeiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMeisaiGokeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclDataKbnSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.btnDataKbnSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.uclFileNameShitei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFileNameShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.dgdKaikeiDataShosai = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.btnTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnBottom = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.txtHyodaiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.guiZengetsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase()
        Me.guiTsukisu = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase()
        Me.guiNendoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase()
        Me.guiDataType = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase()
        CType(Me.txtFileNameShitei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdKaikeiDataShosai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyodaiName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "上移動"
        Me.uclBaseFunction.F3KeyText = "下移動"
        Me.uclBaseFunction.F6KeyText = Me.F6KeyText
        Me.uclBaseFunction.F7KeyText = Me.F7KeyText
        Me.uclBaseFunction.F8KeyText = Me.F8KeyText
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF2KeyText = Me.SF2KeyText
        Me.uclBaseFunction.SF3KeyText = Me.SF3KeyText
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF8KeyText = Me.SF8KeyText
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 6
        '
        'uclHyodai
        '
        Me.uclHyodai.Location = New System.Drawing.Point(16, 48)
        Me.uclHyodai.Name = "uclHyodai"
        Me.uclHyodai.Size = New System.Drawing.Size(48, 20)
        Me.uclHyodai.TabIndex = 61
        Me.uclHyodai.TabStop = False
        Me.uclHyodai.Text = "表題"
        '
        'lblHyodaiNo
        '
        Me.lblHyodaiNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyodaiNo.Location = New System.Drawing.Point(64, 48)
        Me.lblHyodaiNo.Name = "lblHyodaiNo"
        Me.lblHyodaiNo.Size = New System.Drawing.Size(48, 16)
        Me.lblHyodaiNo.TabIndex = 62
        Me.lblHyodaiNo.Text = "No.1"
        '
        'uclDataKbn
        '
        Me.uclDataKbn.Location = New System.Drawing.Point(376, 48)
        Me.uclDataKbn.Name = "uclDataKbn"
        Me.uclDataKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclDataKbn.TabIndex = 63
        Me.uclDataKbn.TabStop = False
        Me.uclDataKbn.Text = "データ区分"
        '
        'lblDataKbnName
        '
        Me.lblDataKbnName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDataKbnName.Location = New System.Drawing.Point(472, 48)
        Me.lblDataKbnName.Name = "lblDataKbnName"
        Me.lblDataKbnName.Size = New System.Drawing.Size(72, 16)
        Me.lblDataKbnName.TabIndex = 64
        Me.lblDataKbnName.Text = "あいうえ"
        '
        'lblKessanShiwakeName
        '
        Me.lblKessanShiwakeName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanShiwakeName.Location = New System.Drawing.Point(656, 48)
        Me.lblKessanShiwakeName.Name = "lblKessanShiwakeName"
        Me.lblKessanShiwakeName.Size = New System.Drawing.Size(64, 16)
        Me.lblKessanShiwakeName.TabIndex = 66
        Me.lblKessanShiwakeName.Text = "あいうえ"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(560, 48)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(88, 20)
        Me.uclKessanShiwake.TabIndex = 65
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'lblMeisaiGokeiName
        '
        Me.lblMeisaiGokeiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiGokeiName.Location = New System.Drawing.Point(872, 48)
        Me.lblMeisaiGokeiName.Name = "lblMeisaiGokeiName"
        Me.lblMeisaiGokeiName.Size = New System.Drawing.Size(88, 16)
        Me.lblMeisaiGokeiName.TabIndex = 68
        Me.lblMeisaiGokeiName.Text = "あいうえお"
        '
        'uclMeisaiGokeiKbn
        '
        Me.uclMeisaiGokeiKbn.Location = New System.Drawing.Point(744, 48)
        Me.uclMeisaiGokeiKbn.Name = "uclMeisaiGokeiKbn"
        Me.uclMeisaiGokeiKbn.Size = New System.Drawing.Size(120, 20)
        Me.uclMeisaiGokeiKbn.TabIndex = 67
        Me.uclMeisaiGokeiKbn.TabStop = False
        Me.uclMeisaiGokeiKbn.Text = "明細／合計区分"
        '
        'uclDataKbnSettei
        '
        Me.uclDataKbnSettei.Location = New System.Drawing.Point(48, 104)
        Me.uclDataKbnSettei.Name = "uclDataKbnSettei"
        Me.uclDataKbnSettei.Size = New System.Drawing.Size(112, 20)
        Me.uclDataKbnSettei.TabIndex = 69
        Me.uclDataKbnSettei.TabStop = False
        Me.uclDataKbnSettei.Text = "データ区分設定"
        '
        'btnDataKbnSettei
        '
        Me.btnDataKbnSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDataKbnSettei.ExecuteEnterClick = False
        Me.btnDataKbnSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDataKbnSettei.Location = New System.Drawing.Point(168, 96)
        Me.btnDataKbnSettei.MoveShiftEnter = True
        Me.btnDataKbnSettei.Name = "btnDataKbnSettei"
        Me.btnDataKbnSettei.Size = New System.Drawing.Size(88, 32)
        Me.btnDataKbnSettei.TabIndex = 1
        Me.btnDataKbnSettei.Text = "設定"
        Me.btnDataKbnSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclFileNameShitei
        '
        Me.uclFileNameShitei.Location = New System.Drawing.Point(304, 104)
        Me.uclFileNameShitei.Name = "uclFileNameShitei"
        Me.uclFileNameShitei.Size = New System.Drawing.Size(112, 20)
        Me.uclFileNameShitei.TabIndex = 71
        Me.uclFileNameShitei.TabStop = False
        Me.uclFileNameShitei.Text = "ファイル名指定"
        '
        'txtFileNameShitei
        '
        Me.txtFileNameShitei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFileNameShitei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFileNameShitei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFileNameShitei.Location = New System.Drawing.Point(424, 102)
        Me.txtFileNameShitei.MaxLength = 30
        Me.txtFileNameShitei.Name = "txtFileNameShitei"
        Me.txtFileNameShitei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFileNameShitei.Size = New System.Drawing.Size(248, 20)
        Me.txtFileNameShitei.TabIndex = 2
        Me.txtFileNameShitei.Text = "八八八八八八八八八八八八八八八"
        Me.txtFileNameShitei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'dgdKaikeiDataShosai
        '
        Me.dgdKaikeiDataShosai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKaikeiDataShosai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKaikeiDataShosai.ColumnHeaders.Highlight = False
        Me.dgdKaikeiDataShosai.CustomToolTipInfo = DgdKaikeiDataShosai_ToolTipInfo
        Me.dgdKaikeiDataShosai.Data = CType(resources.GetObject("dgdKaikeiDataShosai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKaikeiDataShosai.EditType = CType(1, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdKaikeiDataShosai.ExitOnArrows = True
        Me.dgdKaikeiDataShosai.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.toDetailInput
        Me.dgdKaikeiDataShosai.KeepHighlighted = False
        Me.dgdKaikeiDataShosai.Location = New System.Drawing.Point(48, 144)
        Me.dgdKaikeiDataShosai.MaxMRows = GridFixRowCount
        Me.dgdKaikeiDataShosai.Name = "dgdKaikeiDataShosai"
        Me.dgdKaikeiDataShosai.RowFooters.MaxMFooters = GridFixRowCount
        Me.dgdKaikeiDataShosai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKaikeiDataShosai.RowHeaders.Highlight = False
        Me.dgdKaikeiDataShosai.RowHeaders.MaxMHeaders = GridFixRowCount
        Me.dgdKaikeiDataShosai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKaikeiDataShosai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdKaikeiDataShosai.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Single
        Me.dgdKaikeiDataShosai.Size = New System.Drawing.Size(834, 384)
        Me.dgdKaikeiDataShosai.TabIndex = 3
        Me.dgdKaikeiDataShosai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnTop
        '
        Me.btnTop.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTop.ExecuteEnterClick = False
        Me.btnTop.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTop.Location = New System.Drawing.Point(912, 288)
        Me.btnTop.Name = "btnTop"
        Me.btnTop.Size = New System.Drawing.Size(88, 32)
        Me.btnTop.TabIndex = 4
        Me.btnTop.TabStop = False
        Me.btnTop.Text = "↑"
        Me.btnTop.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnBottom
        '
        Me.btnBottom.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBottom.ExecuteEnterClick = False
        Me.btnBottom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBottom.Location = New System.Drawing.Point(912, 328)
        Me.btnBottom.Name = "btnBottom"
        Me.btnBottom.Size = New System.Drawing.Size(88, 32)
        Me.btnBottom.TabIndex = 5
        Me.btnBottom.TabStop = False
        Me.btnBottom.Text = "↓"
        Me.btnBottom.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtHyodaiName
        '
        Me.txtHyodaiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyodaiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyodaiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyodaiName.Location = New System.Drawing.Point(112, 46)
        Me.txtHyodaiName.MaxLength = 30
        Me.txtHyodaiName.Name = "txtHyodaiName"
        Me.txtHyodaiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyodaiName.Size = New System.Drawing.Size(248, 20)
        Me.txtHyodaiName.TabIndex = 0
        Me.txtHyodaiName.Text = "八八八八八八八八八八八八八八八"
        Me.txtHyodaiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'guiZengetsuKbn
        '
        Me.guiZengetsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiZengetsuKbn.GuideFormType = Nothing
        Me.guiZengetsuKbn.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Left
        Me.guiZengetsuKbn.GuidePositionID = Nothing
        Me.guiZengetsuKbn.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiZengetsuKbn.ParentForm = Me
        Me.guiZengetsuKbn.TargetMRowSheet = Me.dgdKaikeiDataShosai
        Me.guiZengetsuKbn.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiZengetsuKbn.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiZengetsuKbn.UserContext = Nothing
        '
        'guiTsukisu
        '
        Me.guiTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiTsukisu.GuideFormType = Nothing
        Me.guiTsukisu.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Left
        Me.guiTsukisu.GuidePositionID = Nothing
        Me.guiTsukisu.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiTsukisu.ParentForm = Me
        Me.guiTsukisu.TargetMRowSheet = Me.dgdKaikeiDataShosai
        Me.guiTsukisu.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTsukisu.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiTsukisu.UserContext = Nothing
        '
        'guiNendoKbn
        '
        Me.guiNendoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiNendoKbn.GuideFormType = Nothing
        Me.guiNendoKbn.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Left
        Me.guiNendoKbn.GuidePositionID = Nothing
        Me.guiNendoKbn.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiNendoKbn.ParentForm = Me
        Me.guiNendoKbn.TargetMRowSheet = Me.dgdKaikeiDataShosai
        Me.guiNendoKbn.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiNendoKbn.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiNendoKbn.UserContext = Nothing
        '
        'guiDataType
        '
        Me.guiDataType.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiDataType.GuideFormType = Nothing
        Me.guiDataType.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Left
        Me.guiDataType.GuidePositionID = Nothing
        Me.guiDataType.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiDataType.ParentForm = Me
        Me.guiDataType.TargetMRowSheet = Me.dgdKaikeiDataShosai
        Me.guiDataType.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiDataType.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiDataType.UserContext = Nothing
        '
        'frmZaiSpKaikeiDataShosaiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.txtHyodaiName)
        Me.Controls.Add(Me.btnBottom)
        Me.Controls.Add(Me.btnTop)
        Me.Controls.Add(Me.dgdKaikeiDataShosai)
        Me.Controls.Add(Me.txtFileNameShitei)
        Me.Controls.Add(Me.uclFileNameShitei)
        Me.Controls.Add(Me.btnDataKbnSettei)
        Me.Controls.Add(Me.uclDataKbnSettei)
        Me.Controls.Add(Me.lblMeisaiGokeiName)
        Me.Controls.Add(Me.uclMeisaiGokeiKbn)
        Me.Controls.Add(Me.lblKessanShiwakeName)
        Me.Controls.Add(Me.uclKessanShiwake)
        Me.Controls.Add(Me.lblDataKbnName)
        Me.Controls.Add(Me.uclDataKbn)
        Me.Controls.Add(Me.lblHyodaiNo)
        Me.Controls.Add(Me.uclHyodai)
        Me.Name = "frmZaiSpKaikeiDataShosaiInput"
        Me.Text = "会計データ抽出指示登録・訂正(詳細設定)"
        Me.Controls.SetChildIndex(Me.uclHyodai, 0)
        Me.Controls.SetChildIndex(Me.lblHyodaiNo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclDataKbn, 0)
        Me.Controls.SetChildIndex(Me.lblDataKbnName, 0)
        Me.Controls.SetChildIndex(Me.uclKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.lblKessanShiwakeName, 0)
        Me.Controls.SetChildIndex(Me.uclMeisaiGokeiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblMeisaiGokeiName, 0)
        Me.Controls.SetChildIndex(Me.uclDataKbnSettei, 0)
        Me.Controls.SetChildIndex(Me.btnDataKbnSettei, 0)
        Me.Controls.SetChildIndex(Me.uclFileNameShitei, 0)
        Me.Controls.SetChildIndex(Me.txtFileNameShitei, 0)
        Me.Controls.SetChildIndex(Me.dgdKaikeiDataShosai, 0)
        Me.Controls.SetChildIndex(Me.btnTop, 0)
        Me.Controls.SetChildIndex(Me.btnBottom, 0)
        Me.Controls.SetChildIndex(Me.txtHyodaiName, 0)
        CType(Me.txtFileNameShitei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdKaikeiDataShosai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyodaiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
