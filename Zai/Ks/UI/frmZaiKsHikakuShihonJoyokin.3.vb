Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmZaiKsHikakuShihonJoyokin
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '''<summary>
    '''InitializeComponent2 Method
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtSonotaSonotaNiniTsumitateZenkihi
        '
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateZenkihi.TabIndex = 65
        Me.txtSonotaSonotaNiniTsumitateZenkihi.TabStop = False
        Me.txtSonotaSonotaNiniTsumitateZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaSonotaNiniTsumitateZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaSonotaNiniTsumitateSagaku
        '
        Me.txtSonotaSonotaNiniTsumitateSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaSonotaNiniTsumitateSagaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaSonotaNiniTsumitateSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaSonotaNiniTsumitateSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaSonotaNiniTsumitateSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaSonotaNiniTsumitateSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaSonotaNiniTsumitateSagaku.Location = New System.Drawing.Point(557, 371)
        Me.txtSonotaSonotaNiniTsumitateSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaSonotaNiniTsumitateSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaSonotaNiniTsumitateSagaku.Name = "txtSonotaSonotaNiniTsumitateSagaku"
        Me.txtSonotaSonotaNiniTsumitateSagaku.ReadOnly = True
        Me.txtSonotaSonotaNiniTsumitateSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaSonotaNiniTsumitateSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaSonotaNiniTsumitateSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateSagaku.TabIndex = 64
        Me.txtSonotaSonotaNiniTsumitateSagaku.TabStop = False
        Me.txtSonotaSonotaNiniTsumitateSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaSonotaNiniTsumitateSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaSonotaNiniTsumitateSagaku.Value = CType(0, Decimal)
        '
        'txtSonotaZenkiSonotaNiniTsumitateKingaku
        '
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Location = New System.Drawing.Point(402, 371)
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Name = "txtSonotaZenkiSonotaNiniTsumitateKingaku"
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.TabIndex = 63
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.Value = Nothing
        '
        'txtSonotaTokiSonotaNiniTsumitateKingaku
        '
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Location = New System.Drawing.Point(247, 371)
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Name = "txtSonotaTokiSonotaNiniTsumitateKingaku"
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.TabIndex = 62
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.Value = Nothing
        '
        'txtSonotaSonotaNiniTsumitateName
        '
        Me.txtSonotaSonotaNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaSonotaNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaSonotaNiniTsumitateName.Location = New System.Drawing.Point(14, 371)
        Me.txtSonotaSonotaNiniTsumitateName.MaxLength = 28
        Me.txtSonotaSonotaNiniTsumitateName.Name = "txtSonotaSonotaNiniTsumitateName"
        Me.txtSonotaSonotaNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaSonotaNiniTsumitateName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaSonotaNiniTsumitateName.TabIndex = 61
        Me.txtSonotaSonotaNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtSonotaBettoTsumitateZenkihi
        '
        Me.txtSonotaBettoTsumitateZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaBettoTsumitateZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaBettoTsumitateZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaBettoTsumitateZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaBettoTsumitateZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaBettoTsumitateZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaBettoTsumitateZenkihi.Location = New System.Drawing.Point(712, 348)
        Me.txtSonotaBettoTsumitateZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaBettoTsumitateZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaBettoTsumitateZenkihi.Name = "txtSonotaBettoTsumitateZenkihi"
        Me.txtSonotaBettoTsumitateZenkihi.ReadOnly = True
        Me.txtSonotaBettoTsumitateZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaBettoTsumitateZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaBettoTsumitateZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateZenkihi.TabIndex = 60
        Me.txtSonotaBettoTsumitateZenkihi.TabStop = False
        Me.txtSonotaBettoTsumitateZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaBettoTsumitateZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaBettoTsumitateZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaBettoTsumitateSagaku
        '
        Me.txtSonotaBettoTsumitateSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaBettoTsumitateSagaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaBettoTsumitateSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaBettoTsumitateSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaBettoTsumitateSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaBettoTsumitateSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaBettoTsumitateSagaku.Location = New System.Drawing.Point(557, 348)
        Me.txtSonotaBettoTsumitateSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaBettoTsumitateSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaBettoTsumitateSagaku.Name = "txtSonotaBettoTsumitateSagaku"
        Me.txtSonotaBettoTsumitateSagaku.ReadOnly = True
        Me.txtSonotaBettoTsumitateSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaBettoTsumitateSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaBettoTsumitateSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateSagaku.TabIndex = 59
        Me.txtSonotaBettoTsumitateSagaku.TabStop = False
        Me.txtSonotaBettoTsumitateSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaBettoTsumitateSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaBettoTsumitateSagaku.Value = CType(0, Decimal)
        '
        'txtSonotaZenkiBettoTsumitateKingaku
        '
        Me.txtSonotaZenkiBettoTsumitateKingaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaZenkiBettoTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaZenkiBettoTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiBettoTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiBettoTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiBettoTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiBettoTsumitateKingaku.Location = New System.Drawing.Point(402, 348)
        Me.txtSonotaZenkiBettoTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiBettoTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiBettoTsumitateKingaku.Name = "txtSonotaZenkiBettoTsumitateKingaku"
        Me.txtSonotaZenkiBettoTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaZenkiBettoTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiBettoTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiBettoTsumitateKingaku.TabIndex = 58
        Me.txtSonotaZenkiBettoTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaZenkiBettoTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZenkiBettoTsumitateKingaku.Value = Nothing
        '
        'txtSonotaTokiBettoTsumitateKingaku
        '
        Me.txtSonotaTokiBettoTsumitateKingaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaTokiBettoTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaTokiBettoTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiBettoTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiBettoTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiBettoTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiBettoTsumitateKingaku.Location = New System.Drawing.Point(247, 348)
        Me.txtSonotaTokiBettoTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiBettoTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiBettoTsumitateKingaku.Name = "txtSonotaTokiBettoTsumitateKingaku"
        Me.txtSonotaTokiBettoTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTokiBettoTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiBettoTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiBettoTsumitateKingaku.TabIndex = 57
        Me.txtSonotaTokiBettoTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaTokiBettoTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaTokiBettoTsumitateKingaku.Value = Nothing
        '
        'txtSonotaBettoTsumitateName
        '
        Me.txtSonotaBettoTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaBettoTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaBettoTsumitateName.Location = New System.Drawing.Point(14, 348)
        Me.txtSonotaBettoTsumitateName.MaxLength = 28
        Me.txtSonotaBettoTsumitateName.Name = "txtSonotaBettoTsumitateName"
        Me.txtSonotaBettoTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaBettoTsumitateName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaBettoTsumitateName.TabIndex = 56
        Me.txtSonotaBettoTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtSonotaTaishokuKyufuZenkihi
        '
        Me.txtSonotaTaishokuKyufuZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaTaishokuKyufuZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaTaishokuKyufuZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaTaishokuKyufuZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaTaishokuKyufuZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTaishokuKyufuZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaTaishokuKyufuZenkihi.Location = New System.Drawing.Point(712, 325)
        Me.txtSonotaTaishokuKyufuZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaTaishokuKyufuZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaTaishokuKyufuZenkihi.Name = "txtSonotaTaishokuKyufuZenkihi"
        Me.txtSonotaTaishokuKyufuZenkihi.ReadOnly = True
        Me.txtSonotaTaishokuKyufuZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTaishokuKyufuZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaTaishokuKyufuZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuZenkihi.TabIndex = 55
        Me.txtSonotaTaishokuKyufuZenkihi.TabStop = False
        Me.txtSonotaTaishokuKyufuZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaTaishokuKyufuZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaTaishokuKyufuZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaTaishokuKyufuSagaku
        '
        Me.txtSonotaTaishokuKyufuSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaTaishokuKyufuSagaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaTaishokuKyufuSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaTaishokuKyufuSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTaishokuKyufuSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTaishokuKyufuSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTaishokuKyufuSagaku.Location = New System.Drawing.Point(557, 325)
        Me.txtSonotaTaishokuKyufuSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTaishokuKyufuSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTaishokuKyufuSagaku.Name = "txtSonotaTaishokuKyufuSagaku"
        Me.txtSonotaTaishokuKyufuSagaku.ReadOnly = True
        Me.txtSonotaTaishokuKyufuSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTaishokuKyufuSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTaishokuKyufuSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuSagaku.TabIndex = 54
        Me.txtSonotaTaishokuKyufuSagaku.TabStop = False
        Me.txtSonotaTaishokuKyufuSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaTaishokuKyufuSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaTaishokuKyufuSagaku.Value = CType(0, Decimal)
        '
        'txtSonotaZenkiTaishokuKyufuKingaku
        '
        Me.txtSonotaZenkiTaishokuKyufuKingaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaZenkiTaishokuKyufuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaZenkiTaishokuKyufuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZenkiTaishokuKyufuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Location = New System.Drawing.Point(402, 325)
        Me.txtSonotaZenkiTaishokuKyufuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiTaishokuKyufuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Name = "txtSonotaZenkiTaishokuKyufuKingaku"
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiTaishokuKyufuKingaku.TabIndex = 53
        Me.txtSonotaZenkiTaishokuKyufuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaZenkiTaishokuKyufuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZenkiTaishokuKyufuKingaku.Value = Nothing
        '
        'txtSonotaTokiTaishokuKyufuKingaku
        '
        Me.txtSonotaTokiTaishokuKyufuKingaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaTokiTaishokuKyufuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaTokiTaishokuKyufuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokiTaishokuKyufuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiTaishokuKyufuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiTaishokuKyufuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiTaishokuKyufuKingaku.Location = New System.Drawing.Point(247, 325)
        Me.txtSonotaTokiTaishokuKyufuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiTaishokuKyufuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiTaishokuKyufuKingaku.Name = "txtSonotaTokiTaishokuKyufuKingaku"
        Me.txtSonotaTokiTaishokuKyufuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTokiTaishokuKyufuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiTaishokuKyufuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiTaishokuKyufuKingaku.TabIndex = 52
        Me.txtSonotaTokiTaishokuKyufuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonotaTokiTaishokuKyufuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaTokiTaishokuKyufuKingaku.Value = Nothing
        '
        'txtSonotaTaishokuKyufuName
        '
        Me.txtSonotaTaishokuKyufuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTaishokuKyufuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaTaishokuKyufuName.Location = New System.Drawing.Point(14, 325)
        Me.txtSonotaTaishokuKyufuName.MaxLength = 28
        Me.txtSonotaTaishokuKyufuName.Name = "txtSonotaTaishokuKyufuName"
        Me.txtSonotaTaishokuKyufuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaTaishokuKyufuName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaTaishokuKyufuName.TabIndex = 51
        Me.txtSonotaTaishokuKyufuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtSonotaHaitoJunbiZenkihi
        '
        Me.txtSonotaHaitoJunbiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaHaitoJunbiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaHaitoJunbiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSonotaHaitoJunbiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaHaitoJunbiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
