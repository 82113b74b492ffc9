Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtRiekiRiekiJunbiZenkihi
        '
        Me.txtRiekiRiekiJunbiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiRiekiJunbiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiRiekiJunbiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiRiekiJunbiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiRiekiJunbiZenkihi.Location = New System.Drawing.Point(712, 372)
        Me.txtRiekiRiekiJunbiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiRiekiJunbiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiRiekiJunbiZenkihi.Name = "txtRiekiRiekiJunbiZenkihi"
        Me.txtRiekiRiekiJunbiZenkihi.ReadOnly = True
        Me.txtRiekiRiekiJunbiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiRiekiJunbiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiRiekiJunbiZenkihi.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiZenkihi.TabIndex = 58
        Me.txtRiekiRiekiJunbiZenkihi.TabStop = False
        Me.txtRiekiRiekiJunbiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiRiekiJunbiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiRiekiJunbiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiRiekiJunbiSagaku
        '
        Me.txtRiekiRiekiJunbiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiRiekiJunbiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiRiekiJunbiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiRiekiJunbiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiRiekiJunbiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiRiekiJunbiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiRiekiJunbiSagaku.Location = New System.Drawing.Point(557, 372)
        Me.txtRiekiRiekiJunbiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiRiekiJunbiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiRiekiJunbiSagaku.Name = "txtRiekiRiekiJunbiSagaku"
        Me.txtRiekiRiekiJunbiSagaku.ReadOnly = True
        Me.txtRiekiRiekiJunbiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiRiekiJunbiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiRiekiJunbiSagaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiSagaku.TabIndex = 57
        Me.txtRiekiRiekiJunbiSagaku.TabStop = False
        Me.txtRiekiRiekiJunbiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiRiekiJunbiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiRiekiJunbiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiRiekiJunbiKingaku
        '
        Me.txtRiekiZenkiRiekiJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiRiekiJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiRiekiJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiRiekiJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiRiekiJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiRiekiJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiRiekiJunbiKingaku.Location = New System.Drawing.Point(402, 372)
        Me.txtRiekiZenkiRiekiJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiRiekiJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiRiekiJunbiKingaku.Name = "txtRiekiZenkiRiekiJunbiKingaku"
        Me.txtRiekiZenkiRiekiJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiZenkiRiekiJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiRiekiJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiRiekiJunbiKingaku.TabIndex = 56
        Me.txtRiekiZenkiRiekiJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiRiekiJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiZenkiRiekiJunbiKingaku.Value = Nothing
        '
        'txtRiekiTokiRiekiJunbiKingaku
        '
        Me.txtRiekiTokiRiekiJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiRiekiJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiRiekiJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiRiekiJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiRiekiJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiRiekiJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiRiekiJunbiKingaku.Location = New System.Drawing.Point(247, 372)
        Me.txtRiekiTokiRiekiJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiRiekiJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiRiekiJunbiKingaku.Name = "txtRiekiTokiRiekiJunbiKingaku"
        Me.txtRiekiTokiRiekiJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiTokiRiekiJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiRiekiJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiRiekiJunbiKingaku.TabIndex = 55
        Me.txtRiekiTokiRiekiJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiRiekiJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiTokiRiekiJunbiKingaku.Value = Nothing
        '
        'txtRiekiRiekiJunbiName
        '
        Me.txtRiekiRiekiJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiRiekiJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiRiekiJunbiName.Location = New System.Drawing.Point(14, 372)
        Me.txtRiekiRiekiJunbiName.MaxLength = 28
        Me.txtRiekiRiekiJunbiName.Name = "txtRiekiRiekiJunbiName"
        Me.txtRiekiRiekiJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiRiekiJunbiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiRiekiJunbiName.TabIndex = 54
        Me.txtRiekiRiekiJunbiName.Text = "　　　　　　　　　利益準備金"
        Me.txtRiekiRiekiJunbiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiBunshoNaiyo
        '
        Me.txtRiekiBunshoNaiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBunshoNaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBunshoNaiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiBunshoNaiyo.Location = New System.Drawing.Point(14, 343)
        Me.txtRiekiBunshoNaiyo.MaxLength = 40
        Me.txtRiekiBunshoNaiyo.Name = "txtRiekiBunshoNaiyo"
        Me.txtRiekiBunshoNaiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiBunshoNaiyo.Size = New System.Drawing.Size(330, 24)
        Me.txtRiekiBunshoNaiyo.TabIndex = 53
        Me.txtRiekiBunshoNaiyo.Text = "　　　　　これを下記の通りに処分する。"
        Me.txtRiekiBunshoNaiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTotalZenkihi
        '
        Me.txtRiekiTotalZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTotalZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiTotalZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTotalZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTotalZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTotalZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTotalZenkihi.Location = New System.Drawing.Point(712, 314)
        Me.txtRiekiTotalZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiTotalZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiTotalZenkihi.Name = "txtRiekiTotalZenkihi"
        Me.txtRiekiTotalZenkihi.ReadOnly = True
        Me.txtRiekiTotalZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiTotalZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiTotalZenkihi.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalZenkihi.TabIndex = 52
        Me.txtRiekiTotalZenkihi.TabStop = False
        Me.txtRiekiTotalZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTotalZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiTotalZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiTotalSagaku
        '
        Me.txtRiekiTotalSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTotalSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTotalSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTotalSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTotalSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTotalSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTotalSagaku.Location = New System.Drawing.Point(557, 314)
        Me.txtRiekiTotalSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTotalSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTotalSagaku.Name = "txtRiekiTotalSagaku"
        Me.txtRiekiTotalSagaku.ReadOnly = True
        Me.txtRiekiTotalSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiTotalSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTotalSagaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalSagaku.TabIndex = 51
        Me.txtRiekiTotalSagaku.TabStop = False
        Me.txtRiekiTotalSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTotalSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiTotalSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiTotalKingaku
        '
        Me.txtRiekiZenkiTotalKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiZenkiTotalKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiTotalKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiTotalKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiTotalKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTotalKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiTotalKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiTotalKingaku.Location = New System.Drawing.Point(402, 314)
        Me.txtRiekiZenkiTotalKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiTotalKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiTotalKingaku.Name = "txtRiekiZenkiTotalKingaku"
        Me.txtRiekiZenkiTotalKingaku.ReadOnly = True
        Me.txtRiekiZenkiTotalKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiZenkiTotalKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiTotalKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTotalKingaku.TabIndex = 50
        Me.txtRiekiZenkiTotalKingaku.TabStop = False
        Me.txtRiekiZenkiTotalKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiTotalKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiZenkiTotalKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiTokiTotalKingaku
        '
        Me.txtRiekiTokiTotalKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokiTotalKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiTotalKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiTotalKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiTotalKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTotalKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiTotalKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiTotalKingaku.Location = New System.Drawing.Point(247, 314)
        Me.txtRiekiTokiTotalKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiTotalKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiTotalKingaku.Name = "txtRiekiTokiTotalKingaku"
        Me.txtRiekiTokiTotalKingaku.ReadOnly = True
        Me.txtRiekiTokiTotalKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiTokiTotalKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiTotalKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTotalKingaku.TabIndex = 49
        Me.txtRiekiTokiTotalKingaku.TabStop = False
        Me.txtRiekiTokiTotalKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiTotalKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiTokiTotalKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiTotalName
        '
        Me.txtRiekiTotalName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTotalName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTotalName.Location = New System.Drawing.Point(14, 314)
        Me.txtRiekiTotalName.MaxLength = 28
        Me.txtRiekiTotalName.Name = "txtRiekiTotalName"
        Me.txtRiekiTotalName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiTotalName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiTotalName.TabIndex = 48
        Me.txtRiekiTotalName.Text = "　　　　　　　　合　　　　計"
        Me.txtRiekiTotalName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiBettoTsumitateTorikuzushiZenkihi
        '
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 285)
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Name = "txtRiekiBettoTsumitateTorikuzushiZenkihi"
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.TabIndex = 47
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiBettoTsumitateTorikuzushiSagaku
        '
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Location = New System.Drawing.Point(557, 285)
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Name = "txtRiekiBettoTsumitateTorikuzushiSagaku"
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.ReadOnly = True
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.TabIndex = 46
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.TabStop = False
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiBettoTsumitateTorikuzushiKingaku
        '
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Location = New System.Drawing.Point(402, 285)
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Name = "txtRiekiZenkiBettoTsumitateTorikuzushiKingaku"
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinSteps.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.TabIndex = 45
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiBettoTsumitateTorikuzushiKingaku
        '
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Location = New System.Drawing.Point(247, 285)
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Name = "txtRiekiTokiBettoTsumitateTorikuzushiKingaku"
    End Sub

End Class
