Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiCfKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwTreeFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetData_20120807_1 As System.ComponentModel.ComponentResourceManager
        Dim CustomToolTipInfo_20101216_1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        SheetData_20120807_1 = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiCfKamokuInput))
        Me.lblCashFlowKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMidashiMeisaiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShukeisakiCfKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtCashFlowKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtCashFlowKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.cboMidashiMeisaiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.cboShukeisakiCfKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.dgdKamokuList = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.imgIconList = New System.Windows.Forms.ImageList(Me.components)
        Me.guiKamokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide
        Me.guiHojoGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
        Me.guiGokeiGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGokeiKamokuGuide
        Me.guiChoseiInputGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiNyuryokuGuide
        Me.guiChoseiKamokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiKamokuGuide
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseTree.SuspendLayout()
        Me.pnlBaseApp.SuspendLayout()
        CType(Me.txtCashFlowKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashFlowKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMidashiMeisaiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShukeisakiCfKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKamokuList.SuspendLayout()
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'treBase
        '
        Me.treBase.AllowKeyboardSearch = False
        Me.treBase.FullRowSelect = True
        Me.treBase.Size = New System.Drawing.Size(218, 490)
        '
        'treBaseSplitter
        '
        Me.treBaseSplitter.Location = New System.Drawing.Point(224, 36)
        '
        'pnlBaseTree
        '
        Me.pnlBaseTree.Size = New System.Drawing.Size(224, 600)
        '
        'pnlBaseApp
        '
        Me.pnlBaseApp.Controls.Add(Me.dgdKamokuList)
        Me.pnlBaseApp.Controls.Add(Me.cboMidashiMeisaiKbn)
        Me.pnlBaseApp.Controls.Add(Me.lblCashFlowKamoku)
        Me.pnlBaseApp.Controls.Add(Me.lblMidashiMeisaiKbn)
        Me.pnlBaseApp.Controls.Add(Me.lblShukeisakiCfKamoku)
        Me.pnlBaseApp.Controls.Add(Me.txtCashFlowKamokuCode)
        Me.pnlBaseApp.Controls.Add(Me.txtCashFlowKamokuName)
        Me.pnlBaseApp.Controls.Add(Me.cboShukeisakiCfKamoku)
        Me.pnlBaseApp.Location = New System.Drawing.Point(226, 36)
        Me.pnlBaseApp.Size = New System.Drawing.Size(790, 525)
        Me.pnlBaseApp.TabIndex = 0
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "前へ"
        Me.uclBaseFunction.F3KeyText = "次へ"
        Me.uclBaseFunction.F5Enabled = False
        Me.uclBaseFunction.F6KeyText = FwkConst.RowAdd
        Me.uclBaseFunction.F7KeyText = FwkConst.ItemInsert
        Me.uclBaseFunction.F8KeyText = "項目追加"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF2Enabled = False
        Me.uclBaseFunction.SF3Enabled = False
        Me.uclBaseFunction.SF5Enabled = False
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF8Enabled = False
        Me.uclBaseFunction.SF9Enabled = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 0
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(226, 561)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(790, 75)
        '
        'lblCashFlowKamoku
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblCashFlowKamoku.Appearance = Appearance1
        Me.lblCashFlowKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCashFlowKamoku.Location = New System.Drawing.Point(24, 32)
        Me.lblCashFlowKamoku.Name = "lblCashFlowKamoku"
        Me.lblCashFlowKamoku.Size = New System.Drawing.Size(136, RowHeight)
        Me.lblCashFlowKamoku.TabIndex = 15
        Me.lblCashFlowKamoku.Text = "キャッシュ・フロー科目"
        '
        'lblMidashiMeisaiKbn
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMidashiMeisaiKbn.Appearance = Appearance2
        Me.lblMidashiMeisaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMidashiMeisaiKbn.Location = New System.Drawing.Point(24, 60)
        Me.lblMidashiMeisaiKbn.Name = "lblMidashiMeisaiKbn"
        Me.lblMidashiMeisaiKbn.Size = New System.Drawing.Size(128, RowHeight)
        Me.lblMidashiMeisaiKbn.TabIndex = 16
        Me.lblMidashiMeisaiKbn.Text = "見出し／明細区分"
        '
        'lblShukeisakiCfKamoku
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShukeisakiCfKamoku.Appearance = Appearance3
        Me.lblShukeisakiCfKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShukeisakiCfKamoku.Location = New System.Drawing.Point(24, 88)
        Me.lblShukeisakiCfKamoku.Name = "lblShukeisakiCfKamoku"
        Me.lblShukeisakiCfKamoku.Size = New System.Drawing.Size(104, RowHeight)
        Me.lblShukeisakiCfKamoku.TabIndex = 17
        Me.lblShukeisakiCfKamoku.Text = "集計先ＣＦ科目"
        '
        'txtCashFlowKamokuCode
        '
        Me.txtCashFlowKamokuCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtCashFlowKamokuCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCashFlowKamokuCode.Format = "9"
        Me.txtCashFlowKamokuCode.HighlightText = True
        Me.txtCashFlowKamokuCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtCashFlowKamokuCode.Location = New System.Drawing.Point(184, 32)
        Me.txtCashFlowKamokuCode.MaxLength = 4
        Me.txtCashFlowKamokuCode.Name = "txtCashFlowKamokuCode"
        Me.txtCashFlowKamokuCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtCashFlowKamokuCode.Size = New System.Drawing.Size(48, RowHeight)
        Me.txtCashFlowKamokuCode.TabIndex = 0
        '
        'txtCashFlowKamokuName
        '
        Me.txtCashFlowKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtCashFlowKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCashFlowKamokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCashFlowKamokuName.Location = New System.Drawing.Point(240, 32)
        Me.txtCashFlowKamokuName.MaxLength = 40
        Me.txtCashFlowKamokuName.Name = "txtCashFlowKamokuName"
        Me.txtCashFlowKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtCashFlowKamokuName.Size = New System.Drawing.Size(376, RowHeight)
        Me.txtCashFlowKamokuName.TabIndex = 1
        '
        'cboMidashiMeisaiKbn
        '
        Me.cboMidashiMeisaiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.ThreeDimensions
        Me.cboMidashiMeisaiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMidashiMeisaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboMidashiMeisaiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "見出し（タイトル）", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "集計", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "見出し（引用）", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "明細", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "見出し（集計）", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboMidashiMeisaiKbn.Location = New System.Drawing.Point(184, 60)
        Me.cboMidashiMeisaiKbn.Name = "cboMidashiMeisaiKbn"
        Me.cboMidashiMeisaiKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "見出し（タイトル）", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboMidashiMeisaiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboMidashiMeisaiKbn.Size = New System.Drawing.Size(128, RowHeight)
        Me.cboMidashiMeisaiKbn.TabIndex = 2
        Me.cboMidashiMeisaiKbn.Value = "見出し（タイトル）"
        '
        'cboShukeisakiCfKamoku
        '
        Me.cboShukeisakiCfKamoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.ThreeDimensions
        Me.cboShukeisakiCfKamoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShukeisakiCfKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShukeisakiCfKamoku.Location = New System.Drawing.Point(184, 88)
        Me.cboShukeisakiCfKamoku.Name = "cboShukeisakiCfKamoku"
        Me.cboShukeisakiCfKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShukeisakiCfKamoku.Size = New System.Drawing.Size(432, RowHeight)
        Me.cboShukeisakiCfKamoku.TabIndex = 3
        Me.cboShukeisakiCfKamoku.Value = ""
        '
        'dgdKamokuList
        '
        Me.dgdKamokuList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuList.AutoCalculate = False
        Me.dgdKamokuList.Controls.Add(Me.shtKamokuList)
        Me.dgdKamokuList.KeepHighlighted = False
        Me.dgdKamokuList.Location = New System.Drawing.Point(16, 120)
        Me.dgdKamokuList.Name = "dgdKamokuList"
        Me.dgdKamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamokuList.ShowTabs = False
        Me.dgdKamokuList.Size = New System.Drawing.Size(756, 384)
        Me.dgdKamokuList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKamokuList.TabIndex = 6
        '
        'shtKamokuList
        '
        Me.shtKamokuList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKamokuList.CustomToolTipInfo = CustomToolTipInfo_20101216_1
        Me.shtKamokuList.Data = CType(SheetData_20120807_1.GetObject("shtKamokuList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamokuList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Toroku_Teisei
        Me.shtKamokuList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamokuList.Location = New System.Drawing.Point(2, 2)
        Me.shtKamokuList.Name = "shtKamokuList"
        Me.shtKamokuList.Size = New System.Drawing.Size(735, 380)
        Me.shtKamokuList.TabIndex = 6
        Me.shtKamokuList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'imgIconList
        '
        Me.imgIconList.ImageStream = CType(SheetData_20120807_1.GetObject("imgIconList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIconList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgIconList.Images.SetKeyName(0, "")
        Me.imgIconList.Images.SetKeyName(1, "")
        Me.imgIconList.Images.SetKeyName(2, "")
        Me.imgIconList.Images.SetKeyName(3, "")
        '
        'guiKamokuGuide
        '
        Me.guiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuGuide.GuideData = Nothing
        Me.guiKamokuGuide.GuideFormType = Nothing
        Me.guiKamokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NULL_TYPE
        Me.guiKamokuGuide.GuidePositionID = Nothing
        Me.guiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamokuGuide.IsCashFlowFlg = True
        Me.guiKamokuGuide.ParentForm = Me
        Me.guiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuGuide.UserContext = Nothing
        '
        'guiHojoGuide
        '
        Me.guiHojoGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojoGuide.GuideData = Nothing
        Me.guiHojoGuide.GuideFormType = Nothing
        Me.guiHojoGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NULL_TYPE
        Me.guiHojoGuide.GuidePositionID = Nothing
        Me.guiHojoGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojoGuide.IsCashFlowFlg = True
        Me.guiHojoGuide.ParentForm = Me
        Me.guiHojoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojoGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiHojoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiHojoGuide.UserContext = Nothing
        '
        'guiGokeiGuide
        '
        Me.guiGokeiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiGokeiGuide.GuideData = Nothing
        Me.guiGokeiGuide.GuideFormType = Nothing
        Me.guiGokeiGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NULL_TYPE
        Me.guiGokeiGuide.GuidePositionID = Nothing
        Me.guiGokeiGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiGokeiGuide.ParentForm = Me
        Me.guiGokeiGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiGokeiGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiGokeiGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiGokeiGuide.UserContext = Nothing
        '
        'guiChoseiInputGuide
        '
        Me.guiChoseiInputGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiChoseiInputGuide.GuideData = Nothing
        Me.guiChoseiInputGuide.GuideFormType = Nothing
        Me.guiChoseiInputGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NULL_TYPE
        Me.guiChoseiInputGuide.GuidePositionID = Nothing
        Me.guiChoseiInputGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiChoseiInputGuide.ParentForm = Me
        Me.guiChoseiInputGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiChoseiInputGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiChoseiInputGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiChoseiInputGuide.UserContext = Nothing
        '
        'guiChoseiKamokuGuide
        '
        Me.guiChoseiKamokuGuide.ChoseiInputKbn = Nothing
        Me.guiChoseiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiChoseiKamokuGuide.GuideData = Nothing
        Me.guiChoseiKamokuGuide.GuideFormType = Nothing
        Me.guiChoseiKamokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NULL_TYPE
        Me.guiChoseiKamokuGuide.GuidePositionID = Nothing
        Me.guiChoseiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiChoseiKamokuGuide.ParentForm = Me
        Me.guiChoseiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiChoseiKamokuGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiChoseiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiChoseiKamokuGuide.UserContext = Nothing
        '
        'frmZaiCfKamokuInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiCfKamokuInput"
        Me.Text = "キャッシュ・フロー科目情報登録・訂正"
        Me.UseExclusion = True
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        Me.pnlBaseApp.ResumeLayout(False)
        CType(Me.txtCashFlowKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashFlowKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMidashiMeisaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShukeisakiCfKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKamokuList.ResumeLayout(False)
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
