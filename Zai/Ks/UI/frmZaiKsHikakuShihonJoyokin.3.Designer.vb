Partial Public Class frmZaiKsHikakuShihonJoyokin
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '''<summary>
    '''Required method for Designer support.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtSonotaKoteiShisanZenkihi
        '
        Me.txtSonotaKoteiShisanZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKoteiShisanZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaKoteiShisanZenkihi.Location = New System.Drawing.Point(712, 233)
        Me.txtSonotaKoteiShisanZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaKoteiShisanZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaKoteiShisanZenkihi.Name = "txtSonotaKoteiShisanZenkihi"
        Me.txtSonotaKoteiShisanZenkihi.ReadOnly = True
        Me.txtSonotaKoteiShisanZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKoteiShisanZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaKoteiShisanZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKoteiShisanZenkihi.TabIndex = 35
        Me.txtSonotaKoteiShisanZenkihi.TabStop = False
        Me.txtSonotaKoteiShisanZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaKoteiShisanZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaKoteiShisanZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaKoteiShisanSagaku
        '
        '
        '
        '
        Me.txtSonotaKoteiShisanSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKoteiShisanSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKoteiShisanSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKoteiShisanSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKoteiShisanSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKoteiShisanSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKoteiShisanSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKoteiShisanSagaku.Location = New System.Drawing.Point(557, 233)
        Me.txtSonotaKoteiShisanSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaKoteiShisanSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaKoteiShisanSagaku.Name = "txtSonotaKoteiShisanSagaku"
        Me.txtSonotaKoteiShisanSagaku.ReadOnly = True
        Me.txtSonotaKoteiShisanSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKoteiShisanSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaKoteiShisanSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKoteiShisanSagaku.TabIndex = 34
        Me.txtSonotaKoteiShisanSagaku.TabStop = False
        Me.txtSonotaKoteiShisanSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaKoteiShisanSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaKoteiShisanSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiKoteiShisanKingaku
        '
        '
        '
        '
        Me.txtSonotaZenkiKoteiShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiKoteiShisanKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaZenkiKoteiShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiKoteiShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiKoteiShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiKoteiShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiKoteiShisanKingaku.Location = New System.Drawing.Point(402, 233)
        Me.txtSonotaZenkiKoteiShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiKoteiShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaZenkiKoteiShisanKingaku.Name = "txtSonotaZenkiKoteiShisanKingaku"
        Me.txtSonotaZenkiKoteiShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaZenkiKoteiShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiKoteiShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiKoteiShisanKingaku.TabIndex = 33
        Me.txtSonotaZenkiKoteiShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZenkiKoteiShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaZenkiKoteiShisanKingaku.Value = Nothing
        '
        'txtSonotaTokiKoteiShisanKingaku
        '
        '
        '
        '
        Me.txtSonotaTokiKoteiShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiKoteiShisanKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokiKoteiShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiKoteiShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiKoteiShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiKoteiShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiKoteiShisanKingaku.Location = New System.Drawing.Point(247, 233)
        Me.txtSonotaTokiKoteiShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiKoteiShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaTokiKoteiShisanKingaku.Name = "txtSonotaTokiKoteiShisanKingaku"
        Me.txtSonotaTokiKoteiShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokiKoteiShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiKoteiShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiKoteiShisanKingaku.TabIndex = 32
        Me.txtSonotaTokiKoteiShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokiKoteiShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTokiKoteiShisanKingaku.Value = Nothing
        '
        'txtSonotaKoteiShisanName
        '
        Me.txtSonotaKoteiShisanName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKoteiShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKoteiShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKoteiShisanName.Location = New System.Drawing.Point(14, 233)
        Me.txtSonotaKoteiShisanName.MaxLength = 28
        Me.txtSonotaKoteiShisanName.Name = "txtSonotaKoteiShisanName"
        Me.txtSonotaKoteiShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKoteiShisanName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaKoteiShisanName.TabIndex = 31
        Me.txtSonotaKoteiShisanName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaTokuShokyakuZenkihi
        '
        '
        '
        '
        Me.txtSonotaTokuShokyakuZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaTokuShokyakuZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaTokuShokyakuZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokuShokyakuZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaTokuShokyakuZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokuShokyakuZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaTokuShokyakuZenkihi.Location = New System.Drawing.Point(712, 210)
        Me.txtSonotaTokuShokyakuZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaTokuShokyakuZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaTokuShokyakuZenkihi.Name = "txtSonotaTokuShokyakuZenkihi"
        Me.txtSonotaTokuShokyakuZenkihi.ReadOnly = True
        Me.txtSonotaTokuShokyakuZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokuShokyakuZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaTokuShokyakuZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuZenkihi.TabIndex = 30
        Me.txtSonotaTokuShokyakuZenkihi.TabStop = False
        Me.txtSonotaTokuShokyakuZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokuShokyakuZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTokuShokyakuZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaTokuShokyakuSagaku
        '
        '
        '
        '
        Me.txtSonotaTokuShokyakuSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaTokuShokyakuSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokuShokyakuSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokuShokyakuSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokuShokyakuSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokuShokyakuSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokuShokyakuSagaku.Location = New System.Drawing.Point(557, 210)
        Me.txtSonotaTokuShokyakuSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokuShokyakuSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaTokuShokyakuSagaku.Name = "txtSonotaTokuShokyakuSagaku"
        Me.txtSonotaTokuShokyakuSagaku.ReadOnly = True
        Me.txtSonotaTokuShokyakuSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokuShokyakuSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokuShokyakuSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuSagaku.TabIndex = 29
        Me.txtSonotaTokuShokyakuSagaku.TabStop = False
        Me.txtSonotaTokuShokyakuSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokuShokyakuSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTokuShokyakuSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiTokuShokyakuKingaku
        '
        '
        '
        '
        Me.txtSonotaZenkiTokuShokyakuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiTokuShokyakuKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaZenkiTokuShokyakuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiTokuShokyakuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiTokuShokyakuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiTokuShokyakuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiTokuShokyakuKingaku.Location = New System.Drawing.Point(402, 210)
        Me.txtSonotaZenkiTokuShokyakuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiTokuShokyakuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaZenkiTokuShokyakuKingaku.Name = "txtSonotaZenkiTokuShokyakuKingaku"
        Me.txtSonotaZenkiTokuShokyakuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaZenkiTokuShokyakuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiTokuShokyakuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiTokuShokyakuKingaku.TabIndex = 28
        Me.txtSonotaZenkiTokuShokyakuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZenkiTokuShokyakuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaZenkiTokuShokyakuKingaku.Value = Nothing
        '
        'txtSonotaTokiTokuShokyakuKingaku
        '
        '
        '
        '
        Me.txtSonotaTokiTokuShokyakuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiTokuShokyakuKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokiTokuShokyakuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiTokuShokyakuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiTokuShokyakuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiTokuShokyakuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiTokuShokyakuKingaku.Location = New System.Drawing.Point(247, 210)
        Me.txtSonotaTokiTokuShokyakuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiTokuShokyakuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaTokiTokuShokyakuKingaku.Name = "txtSonotaTokiTokuShokyakuKingaku"
        Me.txtSonotaTokiTokuShokyakuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokiTokuShokyakuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiTokuShokyakuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiTokuShokyakuKingaku.TabIndex = 27
        Me.txtSonotaTokiTokuShokyakuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokiTokuShokyakuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTokiTokuShokyakuKingaku.Value = Nothing
        '
        'txtSonotaTokuShokyakuName
        '
        Me.txtSonotaTokuShokyakuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokuShokyakuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaTokuShokyakuName.Location = New System.Drawing.Point(14, 210)
        Me.txtSonotaTokuShokyakuName.MaxLength = 28
        Me.txtSonotaTokuShokyakuName.Name = "txtSonotaTokuShokyakuName"
        Me.txtSonotaTokuShokyakuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokuShokyakuName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaTokuShokyakuName.TabIndex = 26
        Me.txtSonotaTokuShokyakuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaKaigaiToshiZenkihi
        '
        '
        '
        '
        Me.txtSonotaKaigaiToshiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKaigaiToshiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaKaigaiToshiZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKaigaiToshiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaKaigaiToshiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaigaiToshiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaKaigaiToshiZenkihi.Location = New System.Drawing.Point(712, 187)
        Me.txtSonotaKaigaiToshiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaKaigaiToshiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaKaigaiToshiZenkihi.Name = "txtSonotaKaigaiToshiZenkihi"
        Me.txtSonotaKaigaiToshiZenkihi.ReadOnly = True
        Me.txtSonotaKaigaiToshiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKaigaiToshiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaKaigaiToshiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiZenkihi.TabIndex = 25
        Me.txtSonotaKaigaiToshiZenkihi.TabStop = False
        Me.txtSonotaKaigaiToshiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaKaigaiToshiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaKaigaiToshiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaKaigaiToshiSagaku
        '
        '
        '
        '
        Me.txtSonotaKaigaiToshiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKaigaiToshiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKaigaiToshiSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKaigaiToshiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKaigaiToshiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaigaiToshiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKaigaiToshiSagaku.Location = New System.Drawing.Point(557, 187)
        Me.txtSonotaKaigaiToshiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaKaigaiToshiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaKaigaiToshiSagaku.Name = "txtSonotaKaigaiToshiSagaku"
        Me.txtSonotaKaigaiToshiSagaku.ReadOnly = True
        Me.txtSonotaKaigaiToshiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKaigaiToshiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaKaigaiToshiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiSagaku.TabIndex = 24
        Me.txtSonotaKaigaiToshiSagaku.TabStop = False
        Me.txtSonotaKaigaiToshiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaKaigaiToshiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaKaigaiToshiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiKaigaiToshiKingaku
        '
        '
        '
        '
        Me.txtSonotaZenkiKaigaiToshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiKaigaiToshiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaZenkiKaigaiToshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiKaigaiToshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiKaigaiToshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiKaigaiToshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiKaigaiToshiKingaku.Location = New System.Drawing.Point(402, 187)
        Me.txtSonotaZenkiKaigaiToshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiKaigaiToshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaZenkiKaigaiToshiKingaku.Name = "txtSonotaZenkiKaigaiToshiKingaku"
        Me.txtSonotaZenkiKaigaiToshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaZenkiKaigaiToshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiKaigaiToshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiKaigaiToshiKingaku.TabIndex = 23
        Me.txtSonotaZenkiKaigaiToshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZenkiKaigaiToshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaZenkiKaigaiToshiKingaku.Value = Nothing
        '
        'txtSonotaTokiKaigaiToshiKingaku
        '
        '
        '
        '
        Me.txtSonotaTokiKaigaiToshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiKaigaiToshiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaTokiKaigaiToshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiKaigaiToshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiKaigaiToshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiKaigaiToshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiKaigaiToshiKingaku.Location = New System.Drawing.Point(247, 187)
        Me.txtSonotaTokiKaigaiToshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiKaigaiToshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, CType(-2147483648, Integer)})
        Me.txtSonotaTokiKaigaiToshiKingaku.Name = "txtSonotaTokiKaigaiToshiKingaku"
        Me.txtSonotaTokiKaigaiToshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokiKaigaiToshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiKaigaiToshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiKaigaiToshiKingaku.TabIndex = 22
        Me.txtSonotaTokiKaigaiToshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokiKaigaiToshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTokiKaigaiToshiKingaku.Value = Nothing
        '
        'txtSonotaKaigaiToshiName
        '
        Me.txtSonotaKaigaiToshiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaigaiToshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKaigaiToshiName.Location = New System.Drawing.Point(14, 187)
        Me.txtSonotaKaigaiToshiName.MaxLength = 28
        Me.txtSonotaKaigaiToshiName.Name = "txtSonotaKaigaiToshiName"
        Me.txtSonotaKaigaiToshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKaigaiToshiName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaKaigaiToshiName.TabIndex = 21
        Me.txtSonotaKaigaiToshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaNiniTsumitateZenkihi
        '
        '
        '
        '
        Me.txtSonotaNiniTsumitateZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaNiniTsumitateZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaNiniTsumitateZenkihi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaNiniTsumitateZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
    End Sub

End Class
