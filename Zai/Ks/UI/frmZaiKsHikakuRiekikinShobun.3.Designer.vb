Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region " Windows フォーム デザイナによって生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        'txtRiekiKurikoshiSagaku
        '
        Me.txtRiekiKurikoshiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiKurikoshiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKurikoshiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKurikoshiSagaku.TabIndex = 117
        Me.txtRiekiKurikoshiSagaku.TabStop = False
        Me.txtRiekiKurikoshiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiKurikoshiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKurikoshiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiKurikoshiKingaku
        '
        Me.txtRiekiZenkiKurikoshiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiZenkiKurikoshiKingaku.CalculateValue = 0
        Me.txtRiekiZenkiKurikoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiKurikoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKurikoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKurikoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiKurikoshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKurikoshiKingaku.Location = New System.Drawing.Point(402, 654)
        Me.txtRiekiZenkiKurikoshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiKurikoshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiKurikoshiKingaku.Name = "txtRiekiZenkiKurikoshiKingaku"
        Me.txtRiekiZenkiKurikoshiKingaku.ReadOnly = True
        Me.txtRiekiZenkiKurikoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiZenkiKurikoshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiKurikoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKurikoshiKingaku.TabIndex = 116
        Me.txtRiekiZenkiKurikoshiKingaku.TabStop = False
        Me.txtRiekiZenkiKurikoshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiZenkiKurikoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiKurikoshiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiTokiKurikoshiKingaku
        '
        Me.txtRiekiTokiKurikoshiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokiKurikoshiKingaku.CalculateValue = 0
        Me.txtRiekiTokiKurikoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiKurikoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKurikoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKurikoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiKurikoshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKurikoshiKingaku.Location = New System.Drawing.Point(247, 654)
        Me.txtRiekiTokiKurikoshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiKurikoshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiKurikoshiKingaku.Name = "txtRiekiTokiKurikoshiKingaku"
        Me.txtRiekiTokiKurikoshiKingaku.ReadOnly = True
        Me.txtRiekiTokiKurikoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiTokiKurikoshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiKurikoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKurikoshiKingaku.TabIndex = 115
        Me.txtRiekiTokiKurikoshiKingaku.TabStop = False
        Me.txtRiekiTokiKurikoshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiTokiKurikoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiKurikoshiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiKurikoshiName
        '
        Me.txtRiekiKurikoshiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKurikoshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKurikoshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKurikoshiName.Location = New System.Drawing.Point(14, 654)
        Me.txtRiekiKurikoshiName.MaxLength = 28
        Me.txtRiekiKurikoshiName.Name = "txtRiekiKurikoshiName"
        Me.txtRiekiKurikoshiName.ReadOnly = True
        Me.txtRiekiKurikoshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiKurikoshiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiKurikoshiName.TabIndex = 114
        Me.txtRiekiKurikoshiName.Text = "繰越利益"
        Me.txtRiekiKurikoshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiSonotaNiniTsumitateZenkihi
        '
        Me.txtRiekiSonotaNiniTsumitateZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSonotaNiniTsumitateZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiSonotaNiniTsumitateZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiSonotaNiniTsumitateZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiSonotaNiniTsumitateZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Location = New System.Drawing.Point(712, 625)
        Me.txtRiekiSonotaNiniTsumitateZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiSonotaNiniTsumitateZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Name = "txtRiekiSonotaNiniTsumitateZenkihi"
        Me.txtRiekiSonotaNiniTsumitateZenkihi.ReadOnly = True
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateZenkihi.TabIndex = 113
        Me.txtRiekiSonotaNiniTsumitateZenkihi.TabStop = False
        Me.txtRiekiSonotaNiniTsumitateZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiSonotaNiniTsumitateZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiSonotaNiniTsumitateZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiSonotaNiniTsumitateSagaku
        '
        Me.txtRiekiSonotaNiniTsumitateSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSonotaNiniTsumitateSagaku.CalculateValue = 0
        Me.txtRiekiSonotaNiniTsumitateSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiSonotaNiniTsumitateSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiSonotaNiniTsumitateSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiSonotaNiniTsumitateSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiSonotaNiniTsumitateSagaku.Location = New System.Drawing.Point(557, 625)
        Me.txtRiekiSonotaNiniTsumitateSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiSonotaNiniTsumitateSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiSonotaNiniTsumitateSagaku.Name = "txtRiekiSonotaNiniTsumitateSagaku"
        Me.txtRiekiSonotaNiniTsumitateSagaku.ReadOnly = True
        Me.txtRiekiSonotaNiniTsumitateSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiSonotaNiniTsumitateSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiSonotaNiniTsumitateSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateSagaku.TabIndex = 112
        Me.txtRiekiSonotaNiniTsumitateSagaku.TabStop = False
        Me.txtRiekiSonotaNiniTsumitateSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiSonotaNiniTsumitateSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiSonotaNiniTsumitateSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiSonotaNiniTsumitateKingaku
        '
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.CalculateValue = 0
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Location = New System.Drawing.Point(402, 625)
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Name = "txtRiekiZenkiSonotaNiniTsumitateKingaku"
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.TabIndex = 111
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku.Value = Nothing
        '
        'txtRiekiTokiSonotaNiniTsumitateKingaku
        '
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.CalculateValue = 0
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Location = New System.Drawing.Point(247, 625)
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Name = "txtRiekiTokiSonotaNiniTsumitateKingaku"
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.TabIndex = 110
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku.Value = Nothing
        '
        'txtRiekiSonotaNiniTsumitateName
        '
        Me.txtRiekiSonotaNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiSonotaNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiSonotaNiniTsumitateName.Location = New System.Drawing.Point(14, 625)
        Me.txtRiekiSonotaNiniTsumitateName.MaxLength = 28
        Me.txtRiekiSonotaNiniTsumitateName.Name = "txtRiekiSonotaNiniTsumitateName"
        Me.txtRiekiSonotaNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiSonotaNiniTsumitateName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiSonotaNiniTsumitateName.TabIndex = 109
        Me.txtRiekiSonotaNiniTsumitateName.Text = "　　　　　その他の任意積立金"
        Me.txtRiekiSonotaNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiBettoTsumitateZenkihi
        '
        Me.txtRiekiBettoTsumitateZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiBettoTsumitateZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiBettoTsumitateZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiBettoTsumitateZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiBettoTsumitateZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiBettoTsumitateZenkihi.Location = New System.Drawing.Point(712, 602)
        Me.txtRiekiBettoTsumitateZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiBettoTsumitateZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiBettoTsumitateZenkihi.Name = "txtRiekiBettoTsumitateZenkihi"
        Me.txtRiekiBettoTsumitateZenkihi.ReadOnly = True
        Me.txtRiekiBettoTsumitateZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiBettoTsumitateZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiBettoTsumitateZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateZenkihi.TabIndex = 108
        Me.txtRiekiBettoTsumitateZenkihi.TabStop = False
        Me.txtRiekiBettoTsumitateZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiBettoTsumitateZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiBettoTsumitateZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiBettoTsumitateSagaku
        '
        Me.txtRiekiBettoTsumitateSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiBettoTsumitateSagaku.CalculateValue = 0
        Me.txtRiekiBettoTsumitateSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiBettoTsumitateSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiBettoTsumitateSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiBettoTsumitateSagaku.Location = New System.Drawing.Point(557, 602)
        Me.txtRiekiBettoTsumitateSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiBettoTsumitateSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiBettoTsumitateSagaku.Name = "txtRiekiBettoTsumitateSagaku"
        Me.txtRiekiBettoTsumitateSagaku.ReadOnly = True
        Me.txtRiekiBettoTsumitateSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiBettoTsumitateSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiBettoTsumitateSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateSagaku.TabIndex = 107
        Me.txtRiekiBettoTsumitateSagaku.TabStop = False
        Me.txtRiekiBettoTsumitateSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiBettoTsumitateSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiBettoTsumitateSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiBettoTsumitateKingaku
        '
        Me.txtRiekiZenkiBettoTsumitateKingaku.CalculateValue = 0
        Me.txtRiekiZenkiBettoTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiZenkiBettoTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiBettoTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiBettoTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiBettoTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiBettoTsumitateKingaku.Location = New System.Drawing.Point(402, 602)
        Me.txtRiekiZenkiBettoTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiBettoTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiBettoTsumitateKingaku.Name = "txtRiekiZenkiBettoTsumitateKingaku"
        Me.txtRiekiZenkiBettoTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiZenkiBettoTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiBettoTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiBettoTsumitateKingaku.TabIndex = 106
        Me.txtRiekiZenkiBettoTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiZenkiBettoTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiBettoTsumitateKingaku.Value = Nothing
        '
        'txtRiekiTokiBettoTsumitateKingaku
        '
        Me.txtRiekiTokiBettoTsumitateKingaku.CalculateValue = 0
        Me.txtRiekiTokiBettoTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiBettoTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiBettoTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiBettoTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiBettoTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiBettoTsumitateKingaku.Location = New System.Drawing.Point(247, 602)
        Me.txtRiekiTokiBettoTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiBettoTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiBettoTsumitateKingaku.Name = "txtRiekiTokiBettoTsumitateKingaku"
        Me.txtRiekiTokiBettoTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiTokiBettoTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiBettoTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiBettoTsumitateKingaku.TabIndex = 105
        Me.txtRiekiTokiBettoTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiTokiBettoTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiBettoTsumitateKingaku.Value = Nothing
        '
        'txtRiekiBettoTsumitateName
        '
        Me.txtRiekiBettoTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiBettoTsumitateName.Location = New System.Drawing.Point(14, 602)
        Me.txtRiekiBettoTsumitateName.MaxLength = 28
        Me.txtRiekiBettoTsumitateName.Name = "txtRiekiBettoTsumitateName"
        Me.txtRiekiBettoTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiBettoTsumitateName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiBettoTsumitateName.TabIndex = 104
        Me.txtRiekiBettoTsumitateName.Text = "　　　　　　　　　別途積立金"
        Me.txtRiekiBettoTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiTaishokuKyufuZenkihi
        '
        Me.txtRiekiTaishokuKyufuZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTaishokuKyufuZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiTaishokuKyufuZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTaishokuKyufuZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTaishokuKyufuZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiTaishokuKyufuZenkihi.Location = New System.Drawing.Point(712, 579)
        Me.txtRiekiTaishokuKyufuZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiTaishokuKyufuZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiTaishokuKyufuZenkihi.Name = "txtRiekiTaishokuKyufuZenkihi"
        Me.txtRiekiTaishokuKyufuZenkihi.ReadOnly = True
        Me.txtRiekiTaishokuKyufuZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtRiekiTaishokuKyufuZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiTaishokuKyufuZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuZenkihi.TabIndex = 103
        Me.txtRiekiTaishokuKyufuZenkihi.TabStop = False
    End Sub

#End Region

End Class
