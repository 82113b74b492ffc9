Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku
        '
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Location = New System.Drawing.Point(402, 216)
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Name = "txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku"
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.TabIndex = 30
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiAsshukuKanjoTorikuzushiKingaku
        '
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Location = New System.Drawing.Point(247, 216)
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Name = "txtRiekiTokiAsshukuKanjoTorikuzushiKingaku"
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.TabIndex = 29
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiAsshukuKanjoTorikuzushiName
        '
        Me.txtRiekiAsshukuKanjoTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Location = New System.Drawing.Point(14, 216)
        Me.txtRiekiAsshukuKanjoTorikuzushiName.MaxLength = 28
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Name = "txtRiekiAsshukuKanjoTorikuzushiName"
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiAsshukuKanjoTorikuzushiName.TabIndex = 28
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Text = "　　圧縮特別勘定積立金取崩額"
        Me.txtRiekiAsshukuKanjoTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiKaikaeShisanTorikuzushiZenkihi
        '
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 193)
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Name = "txtRiekiKaikaeShisanTorikuzushiZenkihi"
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.TabIndex = 27
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiKaikaeShisanTorikuzushiSagaku
        '
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Location = New System.Drawing.Point(557, 193)
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Name = "txtRiekiKaikaeShisanTorikuzushiSagaku"
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.ReadOnly = True
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.TabIndex = 26
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.TabStop = False
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiKaikaeShisanTorikuzushiKingaku
        '
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Location = New System.Drawing.Point(402, 193)
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Name = "txtRiekiZenkiKaikaeShisanTorikuzushiKingaku"
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.TabIndex = 25
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiKaikaeShisanTorikuzushiKingaku
        '
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Location = New System.Drawing.Point(247, 193)
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Name = "txtRiekiTokiKaikaeShisanTorikuzushiKingaku"
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.TabIndex = 24
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiKaikaeShisanTorikuzushiName
        '
        Me.txtRiekiKaikaeShisanTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaikaeShisanTorikuzushiName.Location = New System.Drawing.Point(14, 193)
        Me.txtRiekiKaikaeShisanTorikuzushiName.MaxLength = 28
        Me.txtRiekiKaikaeShisanTorikuzushiName.Name = "txtRiekiKaikaeShisanTorikuzushiName"
        Me.txtRiekiKaikaeShisanTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKaikaeShisanTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiKaikaeShisanTorikuzushiName.TabIndex = 23
        Me.txtRiekiKaikaeShisanTorikuzushiName.Text = "　　買換資産圧縮積立金取崩額"
        Me.txtRiekiKaikaeShisanTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiKoteiShisanTorikuzushiZenkihi
        '
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 170)
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Name = "txtRiekiKoteiShisanTorikuzushiZenkihi"
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.TabIndex = 22
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiKoteiShisanTorikuzushiSagaku
        '
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Location = New System.Drawing.Point(557, 170)
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Name = "txtRiekiKoteiShisanTorikuzushiSagaku"
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.ReadOnly = True
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.TabIndex = 21
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.TabStop = False
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKoteiShisanTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiKoteiShisanTorikuzushiKingaku
        '
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Location = New System.Drawing.Point(402, 170)
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Name = "txtRiekiZenkiKoteiShisanTorikuzushiKingaku"
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.TabIndex = 20
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiKoteiShisanTorikuzushiKingaku
        '
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Location = New System.Drawing.Point(247, 170)
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Name = "txtRiekiTokiKoteiShisanTorikuzushiKingaku"
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.TabIndex = 19
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiKoteiShisanTorikuzushiName
        '
        Me.txtRiekiKoteiShisanTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKoteiShisanTorikuzushiName.Location = New System.Drawing.Point(14, 170)
        Me.txtRiekiKoteiShisanTorikuzushiName.MaxLength = 28
        Me.txtRiekiKoteiShisanTorikuzushiName.Name = "txtRiekiKoteiShisanTorikuzushiName"
        Me.txtRiekiKoteiShisanTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiKoteiShisanTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiKoteiShisanTorikuzushiName.TabIndex = 18
        Me.txtRiekiKoteiShisanTorikuzushiName.Text = "　　固定資産圧縮積立金取崩額"
        Me.txtRiekiKoteiShisanTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiTokuShokyakuTorikuzushiZenkihi
        '
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 147)
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Name = "txtRiekiTokuShokyakuTorikuzushiZenkihi"
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.TabIndex = 17
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiTokuShokyakuTorikuzushiSagaku
        '
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Location = New System.Drawing.Point(557, 147)
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Name = "txtRiekiTokuShokyakuTorikuzushiSagaku"
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.ReadOnly = True
    End Sub

End Class
