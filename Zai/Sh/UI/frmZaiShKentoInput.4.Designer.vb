Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKamikiKyuyoShiharaiGaku4
        '
        Me.txtKamikiKyuyoShiharaiGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKyuyoShiharaiGaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKyuyoShiharaiGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku4.Location = New System.Drawing.Point(750, 200)
        Me.txtKamikiKyuyoShiharaiGaku4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku4.Name = "txtKamikiKyuyoShiharaiGaku4"
        Me.txtKamikiKyuyoShiharaiGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKyuyoShiharaiGaku4.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKyuyoShiharaiGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku4.TabIndex = 129
        Me.txtKamikiKyuyoShiharaiGaku4.Value = Nothing
        '
        'txtKamikiKazeiUriage4
        '
        Me.txtKamikiKazeiUriage4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamikiKazeiUriage4.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKazeiUriage4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKazeiUriage4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage4.Location = New System.Drawing.Point(750, 176)
        Me.txtKamikiKazeiUriage4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKazeiUriage4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKazeiUriage4.Name = "txtKamikiKazeiUriage4"
        Me.txtKamikiKazeiUriage4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKazeiUriage4.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKazeiUriage4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage4.TabIndex = 128
        Me.txtKamikiKazeiUriage4.Value = Nothing
        '
        'txtKamikiKyuyoShiharaiGaku3
        '
        Me.txtKamikiKyuyoShiharaiGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKyuyoShiharaiGaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKyuyoShiharaiGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku3.Location = New System.Drawing.Point(550, 200)
        Me.txtKamikiKyuyoShiharaiGaku3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku3.Name = "txtKamikiKyuyoShiharaiGaku3"
        Me.txtKamikiKyuyoShiharaiGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKyuyoShiharaiGaku3.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKyuyoShiharaiGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku3.TabIndex = 97
        Me.txtKamikiKyuyoShiharaiGaku3.Value = Nothing
        '
        'txtKamikiKazeiUriage3
        '
        Me.txtKamikiKazeiUriage3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamikiKazeiUriage3.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKazeiUriage3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKazeiUriage3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage3.Location = New System.Drawing.Point(550, 176)
        Me.txtKamikiKazeiUriage3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKazeiUriage3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKazeiUriage3.Name = "txtKamikiKazeiUriage3"
        Me.txtKamikiKazeiUriage3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKazeiUriage3.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKazeiUriage3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage3.TabIndex = 96
        Me.txtKamikiKazeiUriage3.Value = Nothing
        '
        'txtKamikiKyuyoShiharaiGaku2
        '
        Me.txtKamikiKyuyoShiharaiGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKyuyoShiharaiGaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKyuyoShiharaiGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku2.Location = New System.Drawing.Point(350, 200)
        Me.txtKamikiKyuyoShiharaiGaku2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku2.Name = "txtKamikiKyuyoShiharaiGaku2"
        Me.txtKamikiKyuyoShiharaiGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKyuyoShiharaiGaku2.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKyuyoShiharaiGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku2.TabIndex = 65
        Me.txtKamikiKyuyoShiharaiGaku2.Value = Nothing
        '
        'txtKamikiKazeiUriage2
        '
        Me.txtKamikiKazeiUriage2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamikiKazeiUriage2.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKazeiUriage2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKazeiUriage2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage2.Location = New System.Drawing.Point(350, 176)
        Me.txtKamikiKazeiUriage2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKazeiUriage2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKazeiUriage2.Name = "txtKamikiKazeiUriage2"
        Me.txtKamikiKazeiUriage2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKazeiUriage2.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKazeiUriage2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage2.TabIndex = 64
        Me.txtKamikiKazeiUriage2.Value = Nothing
        '
        'txtKamikiKyuyoShiharaiGaku1
        '
        Me.txtKamikiKyuyoShiharaiGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKyuyoShiharaiGaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKyuyoShiharaiGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKyuyoShiharaiGaku1.Location = New System.Drawing.Point(151, 200)
        Me.txtKamikiKyuyoShiharaiGaku1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku1.Name = "txtKamikiKyuyoShiharaiGaku1"
        Me.txtKamikiKyuyoShiharaiGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKyuyoShiharaiGaku1.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKyuyoShiharaiGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKyuyoShiharaiGaku1.TabIndex = 26
        Me.txtKamikiKyuyoShiharaiGaku1.Value = Nothing
        '
        'txtKamikiKazeiUriage1
        '
        Me.txtKamikiKazeiUriage1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamikiKazeiUriage1.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtKamikiKazeiUriage1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKamikiKazeiUriage1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamikiKazeiUriage1.Location = New System.Drawing.Point(151, 176)
        Me.txtKamikiKazeiUriage1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKamikiKazeiUriage1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKamikiKazeiUriage1.Name = "txtKamikiKazeiUriage1"
        Me.txtKamikiKazeiUriage1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamikiKazeiUriage1.Size = New System.Drawing.Size(173, 21)
        Me.txtKamikiKazeiUriage1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamikiKazeiUriage1.TabIndex = 25
        Me.txtKamikiKazeiUriage1.Value = Nothing
        '
        'lblZenzennen
        '
        appearance116.TextHAlignAsString = "Center"
        appearance116.TextVAlignAsString = "Middle"
        Me.lblZenzennen.Appearance = appearance116
        Me.lblZenzennen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenzennen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZenzennen.Location = New System.Drawing.Point(135, 0)
        Me.lblZenzennen.Name = "lblZenzennen"
        Me.lblZenzennen.Size = New System.Drawing.Size(202, 19)
        Me.lblZenzennen.TabIndex = 1
        Me.lblZenzennen.Text = "前々年"
        '
        'JalnorexLabel3
        '
        Me.JalnorexLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel3.Location = New System.Drawing.Point(135, 174)
        Me.JalnorexLabel3.Name = "JalnorexLabel3"
        Me.JalnorexLabel3.Size = New System.Drawing.Size(202, 25)
        Me.JalnorexLabel3.TabIndex = 417
        '
        'JalnorexLabel10
        '
        Me.JalnorexLabel10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel10.Location = New System.Drawing.Point(735, 198)
        Me.JalnorexLabel10.Name = "JalnorexLabel10"
        Me.JalnorexLabel10.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel10.TabIndex = 424
        '
        'JalnorexLabel9
        '
        Me.JalnorexLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel9.Location = New System.Drawing.Point(535, 198)
        Me.JalnorexLabel9.Name = "JalnorexLabel9"
        Me.JalnorexLabel9.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel9.TabIndex = 423
        '
        'JalnorexLabel8
        '
        Me.JalnorexLabel8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel8.Location = New System.Drawing.Point(336, 198)
        Me.JalnorexLabel8.Name = "JalnorexLabel8"
        Me.JalnorexLabel8.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel8.TabIndex = 422
        '
        'JalnorexLabel7
        '
        Me.JalnorexLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel7.Location = New System.Drawing.Point(135, 198)
        Me.JalnorexLabel7.Name = "JalnorexLabel7"
        Me.JalnorexLabel7.Size = New System.Drawing.Size(202, 25)
        Me.JalnorexLabel7.TabIndex = 421
        '
        'JalnorexLabel6
        '
        Me.JalnorexLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel6.Location = New System.Drawing.Point(735, 174)
        Me.JalnorexLabel6.Name = "JalnorexLabel6"
        Me.JalnorexLabel6.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel6.TabIndex = 420
        '
        'JalnorexLabel5
        '
        Me.JalnorexLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel5.Location = New System.Drawing.Point(535, 174)
        Me.JalnorexLabel5.Name = "JalnorexLabel5"
        Me.JalnorexLabel5.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel5.TabIndex = 419
        '
        'JalnorexLabel4
        '
        Me.JalnorexLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel4.Location = New System.Drawing.Point(335, 174)
        Me.JalnorexLabel4.Name = "JalnorexLabel4"
        Me.JalnorexLabel4.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel4.TabIndex = 418
        '
        'lblKamikiJunUriage
        '
        appearance123.TextHAlignAsString = "Center"
        appearance123.TextVAlignAsString = "Middle"
        Me.lblKamikiJunUriage.Appearance = appearance123
        Me.lblKamikiJunUriage.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamikiJunUriage.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamikiJunUriage.Location = New System.Drawing.Point(0, 174)
        Me.lblKamikiJunUriage.Name = "lblKamikiJunUriage"
        Me.lblKamikiJunUriage.Size = New System.Drawing.Size(136, 25)
        Me.lblKamikiJunUriage.TabIndex = 142
        Me.lblKamikiJunUriage.Text = "上期課税売上高"
        '
        'txtItaru4
        '
        Me.txtItaru4.Day = 0
        Me.txtItaru4.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru4.Era = ""
        Me.txtItaru4.EraNumber = 0
        Me.txtItaru4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru4.Location = New System.Drawing.Point(744, 68)
        Me.txtItaru4.Month = 0
        Me.txtItaru4.Name = "txtItaru4"
        Me.txtItaru4.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru4.TabIndex = 118
        Me.txtItaru4.Value = New Date(CType(0, Long))
        Me.txtItaru4.Year = 0
        '
        'txtJi4
        '
        Me.txtJi4.Day = 0
        Me.txtJi4.DefaultValue = New Date(CType(0, Long))
        Me.txtJi4.Era = ""
        Me.txtJi4.EraNumber = 0
        Me.txtJi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJi4.Location = New System.Drawing.Point(744, 44)
        Me.txtJi4.Month = 0
        Me.txtJi4.Name = "txtJi4"
        Me.txtJi4.Size = New System.Drawing.Size(184, 21)
        Me.txtJi4.TabIndex = 116
        Me.txtJi4.Value = New Date(CType(0, Long))
        Me.txtJi4.Year = 0
        '
        'txtItaru3
        '
        Me.txtItaru3.Day = 0
        Me.txtItaru3.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru3.Era = ""
        Me.txtItaru3.EraNumber = 0
        Me.txtItaru3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru3.Location = New System.Drawing.Point(544, 68)
        Me.txtItaru3.Month = 0
        Me.txtItaru3.Name = "txtItaru3"
        Me.txtItaru3.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru3.TabIndex = 86
        Me.txtItaru3.Value = New Date(CType(0, Long))
        Me.txtItaru3.Year = 0
        '
        'txtJi3
        '
        Me.txtJi3.Day = 0
        Me.txtJi3.DefaultValue = New Date(CType(0, Long))
        Me.txtJi3.Era = ""
        Me.txtJi3.EraNumber = 0
        Me.txtJi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJi3.Location = New System.Drawing.Point(544, 44)
        Me.txtJi3.Month = 0
        Me.txtJi3.Name = "txtJi3"
        Me.txtJi3.Size = New System.Drawing.Size(184, 21)
        Me.txtJi3.TabIndex = 84
        Me.txtJi3.Value = New Date(CType(0, Long))
        Me.txtJi3.Year = 0
        '
        'txtItaru2
        '
        Me.txtItaru2.Day = 0
        Me.txtItaru2.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru2.Era = ""
        Me.txtItaru2.EraNumber = 0
        Me.txtItaru2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru2.Location = New System.Drawing.Point(344, 68)
        Me.txtItaru2.Month = 0
        Me.txtItaru2.Name = "txtItaru2"
        Me.txtItaru2.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru2.TabIndex = 54
        Me.txtItaru2.Value = New Date(CType(0, Long))
        Me.txtItaru2.Year = 0
        '
        'txtJi2
        '
        Me.txtJi2.Day = 0
        Me.txtJi2.DefaultValue = New Date(CType(0, Long))
        Me.txtJi2.Era = ""
        Me.txtJi2.EraNumber = 0
        Me.txtJi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJi2.Location = New System.Drawing.Point(344, 44)
        Me.txtJi2.Month = 0
        Me.txtJi2.Name = "txtJi2"
        Me.txtJi2.Size = New System.Drawing.Size(184, 21)
        Me.txtJi2.TabIndex = 52
        Me.txtJi2.Value = New Date(CType(0, Long))
        Me.txtJi2.Year = 0
        '
        'txtItaru1
        '
        Me.txtItaru1.Day = 0
        Me.txtItaru1.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru1.Era = ""
        Me.txtItaru1.EraNumber = 0
        Me.txtItaru1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru1.Location = New System.Drawing.Point(143, 68)
        Me.txtItaru1.Month = 0
        Me.txtItaru1.Name = "txtItaru1"
        Me.txtItaru1.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru1.TabIndex = 12
        Me.txtItaru1.Value = New Date(CType(0, Long))
        Me.txtItaru1.Year = 0
        '
        'txtJi1
        '
        Me.txtJi1.Day = 0
        Me.txtJi1.DefaultValue = New Date(CType(0, Long))
        Me.txtJi1.Era = ""
        Me.txtJi1.EraNumber = 0
        Me.txtJi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJi1.Location = New System.Drawing.Point(143, 44)
        Me.txtJi1.Month = 0
        Me.txtJi1.Name = "txtJi1"
        Me.txtJi1.Size = New System.Drawing.Size(184, 21)
        Me.txtJi1.TabIndex = 9
        Me.txtJi1.Value = New Date(CType(0, Long))
        Me.txtJi1.Year = 0
        '
        'txtZeigakuKani4
        '
        Me.txtZeigakuKani4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKani4.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtZeigakuKani4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuKani4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani4.Location = New System.Drawing.Point(750, 344)
        Me.txtZeigakuKani4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuKani4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuKani4.Name = "txtZeigakuKani4"
        Me.txtZeigakuKani4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigakuKani4.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuKani4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani4.TabIndex = 139
        Me.txtZeigakuKani4.Value = Nothing
        '
        'txtZeigakuHonsoku4
        '
        Me.txtZeigakuHonsoku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuHonsoku4.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtZeigakuHonsoku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuHonsoku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku4.Location = New System.Drawing.Point(750, 320)
        Me.txtZeigakuHonsoku4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuHonsoku4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuHonsoku4.Name = "txtZeigakuHonsoku4"
        Me.txtZeigakuHonsoku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigakuHonsoku4.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuHonsoku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku4.TabIndex = 137
        Me.txtZeigakuHonsoku4.Value = Nothing
        '
        'JalnorexLabel79
        '
        Me.JalnorexLabel79.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel79.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel79.Location = New System.Drawing.Point(735, 342)
        Me.JalnorexLabel79.Name = "JalnorexLabel79"
        Me.JalnorexLabel79.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel79.TabIndex = 138
        '
        'JalnorexLabel80
        '
        Me.JalnorexLabel80.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel80.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel80.Location = New System.Drawing.Point(735, 318)
        Me.JalnorexLabel80.Name = "JalnorexLabel80"
        Me.JalnorexLabel80.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel80.TabIndex = 136
        '
        'txtZeigakuKani3
        '
        Me.txtZeigakuKani3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKani3.ClearAction = GrapeCity.Win.Input.ClearAction.CellClear
        Me.txtZeigakuKani3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuKani3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani3.Location = New System.Drawing.Point(550, 344)
        Me.txtZeigakuKani3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuKani3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuKani3.Name = "txtZeigakuKani3"
    End Sub

End Class
