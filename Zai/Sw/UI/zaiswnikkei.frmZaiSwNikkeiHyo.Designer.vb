Option Explicit On


Partial Class frmZaiSwNikkeiHyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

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

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。Windows フォーム デザイナーを
    '使用して変更できます。  コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwNikkeiHyo))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdNikkeiHyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optToki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optYokuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFukumu = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukumanai = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.btnReCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.gpbNikkeihyoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.guiKanjoKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide()
        CType(Me.dgdNikkeiHyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKiKbn.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.txtTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbNikkeihyoSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikkeihyoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後進"
        Me.uclBaseFunction.SF9KeyText = "一括削除"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 9
        '
        'lblTsuki
        '
        Me.lblTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(292, 24)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(24, 20)
        Me.lblTsuki.TabIndex = 64
        Me.lblTsuki.Text = "月"
        '
        'lblDay
        '
        Me.lblDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay.Location = New System.Drawing.Point(348, 24)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(24, 20)
        Me.lblDay.TabIndex = 65
        Me.lblDay.Text = "日"
        '
        'dgdNikkeiHyo
        '
        Me.dgdNikkeiHyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdNikkeiHyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNikkeiHyo.ColumnHeaders.Highlight = False
        Me.dgdNikkeiHyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdNikkeiHyo.Data = CType(resources.GetObject("dgdNikkeiHyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdNikkeiHyo.EditType = GrapeCity.Win.ElTabelle.EditType.Overwrite
        Me.dgdNikkeiHyo.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Down
        Me.dgdNikkeiHyo.ExitOnArrows = True
        Me.dgdNikkeiHyo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.ToolTip
        Me.dgdNikkeiHyo.KeepHighlighted = False
        Me.dgdNikkeiHyo.Location = New System.Drawing.Point(44, 136)
        Me.dgdNikkeiHyo.MaxMRows = 20
        Me.dgdNikkeiHyo.Name = "dgdNikkeiHyo"
        Me.dgdNikkeiHyo.RowFooters.MaxMFooters = 20
        Me.dgdNikkeiHyo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNikkeiHyo.RowHeaders.Highlight = False
        Me.dgdNikkeiHyo.RowHeaders.MaxMHeaders = 20
        Me.dgdNikkeiHyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdNikkeiHyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.CellsWithRowHeader
        Me.dgdNikkeiHyo.Size = New System.Drawing.Size(752, 424)
        Me.dgdNikkeiHyo.TabIndex = 8
        Me.dgdNikkeiHyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optToki)
        Me.pnlKiKbn.Controls.Add(Me.optYokuki)
        Me.pnlKiKbn.Controls.Add(Me.uclKiKbn)
        Me.pnlKiKbn.Location = New System.Drawing.Point(12, 16)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(236, 32)
        Me.pnlKiKbn.TabIndex = 0
        '
        'optToki
        '
        Me.optToki.Checked = True
        Me.optToki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optToki.Location = New System.Drawing.Point(104, 4)
        Me.optToki.Name = "optToki"
        Me.optToki.Size = New System.Drawing.Size(60, 24)
        Me.optToki.TabIndex = 0
        Me.optToki.TabStop = True
        Me.optToki.Text = "当期"
        '
        'optYokuki
        '
        Me.optYokuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYokuki.Location = New System.Drawing.Point(168, 4)
        Me.optYokuki.Name = "optYokuki"
        Me.optYokuki.Size = New System.Drawing.Size(60, 24)
        Me.optYokuki.TabIndex = 1
        Me.optYokuki.Text = "翌期"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(12, 8)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(88, 16)
        Me.uclKiKbn.TabIndex = 67
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "当期・翌期"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optFukumu)
        Me.pnlKessanShiwake.Controls.Add(Me.optFukumanai)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(12, 40)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(324, 36)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optFukumu
        '
        Me.optFukumu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFukumu.Location = New System.Drawing.Point(104, 8)
        Me.optFukumu.Name = "optFukumu"
        Me.optFukumu.Size = New System.Drawing.Size(60, 24)
        Me.optFukumu.TabIndex = 6
        Me.optFukumu.Text = "含む"
        '
        'optFukumanai
        '
        Me.optFukumanai.Checked = True
        Me.optFukumanai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFukumanai.Location = New System.Drawing.Point(168, 8)
        Me.optFukumanai.Name = "optFukumanai"
        Me.optFukumanai.Size = New System.Drawing.Size(80, 24)
        Me.optFukumanai.TabIndex = 7
        Me.optFukumanai.TabStop = True
        Me.optFukumanai.Text = "含まない"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(12, 12)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(88, 16)
        Me.uclKessanShiwake.TabIndex = 67
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'txtTsuki
        '
        Me.txtTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTsuki.Location = New System.Drawing.Point(260, 20)
        Me.txtTsuki.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki.Name = "txtTsuki"
        Me.txtTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsuki.Size = New System.Drawing.Size(24, 20)
        Me.txtTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki.TabIndex = 3
        Me.txtTsuki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki.Value = Nothing
        '
        'txtDay
        '
        Me.txtDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDay.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtDay.Location = New System.Drawing.Point(316, 20)
        Me.txtDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDay.Size = New System.Drawing.Size(24, 20)
        Me.txtDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDay.TabIndex = 4
        Me.txtDay.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDay.Value = Nothing
        '
        'btnReCalc
        '
        Me.btnReCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReCalc.ExecuteEnterClick = False
        Me.btnReCalc.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReCalc.Location = New System.Drawing.Point(380, 44)
        Me.btnReCalc.MoveShiftEnter = True
        Me.btnReCalc.Name = "btnReCalc"
        Me.btnReCalc.Size = New System.Drawing.Size(76, 28)
        Me.btnReCalc.TabIndex = 67
        Me.btnReCalc.Text = "再集計"
        Me.btnReCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbNikkeihyoSettei
        '
        Me.gpbNikkeihyoSettei.Controls.Add(Me.btnReCalc)
        Me.gpbNikkeihyoSettei.Controls.Add(Me.pnlKiKbn)
        Me.gpbNikkeihyoSettei.Controls.Add(Me.lblTsuki)
        Me.gpbNikkeihyoSettei.Controls.Add(Me.txtTsuki)
        Me.gpbNikkeihyoSettei.Controls.Add(Me.lblDay)
        Me.gpbNikkeihyoSettei.Controls.Add(Me.txtDay)
        Me.gpbNikkeihyoSettei.Controls.Add(Me.pnlKessanShiwake)
        Me.gpbNikkeihyoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikkeihyoSettei.HeaderAppearance = Appearance1
        Me.gpbNikkeihyoSettei.Location = New System.Drawing.Point(16, 40)
        Me.gpbNikkeihyoSettei.Name = "gpbNikkeihyoSettei"
        Me.gpbNikkeihyoSettei.Size = New System.Drawing.Size(468, 80)
        Me.gpbNikkeihyoSettei.TabIndex = 0
        Me.gpbNikkeihyoSettei.Text = "日計表設定"
        '
        'guiKanjoKamoku
        '
        Me.guiKanjoKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKanjoKamoku.GuideData = Nothing
        Me.guiKanjoKamoku.GuideFormType = Nothing
        Me.guiKanjoKamoku.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Auto
        Me.guiKanjoKamoku.GuidePositionID = Nothing
        Me.guiKanjoKamoku.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKanjoKamoku.ParentForm = Me
        Me.guiKanjoKamoku.TargetMRowSheet = Me.dgdNikkeiHyo
        Me.guiKanjoKamoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKanjoKamoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKanjoKamoku.UserContext = Nothing
        '
        'frmZaiSwNikkeiHyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdNikkeiHyo)
        Me.Controls.Add(Me.gpbNikkeihyoSettei)
        Me.Name = "frmZaiSwNikkeiHyo"
        Me.Text = "日計表作成"
        Me.Controls.SetChildIndex(Me.gpbNikkeihyoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.dgdNikkeiHyo, 0)
        CType(Me.dgdNikkeiHyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKiKbn.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.txtTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbNikkeihyoSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikkeihyoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents dgdNikkeiHyo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Private WithEvents lblTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents txtTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDay As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents btnReCalc As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents gpbNikkeihyoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents guiKanjoKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide
    Friend WithEvents optToki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYokuki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optFukumu As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optFukumanai As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
