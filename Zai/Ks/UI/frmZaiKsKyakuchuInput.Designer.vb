Partial Class frmZaiKsKyakuchuInput
    Inherits Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKsKyakuchuInput))
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbTaishakuTaishohyo = New Framework.UI.JalnorexGroupBox()
        Me.txtKyakuchuKanjoKingaku3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKyakuchuKanjoKingaku2 = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtKyakuchuKanjoKingaku1 = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblTouki = New Framework.UI.JalnorexLabel()
        Me.txtKyakuchuKanjoName1 = New Framework.UI.JalnorexTextEditor()
        Me.lblKyakuchuKanjoKingaku1 = New Framework.UI.JalnorexLabel()
        Me.lblZenki = New Framework.UI.JalnorexLabel()
        Me.lblKyakuchuKanjoZenkiKingaku1 = New Framework.UI.JalnorexLabel()
        Me.txtKyakuchuKanjoName2 = New Framework.UI.JalnorexTextEditor()
        Me.txtKyakuchuKanjoZenkiKingaku1 = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblKyakuchuKanjoKingaku2 = New Framework.UI.JalnorexLabel()
        Me.txtKyakuchuKanjoZenkiKingaku2 = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblKyakuchuKanjoZenkiKingaku2 = New Framework.UI.JalnorexLabel()
        Me.txtKyakuchuKanjoName3 = New Framework.UI.JalnorexTextEditor()
        Me.lblKyakuchuKanjoKingaku3 = New Framework.UI.JalnorexLabel()
        Me.lblKyakuchuKanjoZenkiKingaku3 = New Framework.UI.JalnorexLabel()
        Me.txtKyakuchuKanjoName4 = New Framework.UI.JalnorexTextEditor()
        Me.lblKyakuchuKanjoKingaku4 = New Framework.UI.JalnorexLabel()
        Me.lblKyakuchuKanjoZenkiKingaku4 = New Framework.UI.JalnorexLabel()
        Me.txtKyakuchuChui1 = New Framework.UI.JalnorexTextEditor()
        Me.txtKyakuchuChui2 = New Framework.UI.JalnorexTextEditor()
        Me.txtKyakuchuChui3 = New Framework.UI.JalnorexTextEditor()
        Me.txtKyakuchuKanjoZenkiKingaku3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKyakuchuKanjoKingaku4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKyakuchuKanjoZenkiKingaku4 = New Framework.UI.JalnorexNumericEditor()
        Me.gpbSonekiKeisanSho = New Framework.UI.JalnorexGroupBox()
        Me.txtKyakuchuPLChui = New Framework.UI.JalnorexTextEditor()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        CType(Me.gpbTaishakuTaishohyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTaishakuTaishohyo.SuspendLayout()
        CType(Me.txtKyakuchuKanjoKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuChui1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuChui2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuChui3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSonekiKeisanSho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSonekiKeisanSho.SuspendLayout()
        CType(Me.txtKyakuchuPLChui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 16
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(115, 20)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "脚注"
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoKingaku3)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoKingaku2)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoKingaku1)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblTouki)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoName1)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoKingaku1)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblZenki)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoZenkiKingaku1)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoName2)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoZenkiKingaku1)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoKingaku2)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoZenkiKingaku2)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoZenkiKingaku2)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoName3)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoKingaku3)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoZenkiKingaku3)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoName4)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoKingaku4)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.lblKyakuchuKanjoZenkiKingaku4)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuChui1)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuChui2)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuChui3)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoZenkiKingaku3)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoKingaku4)
        Me.gpbTaishakuTaishohyo.Controls.Add(Me.txtKyakuchuKanjoZenkiKingaku4)
        Me.gpbTaishakuTaishohyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbTaishakuTaishohyo.HeaderAppearance = Appearance1
        Me.gpbTaishakuTaishohyo.Location = New System.Drawing.Point(24, 32)
        Me.gpbTaishakuTaishohyo.Name = "gpbTaishakuTaishohyo"
        Me.gpbTaishakuTaishohyo.Size = New System.Drawing.Size(660, 250)
        Me.gpbTaishakuTaishohyo.TabIndex = 1
        Me.gpbTaishakuTaishohyo.Text = "貸借対照表"
        Me.txtKyakuchuKanjoKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoKingaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKyakuchuKanjoKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoKingaku3.Location = New System.Drawing.Point(155, 95)
        Me.txtKyakuchuKanjoKingaku3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoKingaku3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoKingaku3.Name = "txtKyakuchuKanjoKingaku3"
        Me.txtKyakuchuKanjoKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoKingaku3.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku3.TabIndex = 7
        Me.txtKyakuchuKanjoKingaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoKingaku3.Value = Nothing
        Me.txtKyakuchuKanjoKingaku2.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtKyakuchuKanjoKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoKingaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKyakuchuKanjoKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoKingaku2.Location = New System.Drawing.Point(155, 70)
        Me.txtKyakuchuKanjoKingaku2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoKingaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoKingaku2.Name = "txtKyakuchuKanjoKingaku2"
        Me.txtKyakuchuKanjoKingaku2.ReadOnly = True
        Me.txtKyakuchuKanjoKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoKingaku2.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku2.TabIndex = 4
        Me.txtKyakuchuKanjoKingaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoKingaku2.Value = Nothing
        Me.txtKyakuchuKanjoKingaku1.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtKyakuchuKanjoKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoKingaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKyakuchuKanjoKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoKingaku1.Location = New System.Drawing.Point(155, 45)
        Me.txtKyakuchuKanjoKingaku1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoKingaku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoKingaku1.Name = "txtKyakuchuKanjoKingaku1"
        Me.txtKyakuchuKanjoKingaku1.ReadOnly = True
        Me.txtKyakuchuKanjoKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoKingaku1.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku1.TabIndex = 1
        Me.txtKyakuchuKanjoKingaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoKingaku1.Value = Nothing
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTouki.Appearance = Appearance2
        Me.lblTouki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTouki.Location = New System.Drawing.Point(155, 24)
        Me.lblTouki.Name = "lblTouki"
        Me.lblTouki.Size = New System.Drawing.Size(67, 20)
        Me.lblTouki.TabIndex = 1
        Me.lblTouki.Text = "当　　　期"
        Me.txtKyakuchuKanjoName1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuKanjoName1.Location = New System.Drawing.Point(16, 45)
        Me.txtKyakuchuKanjoName1.MaxLength = 16
        Me.txtKyakuchuKanjoName1.Name = "txtKyakuchuKanjoName1"
        Me.txtKyakuchuKanjoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoName1.Size = New System.Drawing.Size(135, 20)
        Me.txtKyakuchuKanjoName1.TabIndex = 0
        Me.txtKyakuchuKanjoName1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoKingaku1.Appearance = Appearance3
        Me.lblKyakuchuKanjoKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoKingaku1.JustifyFull = True
        Me.lblKyakuchuKanjoKingaku1.Location = New System.Drawing.Point(305, 45)
        Me.lblKyakuchuKanjoKingaku1.Name = "lblKyakuchuKanjoKingaku1"
        Me.lblKyakuchuKanjoKingaku1.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoKingaku1.TabIndex = 1
        Me.lblKyakuchuKanjoKingaku1.Text = "円"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblZenki.Appearance = Appearance4
        Me.lblZenki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenki.Location = New System.Drawing.Point(350, 24)
        Me.lblZenki.Name = "lblZenki"
        Me.lblZenki.Size = New System.Drawing.Size(67, 20)
        Me.lblZenki.TabIndex = 1
        Me.lblZenki.Text = "前　　　期"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoZenkiKingaku1.Appearance = Appearance5
        Me.lblKyakuchuKanjoZenkiKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoZenkiKingaku1.Location = New System.Drawing.Point(500, 45)
        Me.lblKyakuchuKanjoZenkiKingaku1.Name = "lblKyakuchuKanjoZenkiKingaku1"
        Me.lblKyakuchuKanjoZenkiKingaku1.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoZenkiKingaku1.TabIndex = 1
        Me.lblKyakuchuKanjoZenkiKingaku1.Text = "円"
        Me.txtKyakuchuKanjoName2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuKanjoName2.Location = New System.Drawing.Point(16, 70)
        Me.txtKyakuchuKanjoName2.MaxLength = 16
        Me.txtKyakuchuKanjoName2.Name = "txtKyakuchuKanjoName2"
        Me.txtKyakuchuKanjoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoName2.Size = New System.Drawing.Size(135, 20)
        Me.txtKyakuchuKanjoName2.TabIndex = 3
        Me.txtKyakuchuKanjoName2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoZenkiKingaku1.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtKyakuchuKanjoZenkiKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoZenkiKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKyakuchuKanjoZenkiKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoZenkiKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoZenkiKingaku1.Location = New System.Drawing.Point(350, 45)
        Me.txtKyakuchuKanjoZenkiKingaku1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoZenkiKingaku1.Name = "txtKyakuchuKanjoZenkiKingaku1"
        Me.txtKyakuchuKanjoZenkiKingaku1.ReadOnly = True
        Me.txtKyakuchuKanjoZenkiKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoZenkiKingaku1.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoZenkiKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku1.TabIndex = 2
        Me.txtKyakuchuKanjoZenkiKingaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoZenkiKingaku1.Value = Nothing
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoKingaku2.Appearance = Appearance6
        Me.lblKyakuchuKanjoKingaku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoKingaku2.Location = New System.Drawing.Point(305, 70)
        Me.lblKyakuchuKanjoKingaku2.Name = "lblKyakuchuKanjoKingaku2"
        Me.lblKyakuchuKanjoKingaku2.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoKingaku2.TabIndex = 1
        Me.lblKyakuchuKanjoKingaku2.Text = "円"
        Me.txtKyakuchuKanjoZenkiKingaku2.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtKyakuchuKanjoZenkiKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoZenkiKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKyakuchuKanjoZenkiKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoZenkiKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoZenkiKingaku2.Location = New System.Drawing.Point(350, 70)
        Me.txtKyakuchuKanjoZenkiKingaku2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoZenkiKingaku2.Name = "txtKyakuchuKanjoZenkiKingaku2"
        Me.txtKyakuchuKanjoZenkiKingaku2.ReadOnly = True
        Me.txtKyakuchuKanjoZenkiKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoZenkiKingaku2.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoZenkiKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku2.TabIndex = 5
        Me.txtKyakuchuKanjoZenkiKingaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoZenkiKingaku2.Value = Nothing
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoZenkiKingaku2.Appearance = Appearance7
        Me.lblKyakuchuKanjoZenkiKingaku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoZenkiKingaku2.Location = New System.Drawing.Point(500, 70)
        Me.lblKyakuchuKanjoZenkiKingaku2.Name = "lblKyakuchuKanjoZenkiKingaku2"
        Me.lblKyakuchuKanjoZenkiKingaku2.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoZenkiKingaku2.TabIndex = 1
        Me.lblKyakuchuKanjoZenkiKingaku2.Text = "円"
        Me.txtKyakuchuKanjoName3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuKanjoName3.Location = New System.Drawing.Point(16, 95)
        Me.txtKyakuchuKanjoName3.MaxLength = 16
        Me.txtKyakuchuKanjoName3.Name = "txtKyakuchuKanjoName3"
        Me.txtKyakuchuKanjoName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoName3.Size = New System.Drawing.Size(135, 20)
        Me.txtKyakuchuKanjoName3.TabIndex = 6
        Me.txtKyakuchuKanjoName3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoKingaku3.Appearance = Appearance8
        Me.lblKyakuchuKanjoKingaku3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoKingaku3.Location = New System.Drawing.Point(305, 95)
        Me.lblKyakuchuKanjoKingaku3.Name = "lblKyakuchuKanjoKingaku3"
        Me.lblKyakuchuKanjoKingaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoKingaku3.TabIndex = 1
        Me.lblKyakuchuKanjoKingaku3.Text = "円"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoZenkiKingaku3.Appearance = Appearance9
        Me.lblKyakuchuKanjoZenkiKingaku3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoZenkiKingaku3.Location = New System.Drawing.Point(500, 95)
        Me.lblKyakuchuKanjoZenkiKingaku3.Name = "lblKyakuchuKanjoZenkiKingaku3"
        Me.lblKyakuchuKanjoZenkiKingaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoZenkiKingaku3.TabIndex = 1
        Me.lblKyakuchuKanjoZenkiKingaku3.Text = "円"
        Me.txtKyakuchuKanjoName4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoName4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuKanjoName4.Location = New System.Drawing.Point(16, 120)
        Me.txtKyakuchuKanjoName4.MaxLength = 16
        Me.txtKyakuchuKanjoName4.Name = "txtKyakuchuKanjoName4"
        Me.txtKyakuchuKanjoName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoName4.Size = New System.Drawing.Size(135, 20)
        Me.txtKyakuchuKanjoName4.TabIndex = 9
        Me.txtKyakuchuKanjoName4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoKingaku4.Appearance = Appearance10
        Me.lblKyakuchuKanjoKingaku4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoKingaku4.Location = New System.Drawing.Point(305, 120)
        Me.lblKyakuchuKanjoKingaku4.Name = "lblKyakuchuKanjoKingaku4"
        Me.lblKyakuchuKanjoKingaku4.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoKingaku4.TabIndex = 1
        Me.lblKyakuchuKanjoKingaku4.Text = "円"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblKyakuchuKanjoZenkiKingaku4.Appearance = Appearance11
        Me.lblKyakuchuKanjoZenkiKingaku4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyakuchuKanjoZenkiKingaku4.Location = New System.Drawing.Point(500, 120)
        Me.lblKyakuchuKanjoZenkiKingaku4.Name = "lblKyakuchuKanjoZenkiKingaku4"
        Me.lblKyakuchuKanjoZenkiKingaku4.Size = New System.Drawing.Size(20, 20)
        Me.lblKyakuchuKanjoZenkiKingaku4.TabIndex = 1
        Me.lblKyakuchuKanjoZenkiKingaku4.Text = "円"
        Me.txtKyakuchuChui1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuChui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuChui1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuChui1.Location = New System.Drawing.Point(16, 170)
        Me.txtKyakuchuChui1.MaxLength = 36
        Me.txtKyakuchuChui1.Name = "txtKyakuchuChui1"
        Me.txtKyakuchuChui1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuChui1.Size = New System.Drawing.Size(300, 20)
        Me.txtKyakuchuChui1.TabIndex = 12
        Me.txtKyakuchuChui1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuChui2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuChui2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuChui2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuChui2.Location = New System.Drawing.Point(16, 195)
        Me.txtKyakuchuChui2.MaxLength = 36
        Me.txtKyakuchuChui2.Name = "txtKyakuchuChui2"
        Me.txtKyakuchuChui2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuChui2.Size = New System.Drawing.Size(300, 20)
        Me.txtKyakuchuChui2.TabIndex = 13
        Me.txtKyakuchuChui2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuChui3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuChui3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuChui3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuChui3.Location = New System.Drawing.Point(16, 220)
        Me.txtKyakuchuChui3.MaxLength = 36
        Me.txtKyakuchuChui3.Name = "txtKyakuchuChui3"
        Me.txtKyakuchuChui3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuChui3.Size = New System.Drawing.Size(300, 20)
        Me.txtKyakuchuChui3.TabIndex = 14
        Me.txtKyakuchuChui3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoZenkiKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoZenkiKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKyakuchuKanjoZenkiKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoZenkiKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoZenkiKingaku3.Location = New System.Drawing.Point(350, 95)
        Me.txtKyakuchuKanjoZenkiKingaku3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoZenkiKingaku3.Name = "txtKyakuchuKanjoZenkiKingaku3"
        Me.txtKyakuchuKanjoZenkiKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoZenkiKingaku3.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoZenkiKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku3.TabIndex = 8
        Me.txtKyakuchuKanjoZenkiKingaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoZenkiKingaku3.Value = Nothing
        Me.txtKyakuchuKanjoKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoKingaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKyakuchuKanjoKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoKingaku4.Location = New System.Drawing.Point(155, 120)
        Me.txtKyakuchuKanjoKingaku4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoKingaku4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoKingaku4.Name = "txtKyakuchuKanjoKingaku4"
        Me.txtKyakuchuKanjoKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoKingaku4.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoKingaku4.TabIndex = 10
        Me.txtKyakuchuKanjoKingaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoKingaku4.Value = Nothing
        Me.txtKyakuchuKanjoZenkiKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyakuchuKanjoZenkiKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKyakuchuKanjoZenkiKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuKanjoZenkiKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyakuchuKanjoZenkiKingaku4.Location = New System.Drawing.Point(350, 120)
        Me.txtKyakuchuKanjoZenkiKingaku4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKyakuchuKanjoZenkiKingaku4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKyakuchuKanjoZenkiKingaku4.Name = "txtKyakuchuKanjoZenkiKingaku4"
        Me.txtKyakuchuKanjoZenkiKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuKanjoZenkiKingaku4.Size = New System.Drawing.Size(148, 20)
        Me.txtKyakuchuKanjoZenkiKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuKanjoZenkiKingaku4.TabIndex = 11
        Me.txtKyakuchuKanjoZenkiKingaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyakuchuKanjoZenkiKingaku4.Value = Nothing
        Me.gpbSonekiKeisanSho.Controls.Add(Me.txtKyakuchuPLChui)
        Me.gpbSonekiKeisanSho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbSonekiKeisanSho.HeaderAppearance = Appearance12
        Me.gpbSonekiKeisanSho.Location = New System.Drawing.Point(24, 290)
        Me.gpbSonekiKeisanSho.Name = "gpbSonekiKeisanSho"
        Me.gpbSonekiKeisanSho.Size = New System.Drawing.Size(334, 57)
        Me.gpbSonekiKeisanSho.TabIndex = 2
        Me.gpbSonekiKeisanSho.Text = "損益計算書"
        Me.txtKyakuchuPLChui.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyakuchuPLChui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyakuchuPLChui.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyakuchuPLChui.Location = New System.Drawing.Point(16, 24)
        Me.txtKyakuchuPLChui.MaxLength = 36
        Me.txtKyakuchuPLChui.Name = "txtKyakuchuPLChui"
        Me.txtKyakuchuPLChui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyakuchuPLChui.Size = New System.Drawing.Size(300, 20)
        Me.txtKyakuchuPLChui.TabIndex = 15
        Me.txtKyakuchuPLChui.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 64
        Me.uclFixGuide.TabStop = False
        Me.Controls.Add(Me.gpbSonekiKeisanSho)
        Me.Controls.Add(Me.gpbTaishakuTaishohyo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiKsKyakuchuInput"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbTaishakuTaishohyo, 0)
        Me.Controls.SetChildIndex(Me.gpbSonekiKeisanSho, 0)
        CType(Me.gpbTaishakuTaishohyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTaishakuTaishohyo.ResumeLayout(False)
        CType(Me.txtKyakuchuKanjoKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuChui1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuChui2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuChui3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyakuchuKanjoZenkiKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSonekiKeisanSho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSonekiKeisanSho.ResumeLayout(False)
        CType(Me.txtKyakuchuPLChui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Private WithEvents txtKyakuchuKanjoKingaku3 As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtKyakuchuKanjoKingaku1 As Framework.UI.JalnorexResultNumericEditor
    Private WithEvents lblKyakuchuKanjoKingaku1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKyakuchuKanjoZenkiKingaku1 As Framework.UI.JalnorexLabel
    Private WithEvents txtKyakuchuKanjoZenkiKingaku1 As Framework.UI.JalnorexResultNumericEditor
    Private WithEvents lblKyakuchuKanjoZenkiKingaku2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKyakuchuKanjoKingaku3 As Framework.UI.JalnorexLabel
    Private WithEvents lblKyakuchuKanjoZenkiKingaku3 As Framework.UI.JalnorexLabel
    Private WithEvents txtKyakuchuKanjoZenkiKingaku3 As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtKyakuchuKanjoKingaku4 As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtKyakuchuKanjoZenkiKingaku4 As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtKyakuchuKanjoName1 As Framework.UI.JalnorexTextEditor
    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents lblTouki As Framework.UI.JalnorexLabel
    Private WithEvents lblZenki As Framework.UI.JalnorexLabel
    Private WithEvents gpbTaishakuTaishohyo As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbSonekiKeisanSho As Framework.UI.JalnorexGroupBox
    Private WithEvents txtKyakuchuKanjoKingaku2 As Framework.UI.JalnorexResultNumericEditor
    Private WithEvents txtKyakuchuKanjoName2 As Framework.UI.JalnorexTextEditor
    Private WithEvents lblKyakuchuKanjoKingaku2 As Framework.UI.JalnorexLabel
    Private WithEvents txtKyakuchuKanjoZenkiKingaku2 As Framework.UI.JalnorexResultNumericEditor
    Private WithEvents txtKyakuchuKanjoName3 As Framework.UI.JalnorexTextEditor
    Private WithEvents txtKyakuchuKanjoName4 As Framework.UI.JalnorexTextEditor
    Private WithEvents txtKyakuchuChui1 As Framework.UI.JalnorexTextEditor
    Private WithEvents txtKyakuchuChui2 As Framework.UI.JalnorexTextEditor
    Private WithEvents txtKyakuchuChui3 As Framework.UI.JalnorexTextEditor
    Private WithEvents txtKyakuchuPLChui As Framework.UI.JalnorexTextEditor
    Private WithEvents lblKyakuchuKanjoKingaku4 As Framework.UI.JalnorexLabel
    Private WithEvents lblKyakuchuKanjoZenkiKingaku4 As Framework.UI.JalnorexLabel
End Class
