Partial Public Class frmZaiKsHikakuRiekikinShobun

    Inherits Framework.UI.TreePageBase2

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtRiekiKaigaiToshiZenkihi
        '
        Me.txtRiekiKaigaiToshiZenkihi.Location = New System.Drawing.Point(712, 441)
        Me.txtRiekiKaigaiToshiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiKaigaiToshiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiKaigaiToshiZenkihi.Name = "txtRiekiKaigaiToshiZenkihi"
        Me.txtRiekiKaigaiToshiZenkihi.ReadOnly = True
        Me.txtRiekiKaigaiToshiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiKaigaiToshiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiKaigaiToshiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiZenkihi.TabIndex = 73
        Me.txtRiekiKaigaiToshiZenkihi.TabStop = False
        Me.txtRiekiKaigaiToshiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiKaigaiToshiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKaigaiToshiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiKaigaiToshiSagaku
        '
        Me.txtRiekiKaigaiToshiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaigaiToshiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaigaiToshiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiKaigaiToshiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaigaiToshiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaigaiToshiSagaku.Location = New System.Drawing.Point(557, 441)
        Me.txtRiekiKaigaiToshiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaigaiToshiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaigaiToshiSagaku.Name = "txtRiekiKaigaiToshiSagaku"
        Me.txtRiekiKaigaiToshiSagaku.ReadOnly = True
        Me.txtRiekiKaigaiToshiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiKaigaiToshiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaigaiToshiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiSagaku.TabIndex = 72
        Me.txtRiekiKaigaiToshiSagaku.TabStop = False
        Me.txtRiekiKaigaiToshiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiKaigaiToshiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKaigaiToshiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiKaigaiToshiKingaku
        '
        Me.txtRiekiZenkiKaigaiToshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiKaigaiToshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiZenkiKaigaiToshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiKaigaiToshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaigaiToshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiKaigaiToshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKaigaiToshiKingaku.Location = New System.Drawing.Point(402, 441)
        Me.txtRiekiZenkiKaigaiToshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiKaigaiToshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiKaigaiToshiKingaku.Name = "txtRiekiZenkiKaigaiToshiKingaku"
        Me.txtRiekiZenkiKaigaiToshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiZenkiKaigaiToshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiKaigaiToshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaigaiToshiKingaku.TabIndex = 71
        Me.txtRiekiZenkiKaigaiToshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiKaigaiToshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiZenkiKaigaiToshiKingaku.Value = Nothing
        '
        'txtRiekiTokiKaigaiToshiKingaku
        '
        Me.txtRiekiTokiKaigaiToshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiKaigaiToshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiTokiKaigaiToshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiKaigaiToshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaigaiToshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiKaigaiToshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKaigaiToshiKingaku.Location = New System.Drawing.Point(247, 441)
        Me.txtRiekiTokiKaigaiToshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiKaigaiToshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiKaigaiToshiKingaku.Name = "txtRiekiTokiKaigaiToshiKingaku"
        Me.txtRiekiTokiKaigaiToshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokiKaigaiToshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiKaigaiToshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaigaiToshiKingaku.TabIndex = 70
        Me.txtRiekiTokiKaigaiToshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiKaigaiToshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokiKaigaiToshiKingaku.Value = Nothing
        '
        'txtRiekiKaigaiToshiName
        '
        Me.txtRiekiKaigaiToshiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaigaiToshiName.Location = New System.Drawing.Point(14, 441)
        Me.txtRiekiKaigaiToshiName.MaxLength = 28
        Me.txtRiekiKaigaiToshiName.Name = "txtRiekiKaigaiToshiName"
        Me.txtRiekiKaigaiToshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiKaigaiToshiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiKaigaiToshiName.TabIndex = 69
        Me.txtRiekiKaigaiToshiName.Text = "　　　　海外投資等損失準備金"
        Me.txtRiekiKaigaiToshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiNiniTsumitateZenkihi
        '
        Me.txtRiekiNiniTsumitateZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiNiniTsumitateZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiNiniTsumitateZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiNiniTsumitateZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiNiniTsumitateZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiNiniTsumitateZenkihi.Location = New System.Drawing.Point(712, 418)
        Me.txtRiekiNiniTsumitateZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiNiniTsumitateZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiNiniTsumitateZenkihi.Name = "txtRiekiNiniTsumitateZenkihi"
        Me.txtRiekiNiniTsumitateZenkihi.ReadOnly = True
        Me.txtRiekiNiniTsumitateZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiNiniTsumitateZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiNiniTsumitateZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateZenkihi.TabIndex = 68
        Me.txtRiekiNiniTsumitateZenkihi.TabStop = False
        Me.txtRiekiNiniTsumitateZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiNiniTsumitateZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiNiniTsumitateZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiNiniTsumitateSagaku
        '
        Me.txtRiekiNiniTsumitateSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiNiniTsumitateSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiNiniTsumitateSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiNiniTsumitateSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiNiniTsumitateSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiNiniTsumitateSagaku.Location = New System.Drawing.Point(557, 418)
        Me.txtRiekiNiniTsumitateSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiNiniTsumitateSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiNiniTsumitateSagaku.Name = "txtRiekiNiniTsumitateSagaku"
        Me.txtRiekiNiniTsumitateSagaku.ReadOnly = True
        Me.txtRiekiNiniTsumitateSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiNiniTsumitateSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiNiniTsumitateSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateSagaku.TabIndex = 67
        Me.txtRiekiNiniTsumitateSagaku.TabStop = False
        Me.txtRiekiNiniTsumitateSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiNiniTsumitateSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiNiniTsumitateSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiNiniTsumitateKingaku
        '
        Me.txtRiekiZenkiNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiZenkiNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiNiniTsumitateKingaku.Location = New System.Drawing.Point(402, 418)
        Me.txtRiekiZenkiNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiNiniTsumitateKingaku.Name = "txtRiekiZenkiNiniTsumitateKingaku"
        Me.txtRiekiZenkiNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiZenkiNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiNiniTsumitateKingaku.TabIndex = 66
        Me.txtRiekiZenkiNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiZenkiNiniTsumitateKingaku.Value = Nothing
        '
        'txtRiekiTokiNiniTsumitateKingaku
        '
        Me.txtRiekiTokiNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiTokiNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiNiniTsumitateKingaku.Location = New System.Drawing.Point(247, 418)
        Me.txtRiekiTokiNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiNiniTsumitateKingaku.Name = "txtRiekiTokiNiniTsumitateKingaku"
        Me.txtRiekiTokiNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokiNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiNiniTsumitateKingaku.TabIndex = 65
        Me.txtRiekiTokiNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokiNiniTsumitateKingaku.Value = Nothing
        '
        'txtRiekiNiniTsumitateName
        '
        Me.txtRiekiNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiNiniTsumitateName.Location = New System.Drawing.Point(14, 418)
        Me.txtRiekiNiniTsumitateName.MaxLength = 28
        Me.txtRiekiNiniTsumitateName.Name = "txtRiekiNiniTsumitateName"
        Me.txtRiekiNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiNiniTsumitateName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiNiniTsumitateName.TabIndex = 64
        Me.txtRiekiNiniTsumitateName.Text = "　　　　　　　　　任意積立金"
        Me.txtRiekiNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiYakuinShoyoZenkihi
        '
        Me.txtRiekiYakuinShoyoZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiYakuinShoyoZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiYakuinShoyoZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiYakuinShoyoZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiYakuinShoyoZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiYakuinShoyoZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiYakuinShoyoZenkihi.Location = New System.Drawing.Point(712, 395)
        Me.txtRiekiYakuinShoyoZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiYakuinShoyoZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiYakuinShoyoZenkihi.Name = "txtRiekiYakuinShoyoZenkihi"
        Me.txtRiekiYakuinShoyoZenkihi.ReadOnly = True
        Me.txtRiekiYakuinShoyoZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiYakuinShoyoZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiYakuinShoyoZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoZenkihi.TabIndex = 63
        Me.txtRiekiYakuinShoyoZenkihi.TabStop = False
        Me.txtRiekiYakuinShoyoZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiYakuinShoyoZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiYakuinShoyoZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiYakuinShoyoSagaku
        '
        Me.txtRiekiYakuinShoyoSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiYakuinShoyoSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiYakuinShoyoSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiYakuinShoyoSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiYakuinShoyoSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiYakuinShoyoSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiYakuinShoyoSagaku.Location = New System.Drawing.Point(557, 395)
        Me.txtRiekiYakuinShoyoSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiYakuinShoyoSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiYakuinShoyoSagaku.Name = "txtRiekiYakuinShoyoSagaku"
        Me.txtRiekiYakuinShoyoSagaku.ReadOnly = True
        Me.txtRiekiYakuinShoyoSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiYakuinShoyoSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiYakuinShoyoSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoSagaku.TabIndex = 62
        Me.txtRiekiYakuinShoyoSagaku.TabStop = False
        Me.txtRiekiYakuinShoyoSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiYakuinShoyoSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiYakuinShoyoSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiYakuinShoyoKingaku
        '
        Me.txtRiekiZenkiYakuinShoyoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiYakuinShoyoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiZenkiYakuinShoyoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiYakuinShoyoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiYakuinShoyoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiYakuinShoyoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiYakuinShoyoKingaku.Location = New System.Drawing.Point(402, 395)
        Me.txtRiekiZenkiYakuinShoyoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiYakuinShoyoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiYakuinShoyoKingaku.Name = "txtRiekiZenkiYakuinShoyoKingaku"
        Me.txtRiekiZenkiYakuinShoyoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiZenkiYakuinShoyoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiYakuinShoyoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiYakuinShoyoKingaku.TabIndex = 61
        Me.txtRiekiZenkiYakuinShoyoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiZenkiYakuinShoyoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiZenkiYakuinShoyoKingaku.Value = Nothing
        '
        'txtRiekiTokiYakuinShoyoKingaku
        '
        Me.txtRiekiTokiYakuinShoyoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiYakuinShoyoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtRiekiTokiYakuinShoyoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiYakuinShoyoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiYakuinShoyoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiYakuinShoyoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiYakuinShoyoKingaku.Location = New System.Drawing.Point(247, 395)
        Me.txtRiekiTokiYakuinShoyoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiYakuinShoyoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiYakuinShoyoKingaku.Name = "txtRiekiTokiYakuinShoyoKingaku"
        Me.txtRiekiTokiYakuinShoyoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokiYakuinShoyoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiYakuinShoyoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiYakuinShoyoKingaku.TabIndex = 60
        Me.txtRiekiTokiYakuinShoyoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiTokiYakuinShoyoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokiYakuinShoyoKingaku.Value = Nothing
        '
        'txtRiekiYakuinShoyoName
        '
        Me.txtRiekiYakuinShoyoName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiYakuinShoyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiYakuinShoyoName.Location = New System.Drawing.Point(14, 395)
        Me.txtRiekiYakuinShoyoName.MaxLength = 28
        Me.txtRiekiYakuinShoyoName.Name = "txtRiekiYakuinShoyoName"
        Me.txtRiekiYakuinShoyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiYakuinShoyoName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiYakuinShoyoName.TabIndex = 59
        Me.txtRiekiYakuinShoyoName.Text = "　　　　　　　　　　役員賞与"
        Me.txtRiekiYakuinShoyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiRiekiJunbiZenkihi
        '
        Me.txtRiekiRiekiJunbiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiRiekiJunbiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
    End Sub

End Class
