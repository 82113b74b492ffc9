Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtRiekiTaishokuKyufuZenkihi
        '
        Me.txtRiekiTaishokuKyufuZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTaishokuKyufuZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTaishokuKyufuZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiTaishokuKyufuSagaku
        '
        Me.txtRiekiTaishokuKyufuSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTaishokuKyufuSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTaishokuKyufuSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiTaishokuKyufuSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTaishokuKyufuSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTaishokuKyufuSagaku.Location = New System.Drawing.Point(557, 579)
        Me.txtRiekiTaishokuKyufuSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTaishokuKyufuSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTaishokuKyufuSagaku.Name = "txtRiekiTaishokuKyufuSagaku"
        Me.txtRiekiTaishokuKyufuSagaku.ReadOnly = True
        Me.txtRiekiTaishokuKyufuSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTaishokuKyufuSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTaishokuKyufuSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuSagaku.TabIndex = 102
        Me.txtRiekiTaishokuKyufuSagaku.TabStop = False
        Me.txtRiekiTaishokuKyufuSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTaishokuKyufuSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTaishokuKyufuSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiTaishokuKyufuKingaku
        '
        Me.txtRiekiZenkiTaishokuKyufuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiTaishokuKyufuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiZenkiTaishokuKyufuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiTaishokuKyufuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Location = New System.Drawing.Point(402, 579)
        Me.txtRiekiZenkiTaishokuKyufuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiTaishokuKyufuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Name = "txtRiekiZenkiTaishokuKyufuKingaku"
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTaishokuKyufuKingaku.TabIndex = 101
        Me.txtRiekiZenkiTaishokuKyufuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiTaishokuKyufuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiTaishokuKyufuKingaku.Value = Nothing
        '
        'txtRiekiTokiTaishokuKyufuKingaku
        '
        Me.txtRiekiTokiTaishokuKyufuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiTaishokuKyufuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiTokiTaishokuKyufuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiTaishokuKyufuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTaishokuKyufuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiTaishokuKyufuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiTaishokuKyufuKingaku.Location = New System.Drawing.Point(247, 579)
        Me.txtRiekiTokiTaishokuKyufuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiTaishokuKyufuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiTaishokuKyufuKingaku.Name = "txtRiekiTokiTaishokuKyufuKingaku"
        Me.txtRiekiTokiTaishokuKyufuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiTaishokuKyufuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiTaishokuKyufuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTaishokuKyufuKingaku.TabIndex = 100
        Me.txtRiekiTokiTaishokuKyufuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiTaishokuKyufuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiTaishokuKyufuKingaku.Value = Nothing
        '
        'txtRiekiTaishokuKyufuName
        '
        Me.txtRiekiTaishokuKyufuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTaishokuKyufuName.Location = New System.Drawing.Point(14, 579)
        Me.txtRiekiTaishokuKyufuName.MaxLength = 28
        Me.txtRiekiTaishokuKyufuName.Name = "txtRiekiTaishokuKyufuName"
        Me.txtRiekiTaishokuKyufuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTaishokuKyufuName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiTaishokuKyufuName.TabIndex = 99
        Me.txtRiekiTaishokuKyufuName.Text = "　　　　　　　退職給付積立金"
        Me.txtRiekiTaishokuKyufuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiHaitoJunbiZenkihi
        '
        Me.txtRiekiHaitoJunbiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiHaitoJunbiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiHaitoJunbiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiHaitoJunbiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiHaitoJunbiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiHaitoJunbiZenkihi.Location = New System.Drawing.Point(712, 556)
        Me.txtRiekiHaitoJunbiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiHaitoJunbiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiHaitoJunbiZenkihi.Name = "txtRiekiHaitoJunbiZenkihi"
        Me.txtRiekiHaitoJunbiZenkihi.ReadOnly = True
        Me.txtRiekiHaitoJunbiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiHaitoJunbiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiHaitoJunbiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiZenkihi.TabIndex = 98
        Me.txtRiekiHaitoJunbiZenkihi.TabStop = False
        Me.txtRiekiHaitoJunbiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiHaitoJunbiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiHaitoJunbiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiHaitoJunbiSagaku
        '
        Me.txtRiekiHaitoJunbiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiHaitoJunbiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiHaitoJunbiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiHaitoJunbiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiHaitoJunbiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiHaitoJunbiSagaku.Location = New System.Drawing.Point(557, 556)
        Me.txtRiekiHaitoJunbiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiHaitoJunbiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiHaitoJunbiSagaku.Name = "txtRiekiHaitoJunbiSagaku"
        Me.txtRiekiHaitoJunbiSagaku.ReadOnly = True
        Me.txtRiekiHaitoJunbiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiHaitoJunbiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiHaitoJunbiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiSagaku.TabIndex = 97
        Me.txtRiekiHaitoJunbiSagaku.TabStop = False
        Me.txtRiekiHaitoJunbiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiHaitoJunbiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiHaitoJunbiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiHaitoJunbiKingaku
        '
        Me.txtRiekiZenkiHaitoJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiHaitoJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiZenkiHaitoJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiHaitoJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiHaitoJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiHaitoJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiHaitoJunbiKingaku.Location = New System.Drawing.Point(402, 556)
        Me.txtRiekiZenkiHaitoJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiHaitoJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiHaitoJunbiKingaku.Name = "txtRiekiZenkiHaitoJunbiKingaku"
        Me.txtRiekiZenkiHaitoJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiHaitoJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiHaitoJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiHaitoJunbiKingaku.TabIndex = 96
        Me.txtRiekiZenkiHaitoJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiHaitoJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiHaitoJunbiKingaku.Value = Nothing
        '
        'txtRiekiTokiHaitoJunbiKingaku
        '
        Me.txtRiekiTokiHaitoJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiHaitoJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiTokiHaitoJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiHaitoJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiHaitoJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiHaitoJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiHaitoJunbiKingaku.Location = New System.Drawing.Point(247, 556)
        Me.txtRiekiTokiHaitoJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiHaitoJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiHaitoJunbiKingaku.Name = "txtRiekiTokiHaitoJunbiKingaku"
        Me.txtRiekiTokiHaitoJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiHaitoJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiHaitoJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiHaitoJunbiKingaku.TabIndex = 95
        Me.txtRiekiTokiHaitoJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiHaitoJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiHaitoJunbiKingaku.Value = Nothing
        '
        'txtRiekiHaitoJunbiName
        '
        Me.txtRiekiHaitoJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiHaitoJunbiName.Location = New System.Drawing.Point(14, 556)
        Me.txtRiekiHaitoJunbiName.MaxLength = 28
        Me.txtRiekiHaitoJunbiName.Name = "txtRiekiHaitoJunbiName"
        Me.txtRiekiHaitoJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiHaitoJunbiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiHaitoJunbiName.TabIndex = 94
        Me.txtRiekiHaitoJunbiName.Text = "　　　　　　　配当準備積立金"
        Me.txtRiekiHaitoJunbiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiAsshukuKanjoZenkihi
        '
        Me.txtRiekiAsshukuKanjoZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiAsshukuKanjoZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiAsshukuKanjoZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiAsshukuKanjoZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiAsshukuKanjoZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiAsshukuKanjoZenkihi.Location = New System.Drawing.Point(712, 533)
        Me.txtRiekiAsshukuKanjoZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiAsshukuKanjoZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiAsshukuKanjoZenkihi.Name = "txtRiekiAsshukuKanjoZenkihi"
        Me.txtRiekiAsshukuKanjoZenkihi.ReadOnly = True
        Me.txtRiekiAsshukuKanjoZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiAsshukuKanjoZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiAsshukuKanjoZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoZenkihi.TabIndex = 93
        Me.txtRiekiAsshukuKanjoZenkihi.TabStop = False
        Me.txtRiekiAsshukuKanjoZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiAsshukuKanjoZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiAsshukuKanjoZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiAsshukuKanjoSagaku
        '
        Me.txtRiekiAsshukuKanjoSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiAsshukuKanjoSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiAsshukuKanjoSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiAsshukuKanjoSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiAsshukuKanjoSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiAsshukuKanjoSagaku.Location = New System.Drawing.Point(557, 533)
        Me.txtRiekiAsshukuKanjoSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiAsshukuKanjoSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiAsshukuKanjoSagaku.Name = "txtRiekiAsshukuKanjoSagaku"
        Me.txtRiekiAsshukuKanjoSagaku.ReadOnly = True
        Me.txtRiekiAsshukuKanjoSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiAsshukuKanjoSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiAsshukuKanjoSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoSagaku.TabIndex = 92
        Me.txtRiekiAsshukuKanjoSagaku.TabStop = False
        Me.txtRiekiAsshukuKanjoSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiAsshukuKanjoSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiAsshukuKanjoSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiAsshukuKanjoKingaku
        '
        Me.txtRiekiZenkiAsshukuKanjoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiAsshukuKanjoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiZenkiAsshukuKanjoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiAsshukuKanjoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Location = New System.Drawing.Point(402, 533)
        Me.txtRiekiZenkiAsshukuKanjoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiAsshukuKanjoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Name = "txtRiekiZenkiAsshukuKanjoKingaku"
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiAsshukuKanjoKingaku.TabIndex = 91
        Me.txtRiekiZenkiAsshukuKanjoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiAsshukuKanjoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiAsshukuKanjoKingaku.Value = Nothing
        '
        'txtRiekiTokiAsshukuKanjoKingaku
        '
        Me.txtRiekiTokiAsshukuKanjoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiAsshukuKanjoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiTokiAsshukuKanjoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiAsshukuKanjoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiAsshukuKanjoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiAsshukuKanjoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiAsshukuKanjoKingaku.Location = New System.Drawing.Point(247, 533)
        Me.txtRiekiTokiAsshukuKanjoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiAsshukuKanjoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiAsshukuKanjoKingaku.Name = "txtRiekiTokiAsshukuKanjoKingaku"
        Me.txtRiekiTokiAsshukuKanjoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiAsshukuKanjoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiAsshukuKanjoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiAsshukuKanjoKingaku.TabIndex = 90
        Me.txtRiekiTokiAsshukuKanjoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiAsshukuKanjoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiAsshukuKanjoKingaku.Value = Nothing
        '
        'txtRiekiAsshukuKanjoName
        '
        Me.txtRiekiAsshukuKanjoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiAsshukuKanjoName.Location = New System.Drawing.Point(14, 533)
        Me.txtRiekiAsshukuKanjoName.MaxLength = 28
        Me.txtRiekiAsshukuKanjoName.Name = "txtRiekiAsshukuKanjoName"
        Me.txtRiekiAsshukuKanjoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiAsshukuKanjoName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiAsshukuKanjoName.TabIndex = 89
        Me.txtRiekiAsshukuKanjoName.Text = "　　　　　圧縮特別勘定積立金"
        Me.txtRiekiAsshukuKanjoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiKaikaeShisanZenkihi
        '
        Me.txtRiekiKaikaeShisanZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaikaeShisanZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKaikaeShisanZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtRiekiKaikaeShisanZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKaikaeShisanZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKaikaeShisanZenkihi.Location = New System.Drawing.Point(712, 510)
        Me.txtRiekiKaikaeShisanZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiKaikaeShisanZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiKaikaeShisanZenkihi.Name = "txtRiekiKaikaeShisanZenkihi"
        Me.txtRiekiKaikaeShisanZenkihi.ReadOnly = True
    End Sub

End Class
