Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '''<summary>
    '''デザイナのサポートに必要なメソッドです。コードエディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.TabIndex = 44
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiBettoTsumitateTorikuzushiName
        '
        Me.txtRiekiBettoTsumitateTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiBettoTsumitateTorikuzushiName.Location = New System.Drawing.Point(14, 285)
        Me.txtRiekiBettoTsumitateTorikuzushiName.MaxLength = 28
        Me.txtRiekiBettoTsumitateTorikuzushiName.Name = "txtRiekiBettoTsumitateTorikuzushiName"
        Me.txtRiekiBettoTsumitateTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiBettoTsumitateTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiBettoTsumitateTorikuzushiName.TabIndex = 43
        Me.txtRiekiBettoTsumitateTorikuzushiName.Text = "　　　　　　別途積立金取崩額"
        Me.txtRiekiBettoTsumitateTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTaishokuKyufuTorikuzushiZenkihi
        '
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 262)
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Name = "txtRiekiTaishokuKyufuTorikuzushiZenkihi"
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.TabIndex = 42
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiTaishokuKyufuTorikuzushiSagaku
        '
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Location = New System.Drawing.Point(557, 262)
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Name = "txtRiekiTaishokuKyufuTorikuzushiSagaku"
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.ReadOnly = True
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.TabIndex = 41
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.TabStop = False
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku
        '
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Location = New System.Drawing.Point(402, 262)
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Name = "txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku"
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.TabIndex = 40
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiTaishokuKyufuTorikuzushiKingaku
        '
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Location = New System.Drawing.Point(247, 262)
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Name = "txtRiekiTokiTaishokuKyufuTorikuzushiKingaku"
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.TabIndex = 39
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTaishokuKyufuTorikuzushiName
        '
        Me.txtRiekiTaishokuKyufuTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Location = New System.Drawing.Point(14, 262)
        Me.txtRiekiTaishokuKyufuTorikuzushiName.MaxLength = 28
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Name = "txtRiekiTaishokuKyufuTorikuzushiName"
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiTaishokuKyufuTorikuzushiName.TabIndex = 38
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Text = "　　　　退職給付積立金取崩額"
        Me.txtRiekiTaishokuKyufuTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiHaitoJunbiTorikuzushiZenkihi
        '
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 239)
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Name = "txtRiekiHaitoJunbiTorikuzushiZenkihi"
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.TabIndex = 37
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiHaitoJunbiTorikuzushiSagaku
        '
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Location = New System.Drawing.Point(557, 239)
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Name = "txtRiekiHaitoJunbiTorikuzushiSagaku"
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.ReadOnly = True
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.TabIndex = 36
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.TabStop = False
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiHaitoJunbiTorikuzushiKingaku
        '
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Location = New System.Drawing.Point(402, 239)
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Name = "txtRiekiZenkiHaitoJunbiTorikuzushiKingaku"
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.TabIndex = 35
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiHaitoJunbiTorikuzushiKingaku
        '
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Location = New System.Drawing.Point(247, 239)
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Name = "txtRiekiTokiHaitoJunbiTorikuzushiKingaku"
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.TabIndex = 34
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiHaitoJunbiTorikuzushiName
        '
        Me.txtRiekiHaitoJunbiTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiHaitoJunbiTorikuzushiName.Location = New System.Drawing.Point(14, 239)
        Me.txtRiekiHaitoJunbiTorikuzushiName.MaxLength = 28
        Me.txtRiekiHaitoJunbiTorikuzushiName.Name = "txtRiekiHaitoJunbiTorikuzushiName"
        Me.txtRiekiHaitoJunbiTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiHaitoJunbiTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiHaitoJunbiTorikuzushiName.TabIndex = 33
        Me.txtRiekiHaitoJunbiTorikuzushiName.Text = "　　　　配当準備積立金取崩額"
        Me.txtRiekiHaitoJunbiTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiAsshukuKanjoTorikuzushiZenkihi
        '
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 216)
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Name = "txtRiekiAsshukuKanjoTorikuzushiZenkihi"
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.TabIndex = 32
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiAsshukuKanjoTorikuzushiSagaku
        '
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Location = New System.Drawing.Point(557, 216)
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Name = "txtRiekiAsshukuKanjoTorikuzushiSagaku"
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.ReadOnly = True
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.TabIndex = 31
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.TabStop = False
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku
        '
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Location = New System.Drawing.Point(402, 216)
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.Name = "txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku"
    End Sub

End Class
