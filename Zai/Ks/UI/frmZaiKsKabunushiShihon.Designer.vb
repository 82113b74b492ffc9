<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKsKabunushiShihon
    Inherits Framework.UI.TreePageBase2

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

    '注: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Private WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Private WithEvents txtTitle As Framework.UI.JalnorexTextEditor
    Private WithEvents uclTitle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents dgdToukiHendouSagaku As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtToukiHendouSagaku As Framework.UI.JalnorexSheetEx
    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents dgdKessanshoKabunushi As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents lblGuide As Framework.UI.JalnorexLabel
    Private WithEvents uclCursorIdoSettei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Private WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Private WithEvents shtKessanshoKabunushi As Framework.UI.JalnorexSheetEx
    Friend WithEvents chkKabunushiShihonInyoKaijoKbn As Framework.UI.JalnorexCheckEditor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKsKabunushiShihon))
        Dim ToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim ToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.dgdKessanshoKabunushi = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKessanshoKabunushi = New Framework.UI.JalnorexSheetEx()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.uclTitle = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtTitle = New Framework.UI.JalnorexTextEditor()
        Me.dgdToukiHendouSagaku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtToukiHendouSagaku = New Framework.UI.JalnorexSheetEx()
        Me.lblGuide = New Framework.UI.JalnorexLabel()
        Me.uclCursorIdoSettei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlCursorIdoSettei = New Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Framework.UI.JalnorexRadioButton()
        Me.chkKabunushiShihonInyoKaijoKbn = New Framework.UI.JalnorexCheckEditor()
        CType(Me.dgdKessanshoKabunushi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKessanshoKabunushi.SuspendLayout()
        CType(Me.shtKessanshoKabunushi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdToukiHendouSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdToukiHendouSagaku.SuspendLayout()
        CType(Me.shtToukiHendouSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        CType(Me.chkKabunushiShihonInyoKaijoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 543)
        Me.btnAffirmation.TabIndex = 4
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 61
        Me.uclFixGuide.TabStop = False
        '
        'dgdKessanshoKabunushi
        '
        Me.dgdKessanshoKabunushi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdKessanshoKabunushi.Controls.Add(Me.shtKessanshoKabunushi)
        Me.dgdKessanshoKabunushi.Location = New System.Drawing.Point(24, 80)
        Me.dgdKessanshoKabunushi.Name = "dgdKessanshoKabunushi"
        Me.dgdKessanshoKabunushi.ShowTabs = False
        Me.dgdKessanshoKabunushi.Size = New System.Drawing.Size(805, 381)
        Me.dgdKessanshoKabunushi.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKessanshoKabunushi.TabIndex = 3
        '
        'shtKessanshoKabunushi
        '
        Me.shtKessanshoKabunushi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKessanshoKabunushi.CustomToolTipInfo = ToolTipDataCollection1
        Me.shtKessanshoKabunushi.Data = CType(resources.GetObject("shtKessanshoKabunushi.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKessanshoKabunushi.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SheetText
        Me.shtKessanshoKabunushi.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKessanshoKabunushi.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKessanshoKabunushi.Location = New System.Drawing.Point(2, 2)
        Me.shtKessanshoKabunushi.Name = "shtKessanshoKabunushi"
        Me.shtKessanshoKabunushi.Size = New System.Drawing.Size(784, 360)
        Me.shtKessanshoKabunushi.TabIndex = 0
        Me.shtKessanshoKabunushi.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 20)
        Me.lblTitle.TabIndex = 63
        Me.lblTitle.Text = "株主資本等変動計算書の作成・出力"
        '
        'uclTitle
        '
        Me.uclTitle.Location = New System.Drawing.Point(24, 32)
        Me.uclTitle.Name = "uclTitle"
        Me.uclTitle.Size = New System.Drawing.Size(104, 20)
        Me.uclTitle.TabIndex = 64
        Me.uclTitle.TabStop = False
        Me.uclTitle.Text = "タイトル"
        '
        'txtTitle
        '
        Me.txtTitle.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.ButtonRight, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle.Location = New System.Drawing.Point(136, 32)
        Me.txtTitle.MaxLength = 30
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtTitle.Size = New System.Drawing.Size(248, 20)
        Me.txtTitle.TabIndex = 0
        Me.txtTitle.Text = "株主資本等変動計算書"
        Me.txtTitle.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'dgdToukiHendouSagaku
        '
        Me.dgdToukiHendouSagaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdToukiHendouSagaku.Controls.Add(Me.shtToukiHendouSagaku)
        Me.dgdToukiHendouSagaku.Location = New System.Drawing.Point(24, 491)
        Me.dgdToukiHendouSagaku.Name = "dgdToukiHendouSagaku"
        Me.dgdToukiHendouSagaku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdToukiHendouSagaku.ShowTabs = False
        Me.dgdToukiHendouSagaku.Size = New System.Drawing.Size(788, 24)
        Me.dgdToukiHendouSagaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdToukiHendouSagaku.TabIndex = 66
        '
        'shtToukiHendouSagaku
        '
        Me.shtToukiHendouSagaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtToukiHendouSagaku.CustomToolTipInfo = ToolTipDataCollection2
        Me.shtToukiHendouSagaku.Data = CType(resources.GetObject("shtToukiHendouSagaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtToukiHendouSagaku.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SheetText
        Me.shtToukiHendouSagaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtToukiHendouSagaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtToukiHendouSagaku.Location = New System.Drawing.Point(2, 2)
        Me.shtToukiHendouSagaku.Name = "shtToukiHendouSagaku"
        Me.shtToukiHendouSagaku.Size = New System.Drawing.Size(784, 20)
        Me.shtToukiHendouSagaku.TabIndex = 55
        Me.shtToukiHendouSagaku.TabStop = False
        Me.shtToukiHendouSagaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblGuide
        '
        Me.lblGuide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGuide.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide.Location = New System.Drawing.Point(24, 469)
        Me.lblGuide.Name = "lblGuide"
        Me.lblGuide.Size = New System.Drawing.Size(560, 20)
        Me.lblGuide.TabIndex = 67
        Me.lblGuide.Text = "この金額は、当期の実際の変動額と、当画面で計算した当期変動額合計との差額です。"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(504, 57)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(152, 20)
        Me.uclCursorIdoSettei.TabIndex = 69
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(656, 57)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 2
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'chkKabunushiShihonInyoKaijoKbn
        '
        Me.chkKabunushiShihonInyoKaijoKbn.Location = New System.Drawing.Point(24, 60)
        Me.chkKabunushiShihonInyoKaijoKbn.Name = "chkKabunushiShihonInyoKaijoKbn"
        Me.chkKabunushiShihonInyoKaijoKbn.Size = New System.Drawing.Size(248, 16)
        Me.chkKabunushiShihonInyoKaijoKbn.TabIndex = 1
        Me.chkKabunushiShihonInyoKaijoKbn.Text = "次回から、自動で金額引用しない"
        '
        'frmZaiKsKabunushiShihon
        '
        Me.Controls.Add(Me.chkKabunushiShihonInyoKaijoKbn)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.lblGuide)
        Me.Controls.Add(Me.dgdToukiHendouSagaku)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.uclTitle)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.dgdKessanshoKabunushi)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Name = "frmZaiKsKabunushiShihon"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.dgdKessanshoKabunushi, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.uclTitle, 0)
        Me.Controls.SetChildIndex(Me.txtTitle, 0)
        Me.Controls.SetChildIndex(Me.dgdToukiHendouSagaku, 0)
        Me.Controls.SetChildIndex(Me.lblGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.chkKabunushiShihonInyoKaijoKbn, 0)
        CType(Me.dgdKessanshoKabunushi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKessanshoKabunushi.ResumeLayout(False)
        CType(Me.shtKessanshoKabunushi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdToukiHendouSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdToukiHendouSagaku.ResumeLayout(False)
        CType(Me.shtToukiHendouSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        CType(Me.chkKabunushiShihonInyoKaijoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
