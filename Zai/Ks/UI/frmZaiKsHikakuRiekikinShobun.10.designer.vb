Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txtRiekiTokuShokyakuTorikuzushiSagaku
        '
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.TabIndex = 16
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.TabStop = False
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiTokuShokyakuTorikuzushiKingaku
        '
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Location = New System.Drawing.Point(402, 147)
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Name = "txtRiekiZenkiTokuShokyakuTorikuzushiKingaku"
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.TabIndex = 15
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiTokuShokyakuTorikuzushiKingaku
        '
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Location = New System.Drawing.Point(247, 147)
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Name = "txtRiekiTokiTokuShokyakuTorikuzushiKingaku"
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.TabIndex = 14
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokuShokyakuTorikuzushiName
        '
        Me.txtRiekiTokuShokyakuTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTokuShokyakuTorikuzushiName.Location = New System.Drawing.Point(14, 147)
        Me.txtRiekiTokuShokyakuTorikuzushiName.MaxLength = 28
        Me.txtRiekiTokuShokyakuTorikuzushiName.Name = "txtRiekiTokuShokyakuTorikuzushiName"
        Me.txtRiekiTokuShokyakuTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokuShokyakuTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiTokuShokyakuTorikuzushiName.TabIndex = 13
        Me.txtRiekiTokuShokyakuTorikuzushiName.Text = "　　　　特別償却準備金取崩額"
        Me.txtRiekiTokuShokyakuTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiKaigaiToshiTorikuzushiZenkihi
        '
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Location = New System.Drawing.Point(712, 124)
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Name = "txtRiekiKaigaiToshiTorikuzushiZenkihi"
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.ReadOnly = True
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.TabIndex = 12
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.TabStop = False
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiKaigaiToshiTorikuzushiSagaku
        '
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Location = New System.Drawing.Point(557, 124)
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Name = "txtRiekiKaigaiToshiTorikuzushiSagaku"
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.ReadOnly = True
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.TabIndex = 11
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.TabStop = False
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiKaigaiToshiTorikuzushiKingaku
        '
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Location = New System.Drawing.Point(402, 124)
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Name = "txtRiekiZenkiKaigaiToshiTorikuzushiKingaku"
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.TabIndex = 10
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokiKaigaiToshiTorikuzushiKingaku
        '
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Location = New System.Drawing.Point(247, 124)
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Name = "txtRiekiTokiKaigaiToshiTorikuzushiKingaku"
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.TabIndex = 9
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiKaigaiToshiTorikuzushiName
        '
        Me.txtRiekiKaigaiToshiTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaigaiToshiTorikuzushiName.Location = New System.Drawing.Point(14, 124)
        Me.txtRiekiKaigaiToshiTorikuzushiName.MaxLength = 28
        Me.txtRiekiKaigaiToshiTorikuzushiName.Name = "txtRiekiKaigaiToshiTorikuzushiName"
        Me.txtRiekiKaigaiToshiTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiKaigaiToshiTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiKaigaiToshiTorikuzushiName.TabIndex = 8
        Me.txtRiekiKaigaiToshiTorikuzushiName.Text = "　海外投資等損失準備金取崩額"
        Me.txtRiekiKaigaiToshiTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiNiniTsumitateTorikuzushiName
        '
        Me.txtRiekiNiniTsumitateTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiNiniTsumitateTorikuzushiName.Location = New System.Drawing.Point(14, 101)
        Me.txtRiekiNiniTsumitateTorikuzushiName.MaxLength = 28
        Me.txtRiekiNiniTsumitateTorikuzushiName.Name = "txtRiekiNiniTsumitateTorikuzushiName"
        Me.txtRiekiNiniTsumitateTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiNiniTsumitateTorikuzushiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiNiniTsumitateTorikuzushiName.TabIndex = 7
        Me.txtRiekiNiniTsumitateTorikuzushiName.Text = "任意積立金取崩額"
        Me.txtRiekiNiniTsumitateTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRiekiMishobunRiekiZenkihi
        '
        Me.txtRiekiMishobunRiekiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiMishobunRiekiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiMishobunRiekiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiMishobunRiekiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiMishobunRiekiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiMishobunRiekiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiMishobunRiekiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiMishobunRiekiZenkihi.Location = New System.Drawing.Point(712, 72)
        Me.txtRiekiMishobunRiekiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiMishobunRiekiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiMishobunRiekiZenkihi.Name = "txtRiekiMishobunRiekiZenkihi"
        Me.txtRiekiMishobunRiekiZenkihi.ReadOnly = True
        Me.txtRiekiMishobunRiekiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiMishobunRiekiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiMishobunRiekiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiMishobunRiekiZenkihi.TabIndex = 6
        Me.txtRiekiMishobunRiekiZenkihi.TabStop = False
        Me.txtRiekiMishobunRiekiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiMishobunRiekiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiMishobunRiekiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiMishobunRiekiSagaku
        '
        Me.txtRiekiMishobunRiekiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiMishobunRiekiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiMishobunRiekiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiMishobunRiekiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiMishobunRiekiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiMishobunRiekiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiMishobunRiekiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiMishobunRiekiSagaku.Location = New System.Drawing.Point(557, 72)
        Me.txtRiekiMishobunRiekiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiMishobunRiekiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiMishobunRiekiSagaku.Name = "txtRiekiMishobunRiekiSagaku"
        Me.txtRiekiMishobunRiekiSagaku.ReadOnly = True
        Me.txtRiekiMishobunRiekiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiMishobunRiekiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiMishobunRiekiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiMishobunRiekiSagaku.TabIndex = 5
        Me.txtRiekiMishobunRiekiSagaku.TabStop = False
        Me.txtRiekiMishobunRiekiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiMishobunRiekiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiMishobunRiekiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiZenkiMishobunRiekiKingaku
        '
        Me.txtRiekiZenkiMishobunRiekiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiZenkiMishobunRiekiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiZenkiMishobunRiekiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiZenkiMishobunRiekiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiMishobunRiekiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiMishobunRiekiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiZenkiMishobunRiekiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiZenkiMishobunRiekiKingaku.Location = New System.Drawing.Point(402, 72)
        Me.txtRiekiZenkiMishobunRiekiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiZenkiMishobunRiekiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiZenkiMishobunRiekiKingaku.Name = "txtRiekiZenkiMishobunRiekiKingaku"
        Me.txtRiekiZenkiMishobunRiekiKingaku.ReadOnly = True
        Me.txtRiekiZenkiMishobunRiekiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiZenkiMishobunRiekiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiZenkiMishobunRiekiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiZenkiMishobunRiekiKingaku.TabIndex = 4
        Me.txtRiekiZenkiMishobunRiekiKingaku.TabStop = False
        Me.txtRiekiZenkiMishobunRiekiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiZenkiMishobunRiekiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiZenkiMishobunRiekiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiTokiMishobunRiekiKingaku
        '
        Me.txtRiekiTokiMishobunRiekiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokiMishobunRiekiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiMishobunRiekiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtRiekiTokiMishobunRiekiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiMishobunRiekiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiMishobunRiekiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiMishobunRiekiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiMishobunRiekiKingaku.Location = New System.Drawing.Point(247, 72)
        Me.txtRiekiTokiMishobunRiekiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiMishobunRiekiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiMishobunRiekiKingaku.Name = "txtRiekiTokiMishobunRiekiKingaku"
        Me.txtRiekiTokiMishobunRiekiKingaku.ReadOnly = True
        Me.txtRiekiTokiMishobunRiekiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokiMishobunRiekiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiMishobunRiekiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiMishobunRiekiKingaku.TabIndex = 3
        Me.txtRiekiTokiMishobunRiekiKingaku.TabStop = False
        Me.txtRiekiTokiMishobunRiekiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRiekiTokiMishobunRiekiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTokiMishobunRiekiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiTokiMishobunRiekiName
        '
        Me.txtRiekiTokiMishobunRiekiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiMishobunRiekiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiMishobunRiekiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTokiMishobunRiekiName.Location = New System.Drawing.Point(14, 72)
        Me.txtRiekiTokiMishobunRiekiName.MaxLength = 28
        Me.txtRiekiTokiMishobunRiekiName.Name = "txtRiekiTokiMishobunRiekiName"
        Me.txtRiekiTokiMishobunRiekiName.ReadOnly = True
        Me.txtRiekiTokiMishobunRiekiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiTokiMishobunRiekiName.Size = New System.Drawing.Size(230, 24)
        Me.txtRiekiTokiMishobunRiekiName.TabIndex = 2
        Me.txtRiekiTokiMishobunRiekiName.Text = "未処分利益"
        Me.txtRiekiTokiMishobunRiekiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZenkihi2
        '
        Me.lblZenkihi2.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkihi2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkihi2.JustifyFull = True
        Me.lblZenkihi2.Location = New System.Drawing.Point(730, 53)
        Me.lblZenkihi2.Name = "lblZenkihi2"
    End Sub
End Class
