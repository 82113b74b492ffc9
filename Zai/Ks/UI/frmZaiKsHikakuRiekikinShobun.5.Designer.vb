Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtRiekiKaikaeShisanZenkihi
        '
        Me.txtRiekiKaikaeShisanZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKaikaeShisanZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKaikaeShisanZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiKaikaeShisanZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanZenkihi.TabIndex = 88
        Me.txtRiekiKaikaeShisanZenkihi.TabStop = False
        Me.txtRiekiKaikaeShisanZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiKaikaeShisanZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKaikaeShisanZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiKaikaeShisanSagaku
        '
        Me.txtRiekiKaikaeShisanSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaikaeShisanSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaikaeShisanSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiKaikaeShisanSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaikaeShisanSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaikaeShisanSagaku.Location = New System.Drawing.Point(557, 510)
        Me.txtRiekiKaikaeShisanSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaikaeShisanSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaikaeShisanSagaku.Name = "txtRiekiKaikaeShisanSagaku"
        Me.txtRiekiKaikaeShisanSagaku.ReadOnly = True
        Me.txtRiekiKaikaeShisanSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKaikaeShisanSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaikaeShisanSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanSagaku.TabIndex = 87
        Me.txtRiekiKaikaeShisanSagaku.TabStop = False
        Me.txtRiekiKaikaeShisanSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiKaikaeShisanSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKaikaeShisanSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiKaikaeShisanKingaku
        '
        Me.txtRiekiZenkiKaikaeShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiKaikaeShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiZenkiKaikaeShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiKaikaeShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaikaeShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiKaikaeShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKaikaeShisanKingaku.Location = New System.Drawing.Point(402, 510)
        Me.txtRiekiZenkiKaikaeShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiKaikaeShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiKaikaeShisanKingaku.Name = "txtRiekiZenkiKaikaeShisanKingaku"
        Me.txtRiekiZenkiKaikaeShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiKaikaeShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiKaikaeShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaikaeShisanKingaku.TabIndex = 86
        Me.txtRiekiZenkiKaikaeShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiZenkiKaikaeShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiKaikaeShisanKingaku.Value = Nothing
        '
        'txtRiekiTokiKaikaeShisanKingaku
        '
        Me.txtRiekiTokiKaikaeShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiKaikaeShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiTokiKaikaeShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiKaikaeShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaikaeShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiKaikaeShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKaikaeShisanKingaku.Location = New System.Drawing.Point(247, 510)
        Me.txtRiekiTokiKaikaeShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiKaikaeShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiKaikaeShisanKingaku.Name = "txtRiekiTokiKaikaeShisanKingaku"
        Me.txtRiekiTokiKaikaeShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiKaikaeShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiKaikaeShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaikaeShisanKingaku.TabIndex = 85
        Me.txtRiekiTokiKaikaeShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiTokiKaikaeShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiKaikaeShisanKingaku.Value = Nothing
        '
        'txtRiekiKaikaeShisanName
        '
        Me.txtRiekiKaikaeShisanName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaikaeShisanName.Location = New System.Drawing.Point(14, 510)
        Me.txtRiekiKaikaeShisanName.MaxLength = 28
        Me.txtRiekiKaikaeShisanName.Name = "txtRiekiKaikaeShisanName"
        Me.txtRiekiKaikaeShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKaikaeShisanName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiKaikaeShisanName.TabIndex = 84
        Me.txtRiekiKaikaeShisanName.Text = "　　　　　買換資産圧縮積立金"
        Me.txtRiekiKaikaeShisanName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiKoteiShisanZenkihi
        '
        Me.txtRiekiKoteiShisanZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKoteiShisanZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKoteiShisanZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiKoteiShisanZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKoteiShisanZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKoteiShisanZenkihi.Location = New System.Drawing.Point(712, 487)
        Me.txtRiekiKoteiShisanZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiKoteiShisanZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiKoteiShisanZenkihi.Name = "txtRiekiKoteiShisanZenkihi"
        Me.txtRiekiKoteiShisanZenkihi.ReadOnly = True
        Me.txtRiekiKoteiShisanZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKoteiShisanZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiKoteiShisanZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanZenkihi.TabIndex = 83
        Me.txtRiekiKoteiShisanZenkihi.TabStop = False
        Me.txtRiekiKoteiShisanZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiKoteiShisanZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKoteiShisanZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiKoteiShisanSagaku
        '
        Me.txtRiekiKoteiShisanSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKoteiShisanSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKoteiShisanSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiKoteiShisanSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKoteiShisanSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKoteiShisanSagaku.Location = New System.Drawing.Point(557, 487)
        Me.txtRiekiKoteiShisanSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKoteiShisanSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKoteiShisanSagaku.Name = "txtRiekiKoteiShisanSagaku"
        Me.txtRiekiKoteiShisanSagaku.ReadOnly = True
        Me.txtRiekiKoteiShisanSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKoteiShisanSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKoteiShisanSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanSagaku.TabIndex = 82
        Me.txtRiekiKoteiShisanSagaku.TabStop = False
        Me.txtRiekiKoteiShisanSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiKoteiShisanSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKoteiShisanSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiKoteiShisanKingaku
        '
        Me.txtRiekiZenkiKoteiShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiKoteiShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiZenkiKoteiShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiKoteiShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKoteiShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiKoteiShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKoteiShisanKingaku.Location = New System.Drawing.Point(402, 487)
        Me.txtRiekiZenkiKoteiShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiKoteiShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiKoteiShisanKingaku.Name = "txtRiekiZenkiKoteiShisanKingaku"
        Me.txtRiekiZenkiKoteiShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiKoteiShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiKoteiShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKoteiShisanKingaku.TabIndex = 81
        Me.txtRiekiZenkiKoteiShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiZenkiKoteiShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiKoteiShisanKingaku.Value = Nothing
        '
        'txtRiekiTokiKoteiShisanKingaku
        '
        Me.txtRiekiTokiKoteiShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiKoteiShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiTokiKoteiShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiKoteiShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKoteiShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiKoteiShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKoteiShisanKingaku.Location = New System.Drawing.Point(247, 487)
        Me.txtRiekiTokiKoteiShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiKoteiShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiKoteiShisanKingaku.Name = "txtRiekiTokiKoteiShisanKingaku"
        Me.txtRiekiTokiKoteiShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiKoteiShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiKoteiShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKoteiShisanKingaku.TabIndex = 80
        Me.txtRiekiTokiKoteiShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiTokiKoteiShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiKoteiShisanKingaku.Value = Nothing
        '
        'txtRiekiKoteiShisanName
        '
        Me.txtRiekiKoteiShisanName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKoteiShisanName.Location = New System.Drawing.Point(14, 487)
        Me.txtRiekiKoteiShisanName.MaxLength = 28
        Me.txtRiekiKoteiShisanName.Name = "txtRiekiKoteiShisanName"
        Me.txtRiekiKoteiShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKoteiShisanName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiKoteiShisanName.TabIndex = 79
        Me.txtRiekiKoteiShisanName.Text = "　　　　　固定資産圧縮積立金"
        Me.txtRiekiKoteiShisanName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiTokuShokyakuZenkihi
        '
        Me.txtRiekiTokuShokyakuZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokuShokyakuZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiTokuShokyakuZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiTokuShokyakuZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTokuShokyakuZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTokuShokyakuZenkihi.Location = New System.Drawing.Point(712, 464)
        Me.txtRiekiTokuShokyakuZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiTokuShokyakuZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiTokuShokyakuZenkihi.Name = "txtRiekiTokuShokyakuZenkihi"
        Me.txtRiekiTokuShokyakuZenkihi.ReadOnly = True
        Me.txtRiekiTokuShokyakuZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokuShokyakuZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiTokuShokyakuZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuZenkihi.TabIndex = 78
        Me.txtRiekiTokuShokyakuZenkihi.TabStop = False
        Me.txtRiekiTokuShokyakuZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiTokuShokyakuZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokuShokyakuZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiTokuShokyakuSagaku
        '
        Me.txtRiekiTokuShokyakuSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokuShokyakuSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokuShokyakuSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiTokuShokyakuSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokuShokyakuSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokuShokyakuSagaku.Location = New System.Drawing.Point(557, 464)
        Me.txtRiekiTokuShokyakuSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokuShokyakuSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokuShokyakuSagaku.Name = "txtRiekiTokuShokyakuSagaku"
        Me.txtRiekiTokuShokyakuSagaku.ReadOnly = True
        Me.txtRiekiTokuShokyakuSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokuShokyakuSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokuShokyakuSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuSagaku.TabIndex = 77
        Me.txtRiekiTokuShokyakuSagaku.TabStop = False
        Me.txtRiekiTokuShokyakuSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiTokuShokyakuSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokuShokyakuSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiTokuShokyakuKingaku
        '
        Me.txtRiekiZenkiTokuShokyakuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiTokuShokyakuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiZenkiTokuShokyakuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiTokuShokyakuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTokuShokyakuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiTokuShokyakuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiTokuShokyakuKingaku.Location = New System.Drawing.Point(402, 464)
        Me.txtRiekiZenkiTokuShokyakuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiTokuShokyakuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiTokuShokyakuKingaku.Name = "txtRiekiZenkiTokuShokyakuKingaku"
        Me.txtRiekiZenkiTokuShokyakuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiTokuShokyakuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiTokuShokyakuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTokuShokyakuKingaku.TabIndex = 76
        Me.txtRiekiZenkiTokuShokyakuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiZenkiTokuShokyakuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiTokuShokyakuKingaku.Value = Nothing
        '
        'txtRiekiTokiTokuShokyakuKingaku
        '
        Me.txtRiekiTokiTokuShokyakuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiTokuShokyakuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiTokiTokuShokyakuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiTokuShokyakuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTokuShokyakuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiTokuShokyakuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiTokuShokyakuKingaku.Location = New System.Drawing.Point(247, 464)
        Me.txtRiekiTokiTokuShokyakuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiTokuShokyakuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiTokuShokyakuKingaku.Name = "txtRiekiTokiTokuShokyakuKingaku"
        Me.txtRiekiTokiTokuShokyakuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiTokuShokyakuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiTokuShokyakuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTokuShokyakuKingaku.TabIndex = 75
        Me.txtRiekiTokiTokuShokyakuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtRiekiTokiTokuShokyakuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiTokuShokyakuKingaku.Value = Nothing
        '
        'txtRiekiTokuShokyakuName
        '
        Me.txtRiekiTokuShokyakuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTokuShokyakuName.Location = New System.Drawing.Point(14, 464)
        Me.txtRiekiTokuShokyakuName.MaxLength = 28
        Me.txtRiekiTokuShokyakuName.Name = "txtRiekiTokuShokyakuName"
        Me.txtRiekiTokuShokyakuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokuShokyakuName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiTokuShokyakuName.TabIndex = 74
        Me.txtRiekiTokuShokyakuName.Text = "　　　　　　　特別償却準備金"
        Me.txtRiekiTokuShokyakuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiKaigaiToshiZenkihi
        '
        Me.txtRiekiKaigaiToshiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaigaiToshiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKaigaiToshiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRiekiKaigaiToshiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKaigaiToshiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
    End Sub

End Class
