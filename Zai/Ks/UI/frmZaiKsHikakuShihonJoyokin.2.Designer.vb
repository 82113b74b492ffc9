Partial Public Class frmZaiKsHikakuShihonJoyokin
    Inherits Framework.UI.TreePageBase2

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtSonotaHaitoJunbiZenkihi
        '
        Me.txtSonotaHaitoJunbiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaHaitoJunbiZenkihi.Location = New System.Drawing.Point(712, 302)
        Me.txtSonotaHaitoJunbiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaHaitoJunbiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaHaitoJunbiZenkihi.Name = "txtSonotaHaitoJunbiZenkihi"
        Me.txtSonotaHaitoJunbiZenkihi.ReadOnly = True
        Me.txtSonotaHaitoJunbiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaHaitoJunbiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaHaitoJunbiZenkihi.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiZenkihi.TabIndex = 50
        Me.txtSonotaHaitoJunbiZenkihi.TabStop = False
        Me.txtSonotaHaitoJunbiZenkihi.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaHaitoJunbiZenkihi.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaHaitoJunbiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaHaitoJunbiSagaku
        '
        Me.txtSonotaHaitoJunbiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaHaitoJunbiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaHaitoJunbiSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaHaitoJunbiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaHaitoJunbiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaHaitoJunbiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaHaitoJunbiSagaku.Location = New System.Drawing.Point(557, 302)
        Me.txtSonotaHaitoJunbiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaHaitoJunbiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaHaitoJunbiSagaku.Name = "txtSonotaHaitoJunbiSagaku"
        Me.txtSonotaHaitoJunbiSagaku.ReadOnly = True
        Me.txtSonotaHaitoJunbiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaHaitoJunbiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaHaitoJunbiSagaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiSagaku.TabIndex = 49
        Me.txtSonotaHaitoJunbiSagaku.TabStop = False
        Me.txtSonotaHaitoJunbiSagaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaHaitoJunbiSagaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaHaitoJunbiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiHaitoJunbiKingaku
        '
        Me.txtSonotaZenkiHaitoJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiHaitoJunbiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaZenkiHaitoJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiHaitoJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiHaitoJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiHaitoJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiHaitoJunbiKingaku.Location = New System.Drawing.Point(402, 302)
        Me.txtSonotaZenkiHaitoJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiHaitoJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiHaitoJunbiKingaku.Name = "txtSonotaZenkiHaitoJunbiKingaku"
        Me.txtSonotaZenkiHaitoJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaZenkiHaitoJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiHaitoJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiHaitoJunbiKingaku.TabIndex = 48
        Me.txtSonotaZenkiHaitoJunbiKingaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaZenkiHaitoJunbiKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaZenkiHaitoJunbiKingaku.Value = Nothing
        '
        'txtSonotaTokiHaitoJunbiKingaku
        '
        Me.txtSonotaTokiHaitoJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiHaitoJunbiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokiHaitoJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiHaitoJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiHaitoJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiHaitoJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiHaitoJunbiKingaku.Location = New System.Drawing.Point(247, 302)
        Me.txtSonotaTokiHaitoJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiHaitoJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiHaitoJunbiKingaku.Name = "txtSonotaTokiHaitoJunbiKingaku"
        Me.txtSonotaTokiHaitoJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTokiHaitoJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiHaitoJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiHaitoJunbiKingaku.TabIndex = 47
        Me.txtSonotaTokiHaitoJunbiKingaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaTokiHaitoJunbiKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaTokiHaitoJunbiKingaku.Value = Nothing
        '
        'txtSonotaHaitoJunbiName
        '
        Me.txtSonotaHaitoJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaHaitoJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaHaitoJunbiName.Location = New System.Drawing.Point(14, 302)
        Me.txtSonotaHaitoJunbiName.MaxLength = 28
        Me.txtSonotaHaitoJunbiName.Name = "txtSonotaHaitoJunbiName"
        Me.txtSonotaHaitoJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaHaitoJunbiName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaHaitoJunbiName.TabIndex = 46
        Me.txtSonotaHaitoJunbiName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtSonotaAsshukuKanjoZenkihi
        '
        Me.txtSonotaAsshukuKanjoZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaAsshukuKanjoZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaAsshukuKanjoZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaAsshukuKanjoZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaAsshukuKanjoZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaAsshukuKanjoZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaAsshukuKanjoZenkihi.Location = New System.Drawing.Point(712, 279)
        Me.txtSonotaAsshukuKanjoZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaAsshukuKanjoZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaAsshukuKanjoZenkihi.Name = "txtSonotaAsshukuKanjoZenkihi"
        Me.txtSonotaAsshukuKanjoZenkihi.ReadOnly = True
        Me.txtSonotaAsshukuKanjoZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaAsshukuKanjoZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaAsshukuKanjoZenkihi.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoZenkihi.TabIndex = 45
        Me.txtSonotaAsshukuKanjoZenkihi.TabStop = False
        Me.txtSonotaAsshukuKanjoZenkihi.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaAsshukuKanjoZenkihi.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaAsshukuKanjoZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaAsshukuKanjoSagaku
        '
        Me.txtSonotaAsshukuKanjoSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaAsshukuKanjoSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaAsshukuKanjoSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaAsshukuKanjoSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaAsshukuKanjoSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaAsshukuKanjoSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaAsshukuKanjoSagaku.Location = New System.Drawing.Point(557, 279)
        Me.txtSonotaAsshukuKanjoSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaAsshukuKanjoSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaAsshukuKanjoSagaku.Name = "txtSonotaAsshukuKanjoSagaku"
        Me.txtSonotaAsshukuKanjoSagaku.ReadOnly = True
        Me.txtSonotaAsshukuKanjoSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaAsshukuKanjoSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaAsshukuKanjoSagaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoSagaku.TabIndex = 44
        Me.txtSonotaAsshukuKanjoSagaku.TabStop = False
        Me.txtSonotaAsshukuKanjoSagaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaAsshukuKanjoSagaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaAsshukuKanjoSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiAsshukuKanjoKingaku
        '
        Me.txtSonotaZenkiAsshukuKanjoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiAsshukuKanjoKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiAsshukuKanjoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Location = New System.Drawing.Point(402, 279)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiAsshukuKanjoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Name = "txtSonotaZenkiAsshukuKanjoKingaku"
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.TabIndex = 43
        Me.txtSonotaZenkiAsshukuKanjoKingaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.Value = Nothing
        '
        'txtSonotaTokiAsshukuKanjoKingaku
        '
        Me.txtSonotaTokiAsshukuKanjoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiAsshukuKanjoKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokiAsshukuKanjoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiAsshukuKanjoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiAsshukuKanjoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiAsshukuKanjoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiAsshukuKanjoKingaku.Location = New System.Drawing.Point(247, 279)
        Me.txtSonotaTokiAsshukuKanjoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiAsshukuKanjoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiAsshukuKanjoKingaku.Name = "txtSonotaTokiAsshukuKanjoKingaku"
        Me.txtSonotaTokiAsshukuKanjoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTokiAsshukuKanjoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiAsshukuKanjoKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiAsshukuKanjoKingaku.TabIndex = 42
        Me.txtSonotaTokiAsshukuKanjoKingaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaTokiAsshukuKanjoKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaTokiAsshukuKanjoKingaku.Value = Nothing
        '
        'txtSonotaAsshukuKanjoName
        '
        Me.txtSonotaAsshukuKanjoName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaAsshukuKanjoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaAsshukuKanjoName.Location = New System.Drawing.Point(14, 279)
        Me.txtSonotaAsshukuKanjoName.MaxLength = 28
        Me.txtSonotaAsshukuKanjoName.Name = "txtSonotaAsshukuKanjoName"
        Me.txtSonotaAsshukuKanjoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaAsshukuKanjoName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaAsshukuKanjoName.TabIndex = 41
        Me.txtSonotaAsshukuKanjoName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtSonotaKaikaeShisanZenkihi
        '
        Me.txtSonotaKaikaeShisanZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKaikaeShisanZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaKaikaeShisanZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKaikaeShisanZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaKaikaeShisanZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaikaeShisanZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaKaikaeShisanZenkihi.Location = New System.Drawing.Point(712, 256)
        Me.txtSonotaKaikaeShisanZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaKaikaeShisanZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaKaikaeShisanZenkihi.Name = "txtSonotaKaikaeShisanZenkihi"
        Me.txtSonotaKaikaeShisanZenkihi.ReadOnly = True
        Me.txtSonotaKaikaeShisanZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKaikaeShisanZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaKaikaeShisanZenkihi.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanZenkihi.TabIndex = 40
        Me.txtSonotaKaikaeShisanZenkihi.TabStop = False
        Me.txtSonotaKaikaeShisanZenkihi.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaKaikaeShisanZenkihi.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaKaikaeShisanZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaKaikaeShisanSagaku
        '
        Me.txtSonotaKaikaeShisanSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKaikaeShisanSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKaikaeShisanSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKaikaeShisanSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKaikaeShisanSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaikaeShisanSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKaikaeShisanSagaku.Location = New System.Drawing.Point(557, 256)
        Me.txtSonotaKaikaeShisanSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaKaikaeShisanSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaKaikaeShisanSagaku.Name = "txtSonotaKaikaeShisanSagaku"
        Me.txtSonotaKaikaeShisanSagaku.ReadOnly = True
        Me.txtSonotaKaikaeShisanSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKaikaeShisanSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaKaikaeShisanSagaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanSagaku.TabIndex = 39
        Me.txtSonotaKaikaeShisanSagaku.TabStop = False
        Me.txtSonotaKaikaeShisanSagaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaKaikaeShisanSagaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaKaikaeShisanSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiKaikaeShisanKingaku
        '
        Me.txtSonotaZenkiKaikaeShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiKaikaeShisanKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaZenkiKaikaeShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiKaikaeShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiKaikaeShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiKaikaeShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiKaikaeShisanKingaku.Location = New System.Drawing.Point(402, 256)
        Me.txtSonotaZenkiKaikaeShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiKaikaeShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiKaikaeShisanKingaku.Name = "txtSonotaZenkiKaikaeShisanKingaku"
        Me.txtSonotaZenkiKaikaeShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaZenkiKaikaeShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiKaikaeShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiKaikaeShisanKingaku.TabIndex = 38
        Me.txtSonotaZenkiKaikaeShisanKingaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaZenkiKaikaeShisanKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaZenkiKaikaeShisanKingaku.Value = Nothing
        '
        'txtSonotaTokiKaikaeShisanKingaku
        '
        Me.txtSonotaTokiKaikaeShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiKaikaeShisanKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokiKaikaeShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiKaikaeShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiKaikaeShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiKaikaeShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiKaikaeShisanKingaku.Location = New System.Drawing.Point(247, 256)
        Me.txtSonotaTokiKaikaeShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiKaikaeShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiKaikaeShisanKingaku.Name = "txtSonotaTokiKaikaeShisanKingaku"
        Me.txtSonotaTokiKaikaeShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTokiKaikaeShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiKaikaeShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiKaikaeShisanKingaku.TabIndex = 37
        Me.txtSonotaTokiKaikaeShisanKingaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaTokiKaikaeShisanKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaTokiKaikaeShisanKingaku.Value = Nothing
        '
        'txtSonotaKaikaeShisanName
        '
        Me.txtSonotaKaikaeShisanName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaikaeShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKaikaeShisanName.Location = New System.Drawing.Point(14, 256)
        Me.txtSonotaKaikaeShisanName.MaxLength = 28
        Me.txtSonotaKaikaeShisanName.Name = "txtSonotaKaikaeShisanName"
        Me.txtSonotaKaikaeShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKaikaeShisanName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaKaikaeShisanName.TabIndex = 36
        Me.txtSonotaKaikaeShisanName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtSonotaKoteiShisanZenkihi
        '
        Me.txtSonotaKoteiShisanZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKoteiShisanZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaKoteiShisanZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKoteiShisanZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaKoteiShisanZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)

    End Sub

End Class
