Option Explicit On

Partial Class frmZaiSh8PerMinashiSelect
    Inherits Zai.Fw.UI.frmZaiFwFormBase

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

    Friend WithEvents lblKazeiKikanTotalTitle As Framework.UI.JalnorexLabel
    Friend WithEvents dgdKazeiKikanTotal As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtKazeiKikanTotal As Framework.UI.JalnorexSheetEx
    Friend WithEvents lblKojoTaishoTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMessage1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojoTaishoShiireZeigaku1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKojoMessage2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMessage21 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokurei1Jigyo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKojoMessage22 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojoTaishoShiireZeigaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKojoMessage3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMessage31 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokurei2Jigyo1 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKojoMessage32 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokurei2Jigyo2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKojoMessage33 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMessage34 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojoTaishoShiireZeigaku3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlTekiyoTaisho As Framework.UI.JalnorexPanel
    Friend WithEvents uclTekiyoTaisho As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTekiyoTaisho3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoTaisho2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoTaisho1 As Framework.UI.JalnorexRadioButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSh8PerMinashiSelect))
        Me.lblKazeiKikanTotalTitle = New Framework.UI.JalnorexLabel()
        Me.dgdKazeiKikanTotal = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKazeiKikanTotal = New Framework.UI.JalnorexSheetEx()
        Me.lblKojoTaishoTitle = New Framework.UI.JalnorexLabel()
        Me.lblKojoMessage1 = New Framework.UI.JalnorexLabel()
        Me.txtKojoTaishoShiireZeigaku1 = New Framework.UI.JalnorexNumericEditor()
        Me.lblKojoMessage2 = New Framework.UI.JalnorexLabel()
        Me.lblKojoMessage21 = New Framework.UI.JalnorexLabel()
        Me.txtTokurei1Jigyo = New Framework.UI.JalnorexNumericEditor()
        Me.lblKojoMessage22 = New Framework.UI.JalnorexLabel()
        Me.txtKojoTaishoShiireZeigaku2 = New Framework.UI.JalnorexNumericEditor()
        Me.lblKojoMessage3 = New Framework.UI.JalnorexLabel()
        Me.lblKojoMessage31 = New Framework.UI.JalnorexLabel()
        Me.txtTokurei2Jigyo1 = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblKojoMessage32 = New Framework.UI.JalnorexLabel()
        Me.txtTokurei2Jigyo2 = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblKojoMessage33 = New Framework.UI.JalnorexLabel()
        Me.lblKojoMessage34 = New Framework.UI.JalnorexLabel()
        Me.txtKojoTaishoShiireZeigaku3 = New Framework.UI.JalnorexNumericEditor()
        Me.pnlTekiyoTaisho = New Framework.UI.JalnorexPanel()
        Me.uclTekiyoTaisho = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTekiyoTaisho3 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoTaisho2 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoTaisho1 = New Framework.UI.JalnorexRadioButton()
        Me.dgdKazeiKikanTotal.SuspendLayout()
        CType(Me.shtKazeiKikanTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoShiireZeigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokurei1Jigyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoShiireZeigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokurei2Jigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokurei2Jigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoShiireZeigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTekiyoTaisho.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 8
        '
        'lblKazeiKikanTotalTitle
        '
        Me.lblKazeiKikanTotalTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKikanTotalTitle.Location = New System.Drawing.Point(16, 48)
        Me.lblKazeiKikanTotalTitle.Name = "lblKazeiKikanTotalTitle"
        Me.lblKazeiKikanTotalTitle.Size = New System.Drawing.Size(120, 19)
        Me.lblKazeiKikanTotalTitle.TabIndex = 62
        Me.lblKazeiKikanTotalTitle.Text = "課税期間 合計"
        '
        'dgdKazeiKikanTotal
        '
        Me.dgdKazeiKikanTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdKazeiKikanTotal.Controls.Add(Me.shtKazeiKikanTotal)
        Me.dgdKazeiKikanTotal.Location = New System.Drawing.Point(33, 68)
        Me.dgdKazeiKikanTotal.Name = "dgdKazeiKikanTotal"
        Me.dgdKazeiKikanTotal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKazeiKikanTotal.ShowTabs = False
        Me.dgdKazeiKikanTotal.Size = New System.Drawing.Size(575, 278)
        Me.dgdKazeiKikanTotal.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKazeiKikanTotal.TabIndex = 0
        '
        'shtKazeiKikanTotal
        '
        Me.shtKazeiKikanTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKazeiKikanTotal.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKazeiKikanTotal.Data = CType(resources.GetObject("shtKazeiKikanTotal.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKazeiKikanTotal.EvenBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.shtKazeiKikanTotal.HelpKind = CType(1, Framework.Data.FwkConst.SheetHelpKind)
        Me.shtKazeiKikanTotal.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKazeiKikanTotal.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKazeiKikanTotal.Location = New System.Drawing.Point(1, 1)
        Me.shtKazeiKikanTotal.Name = "shtKazeiKikanTotal"
        Me.shtKazeiKikanTotal.Size = New System.Drawing.Size(573, 276)
        Me.shtKazeiKikanTotal.TabIndex = 0
        Me.shtKazeiKikanTotal.TabStop = False
        Me.shtKazeiKikanTotal.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKojoTaishoTitle
        '
        Me.lblKojoTaishoTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoTitle.Location = New System.Drawing.Point(16, 358)
        Me.lblKojoTaishoTitle.Name = "lblKojoTaishoTitle"
        Me.lblKojoTaishoTitle.Size = New System.Drawing.Size(272, 20)
        Me.lblKojoTaishoTitle.TabIndex = 64
        Me.lblKojoTaishoTitle.Text = "【課税期間合計の控除対象仕入税額】"
        '
        'lblKojoMessage1
        '
        Me.lblKojoMessage1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage1.Location = New System.Drawing.Point(45, 380)
        Me.lblKojoMessage1.Name = "lblKojoMessage1"
        Me.lblKojoMessage1.Size = New System.Drawing.Size(410, 20)
        Me.lblKojoMessage1.TabIndex = 65
        Me.lblKojoMessage1.Text = "①原則通りに計算した場合・・・・・・・・・・・・・・・・・・・・・・・・・・・・"
        '
        'txtKojoTaishoShiireZeigaku1
        '
        Me.txtKojoTaishoShiireZeigaku1.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKojoTaishoShiireZeigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoShiireZeigaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoTaishoShiireZeigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKojoTaishoShiireZeigaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShiireZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKojoTaishoShiireZeigaku1.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKojoTaishoShiireZeigaku1.Location = New System.Drawing.Point(466, 380)
        Me.txtKojoTaishoShiireZeigaku1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKojoTaishoShiireZeigaku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, Integer.MinValue})
        Me.txtKojoTaishoShiireZeigaku1.Name = "txtKojoTaishoShiireZeigaku1"
        Me.txtKojoTaishoShiireZeigaku1.ReadOnly = True
        Me.txtKojoTaishoShiireZeigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoTaishoShiireZeigaku1.Size = New System.Drawing.Size(142, 20)
        Me.txtKojoTaishoShiireZeigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShiireZeigaku1.TabIndex = 1
        Me.txtKojoTaishoShiireZeigaku1.TabStop = False
        Me.txtKojoTaishoShiireZeigaku1.Value = Nothing
        '
        'lblKojoMessage2
        '
        Me.lblKojoMessage2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage2.Location = New System.Drawing.Point(45, 400)
        Me.lblKojoMessage2.Name = "lblKojoMessage2"
        Me.lblKojoMessage2.Size = New System.Drawing.Size(410, 20)
        Me.lblKojoMessage2.TabIndex = 87
        Me.lblKojoMessage2.Text = "②みなし仕入率の特例１を使用した場合"
        '
        'lblKojoMessage21
        '
        Me.lblKojoMessage21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage21.Location = New System.Drawing.Point(60, 420)
        Me.lblKojoMessage21.Name = "lblKojoMessage21"
        Me.lblKojoMessage21.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoMessage21.TabIndex = 88
        Me.lblKojoMessage21.Text = "第"
        '
        'txtTokurei1Jigyo
        '
        Me.txtTokurei1Jigyo.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTokurei1Jigyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokurei1Jigyo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokurei1Jigyo.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtTokurei1Jigyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0", "", "", "-", "", "0", "0")
        Me.txtTokurei1Jigyo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokurei1Jigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokurei1Jigyo.Format = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "0")
        Me.txtTokurei1Jigyo.Location = New System.Drawing.Point(79, 418)
        Me.txtTokurei1Jigyo.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtTokurei1Jigyo.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtTokurei1Jigyo.Name = "txtTokurei1Jigyo"
        Me.txtTokurei1Jigyo.ReadOnly = True
        Me.txtTokurei1Jigyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokurei1Jigyo.Size = New System.Drawing.Size(20, 20)
        Me.txtTokurei1Jigyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokurei1Jigyo.TabIndex = 2
        Me.txtTokurei1Jigyo.TabStop = False
        Me.txtTokurei1Jigyo.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokurei1Jigyo.Value = Nothing
        '
        'lblKojoMessage22
        '
        Me.lblKojoMessage22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage22.Location = New System.Drawing.Point(99, 420)
        Me.lblKojoMessage22.Name = "lblKojoMessage22"
        Me.lblKojoMessage22.Size = New System.Drawing.Size(350, 20)
        Me.lblKojoMessage22.TabIndex = 90
        Me.lblKojoMessage22.Text = "種事業の課税売上高が全体の75％以上を占めています"
        '
        'txtKojoTaishoShiireZeigaku2
        '
        Me.txtKojoTaishoShiireZeigaku2.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKojoTaishoShiireZeigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoShiireZeigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoTaishoShiireZeigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKojoTaishoShiireZeigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShiireZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKojoTaishoShiireZeigaku2.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKojoTaishoShiireZeigaku2.Location = New System.Drawing.Point(466, 420)
        Me.txtKojoTaishoShiireZeigaku2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKojoTaishoShiireZeigaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, Integer.MinValue})
        Me.txtKojoTaishoShiireZeigaku2.Name = "txtKojoTaishoShiireZeigaku2"
        Me.txtKojoTaishoShiireZeigaku2.ReadOnly = True
        Me.txtKojoTaishoShiireZeigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoTaishoShiireZeigaku2.Size = New System.Drawing.Size(142, 20)
        Me.txtKojoTaishoShiireZeigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShiireZeigaku2.TabIndex = 3
        Me.txtKojoTaishoShiireZeigaku2.TabStop = False
        Me.txtKojoTaishoShiireZeigaku2.Value = Nothing
        '
        'lblKojoMessage3
        '
        Me.lblKojoMessage3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage3.Location = New System.Drawing.Point(45, 440)
        Me.lblKojoMessage3.Name = "lblKojoMessage3"
        Me.lblKojoMessage3.Size = New System.Drawing.Size(410, 20)
        Me.lblKojoMessage3.TabIndex = 92
        Me.lblKojoMessage3.Text = "③みなし仕入率の特例２を使用した場合"
        '
        'lblKojoMessage31
        '
        Me.lblKojoMessage31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage31.Location = New System.Drawing.Point(60, 460)
        Me.lblKojoMessage31.Name = "lblKojoMessage31"
        Me.lblKojoMessage31.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoMessage31.TabIndex = 93
        Me.lblKojoMessage31.Text = "第"
        '
        'txtTokurei2Jigyo1
        '
        Me.txtTokurei2Jigyo1.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtTokurei2Jigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokurei2Jigyo1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokurei2Jigyo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtTokurei2Jigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0", "", "", "-", "", "0", "0")
        Me.txtTokurei2Jigyo1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokurei2Jigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokurei2Jigyo1.Format = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "0")
        Me.txtTokurei2Jigyo1.Location = New System.Drawing.Point(79, 458)
        Me.txtTokurei2Jigyo1.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtTokurei2Jigyo1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtTokurei2Jigyo1.Name = "txtTokurei2Jigyo1"
        Me.txtTokurei2Jigyo1.ReadOnly = True
        Me.txtTokurei2Jigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokurei2Jigyo1.Size = New System.Drawing.Size(20, 20)
        Me.txtTokurei2Jigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokurei2Jigyo1.TabIndex = 4
        Me.txtTokurei2Jigyo1.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokurei2Jigyo1.Value = Nothing
        '
        'lblKojoMessage32
        '
        Me.lblKojoMessage32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage32.Location = New System.Drawing.Point(100, 460)
        Me.lblKojoMessage32.Name = "lblKojoMessage32"
        Me.lblKojoMessage32.Size = New System.Drawing.Size(77, 20)
        Me.lblKojoMessage32.TabIndex = 95
        Me.lblKojoMessage32.Text = "種事業と第"
        '
        'txtTokurei2Jigyo2
        '
        Me.txtTokurei2Jigyo2.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtTokurei2Jigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokurei2Jigyo2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokurei2Jigyo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtTokurei2Jigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0", "", "", "-", "", "0", "0")
        Me.txtTokurei2Jigyo2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokurei2Jigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokurei2Jigyo2.Format = New GrapeCity.Win.Input.NumberFormat("0", "", "", "-", "", "0", "0")
        Me.txtTokurei2Jigyo2.Location = New System.Drawing.Point(178, 458)
        Me.txtTokurei2Jigyo2.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtTokurei2Jigyo2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtTokurei2Jigyo2.Name = "txtTokurei2Jigyo2"
        Me.txtTokurei2Jigyo2.ReadOnly = True
        Me.txtTokurei2Jigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokurei2Jigyo2.Size = New System.Drawing.Size(20, 20)
        Me.txtTokurei2Jigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokurei2Jigyo2.TabIndex = 5
        Me.txtTokurei2Jigyo2.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokurei2Jigyo2.Value = Nothing
        '
        'lblKojoMessage33
        '
        Me.lblKojoMessage33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage33.Location = New System.Drawing.Point(198, 460)
        Me.lblKojoMessage33.Name = "lblKojoMessage33"
        Me.lblKojoMessage33.Size = New System.Drawing.Size(200, 20)
        Me.lblKojoMessage33.TabIndex = 97
        Me.lblKojoMessage33.Text = "種事業の課税売上高が"
        '
        'lblKojoMessage34
        '
        Me.lblKojoMessage34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMessage34.Location = New System.Drawing.Point(60, 480)
        Me.lblKojoMessage34.Name = "lblKojoMessage34"
        Me.lblKojoMessage34.Size = New System.Drawing.Size(395, 20)
        Me.lblKojoMessage34.TabIndex = 98
        Me.lblKojoMessage34.Text = "全体の75％以上を占めています・・・・・・・・・・・・・・・・・・・・・・・"
        '
        'txtKojoTaishoShiireZeigaku3
        '
        Me.txtKojoTaishoShiireZeigaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKojoTaishoShiireZeigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoShiireZeigaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoTaishoShiireZeigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKojoTaishoShiireZeigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShiireZeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKojoTaishoShiireZeigaku3.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKojoTaishoShiireZeigaku3.Location = New System.Drawing.Point(466, 480)
        Me.txtKojoTaishoShiireZeigaku3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKojoTaishoShiireZeigaku3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, Integer.MinValue})
        Me.txtKojoTaishoShiireZeigaku3.Name = "txtKojoTaishoShiireZeigaku3"
        Me.txtKojoTaishoShiireZeigaku3.ReadOnly = True
        Me.txtKojoTaishoShiireZeigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoTaishoShiireZeigaku3.Size = New System.Drawing.Size(142, 20)
        Me.txtKojoTaishoShiireZeigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShiireZeigaku3.TabIndex = 6
        Me.txtKojoTaishoShiireZeigaku3.TabStop = False
        Me.txtKojoTaishoShiireZeigaku3.Value = Nothing
        '
        'pnlTekiyoTaisho
        '
        Me.pnlTekiyoTaisho.Controls.Add(Me.uclTekiyoTaisho)
        Me.pnlTekiyoTaisho.Controls.Add(Me.optTekiyoTaisho3)
        Me.pnlTekiyoTaisho.Controls.Add(Me.optTekiyoTaisho2)
        Me.pnlTekiyoTaisho.Controls.Add(Me.optTekiyoTaisho1)
        Me.pnlTekiyoTaisho.Location = New System.Drawing.Point(60, 515)
        Me.pnlTekiyoTaisho.Name = "pnlTekiyoTaisho"
        Me.pnlTekiyoTaisho.Size = New System.Drawing.Size(370, 28)
        Me.pnlTekiyoTaisho.TabIndex = 7
        '
        'uclTekiyoTaisho
        '
        Me.uclTekiyoTaisho.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.uclTekiyoTaisho.Location = New System.Drawing.Point(4, 3)
        Me.uclTekiyoTaisho.Name = "uclTekiyoTaisho"
        Me.uclTekiyoTaisho.Size = New System.Drawing.Size(190, 24)
        Me.uclTekiyoTaisho.TabIndex = 4
        Me.uclTekiyoTaisho.TabStop = False
        Me.uclTekiyoTaisho.Text = "適用する控除対象仕入税額"
        '
        'optTekiyoTaisho3
        '
        Me.optTekiyoTaisho3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoTaisho3.Location = New System.Drawing.Point(320, 3)
        Me.optTekiyoTaisho3.Name = "optTekiyoTaisho3"
        Me.optTekiyoTaisho3.Size = New System.Drawing.Size(41, 24)
        Me.optTekiyoTaisho3.TabIndex = 2
        Me.optTekiyoTaisho3.Text = "③"
        '
        'optTekiyoTaisho2
        '
        Me.optTekiyoTaisho2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoTaisho2.Location = New System.Drawing.Point(265, 3)
        Me.optTekiyoTaisho2.Name = "optTekiyoTaisho2"
        Me.optTekiyoTaisho2.Size = New System.Drawing.Size(41, 24)
        Me.optTekiyoTaisho2.TabIndex = 1
        Me.optTekiyoTaisho2.Text = "②"
        '
        'optTekiyoTaisho1
        '
        Me.optTekiyoTaisho1.Checked = True
        Me.optTekiyoTaisho1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoTaisho1.Location = New System.Drawing.Point(210, 3)
        Me.optTekiyoTaisho1.Name = "optTekiyoTaisho1"
        Me.optTekiyoTaisho1.Size = New System.Drawing.Size(41, 24)
        Me.optTekiyoTaisho1.TabIndex = 0
        Me.optTekiyoTaisho1.TabStop = True
        Me.optTekiyoTaisho1.Text = "①"
        '
        'frmZaiSh8PerMinashiSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlTekiyoTaisho)
        Me.Controls.Add(Me.txtKojoTaishoShiireZeigaku3)
        Me.Controls.Add(Me.lblKojoMessage34)
        Me.Controls.Add(Me.lblKojoMessage33)
        Me.Controls.Add(Me.txtTokurei2Jigyo2)
        Me.Controls.Add(Me.lblKojoMessage32)
        Me.Controls.Add(Me.txtTokurei2Jigyo1)
        Me.Controls.Add(Me.lblKojoMessage31)
        Me.Controls.Add(Me.lblKojoMessage3)
        Me.Controls.Add(Me.txtKojoTaishoShiireZeigaku2)
        Me.Controls.Add(Me.lblKojoMessage22)
        Me.Controls.Add(Me.txtTokurei1Jigyo)
        Me.Controls.Add(Me.lblKojoMessage21)
        Me.Controls.Add(Me.lblKojoMessage2)
        Me.Controls.Add(Me.txtKojoTaishoShiireZeigaku1)
        Me.Controls.Add(Me.lblKojoMessage1)
        Me.Controls.Add(Me.lblKojoTaishoTitle)
        Me.Controls.Add(Me.dgdKazeiKikanTotal)
        Me.Controls.Add(Me.lblKazeiKikanTotalTitle)
        Me.Name = "frmZaiSh8PerMinashiSelect"
        Me.Text = "課税期間計"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblKazeiKikanTotalTitle, 0)
        Me.Controls.SetChildIndex(Me.dgdKazeiKikanTotal, 0)
        Me.Controls.SetChildIndex(Me.lblKojoTaishoTitle, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage1, 0)
        Me.Controls.SetChildIndex(Me.txtKojoTaishoShiireZeigaku1, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage2, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage21, 0)
        Me.Controls.SetChildIndex(Me.txtTokurei1Jigyo, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage22, 0)
        Me.Controls.SetChildIndex(Me.txtKojoTaishoShiireZeigaku2, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage3, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage31, 0)
        Me.Controls.SetChildIndex(Me.txtTokurei2Jigyo1, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage32, 0)
        Me.Controls.SetChildIndex(Me.txtTokurei2Jigyo2, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage33, 0)
        Me.Controls.SetChildIndex(Me.lblKojoMessage34, 0)
        Me.Controls.SetChildIndex(Me.txtKojoTaishoShiireZeigaku3, 0)
        Me.Controls.SetChildIndex(Me.pnlTekiyoTaisho, 0)
        Me.dgdKazeiKikanTotal.ResumeLayout(False)
        CType(Me.shtKazeiKikanTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoShiireZeigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokurei1Jigyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoShiireZeigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokurei2Jigyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokurei2Jigyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoShiireZeigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyoTaisho.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
