Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    '''<summary>
    '''アプリケーション特定の初期化
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'txtZeigakuKani3
        '
        Me.txtZeigakuKani3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuKani3.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuKani3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani3.TabIndex = 107
        Me.txtZeigakuKani3.Value = Nothing
        '
        'txtZeigakuHonsoku3
        '
        Me.txtZeigakuHonsoku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuHonsoku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZeigakuHonsoku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuHonsoku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku3.Location = New System.Drawing.Point(550, 320)
        Me.txtZeigakuHonsoku3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuHonsoku3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuHonsoku3.Name = "txtZeigakuHonsoku3"
        Me.txtZeigakuHonsoku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuHonsoku3.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuHonsoku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku3.TabIndex = 105
        Me.txtZeigakuHonsoku3.Value = Nothing
        '
        'JalnorexLabel77
        '
        Me.JalnorexLabel77.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel77.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel77.Location = New System.Drawing.Point(535, 342)
        Me.JalnorexLabel77.Name = "JalnorexLabel77"
        Me.JalnorexLabel77.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel77.TabIndex = 106
        '
        'JalnorexLabel78
        '
        Me.JalnorexLabel78.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel78.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel78.Location = New System.Drawing.Point(535, 318)
        Me.JalnorexLabel78.Name = "JalnorexLabel78"
        Me.JalnorexLabel78.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel78.TabIndex = 104
        '
        'txtZeigakuKani2
        '
        Me.txtZeigakuKani2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKani2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZeigakuKani2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuKani2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani2.Location = New System.Drawing.Point(350, 344)
        Me.txtZeigakuKani2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuKani2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuKani2.Name = "txtZeigakuKani2"
        Me.txtZeigakuKani2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuKani2.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuKani2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani2.TabIndex = 75
        Me.txtZeigakuKani2.Value = Nothing
        '
        'txtZeigakuHonsoku2
        '
        Me.txtZeigakuHonsoku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuHonsoku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZeigakuHonsoku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuHonsoku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku2.Location = New System.Drawing.Point(350, 320)
        Me.txtZeigakuHonsoku2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuHonsoku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuHonsoku2.Name = "txtZeigakuHonsoku2"
        Me.txtZeigakuHonsoku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuHonsoku2.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuHonsoku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku2.TabIndex = 73
        Me.txtZeigakuHonsoku2.Value = Nothing
        '
        'JalnorexLabel75
        '
        Me.JalnorexLabel75.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel75.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel75.Location = New System.Drawing.Point(336, 342)
        Me.JalnorexLabel75.Name = "JalnorexLabel75"
        Me.JalnorexLabel75.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel75.TabIndex = 74
        '
        'JalnorexLabel76
        '
        Me.JalnorexLabel76.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel76.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel76.Location = New System.Drawing.Point(336, 318)
        Me.JalnorexLabel76.Name = "JalnorexLabel76"
        Me.JalnorexLabel76.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLabel76.TabIndex = 72
        '
        'txtZeigakuKani1
        '
        Me.txtZeigakuKani1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKani1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZeigakuKani1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuKani1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuKani1.Location = New System.Drawing.Point(151, 344)
        Me.txtZeigakuKani1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuKani1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuKani1.Name = "txtZeigakuKani1"
        Me.txtZeigakuKani1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuKani1.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuKani1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKani1.TabIndex = 42
        Me.txtZeigakuKani1.Value = Nothing
        '
        'txtZeigakuHonsoku1
        '
        Me.txtZeigakuHonsoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuHonsoku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZeigakuHonsoku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeigakuHonsoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeigakuHonsoku1.Location = New System.Drawing.Point(151, 320)
        Me.txtZeigakuHonsoku1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeigakuHonsoku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeigakuHonsoku1.Name = "txtZeigakuHonsoku1"
        Me.txtZeigakuHonsoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuHonsoku1.Size = New System.Drawing.Size(173, 21)
        Me.txtZeigakuHonsoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuHonsoku1.TabIndex = 39
        Me.txtZeigakuHonsoku1.Value = Nothing
        '
        'JalnorexLabel54
        '
        Me.JalnorexLabel54.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel54.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel54.Location = New System.Drawing.Point(135, 342)
        Me.JalnorexLabel54.Name = "JalnorexLabel54"
        Me.JalnorexLabel54.Size = New System.Drawing.Size(202, 25)
        Me.JalnorexLabel54.TabIndex = 41
        '
        'JalnorexLabel67
        '
        Me.JalnorexLabel67.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel67.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel67.Location = New System.Drawing.Point(135, 318)
        Me.JalnorexLabel67.Name = "JalnorexLabel67"
        Me.JalnorexLabel67.Size = New System.Drawing.Size(202, 25)
        Me.JalnorexLabel67.TabIndex = 38
        '
        'lblSetsubiToshi
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSetsubiToshi.Appearance = Appearance5
        Me.lblSetsubiToshi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSetsubiToshi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSetsubiToshi.Location = New System.Drawing.Point(0, 270)
        Me.lblSetsubiToshi.Name = "lblSetsubiToshi"
        Me.lblSetsubiToshi.Size = New System.Drawing.Size(136, 25)
        Me.lblSetsubiToshi.TabIndex = 31
        Me.lblSetsubiToshi.Text = "設備投資予定額"
        '
        'JalnorexPanel5
        '
        Me.JalnorexPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JalnorexPanel5.Controls.Add(Me.optKani4)
        Me.JalnorexPanel5.Controls.Add(Me.optMenzei4)
        Me.JalnorexPanel5.Controls.Add(Me.optHonsoku4)
        Me.JalnorexPanel5.Location = New System.Drawing.Point(735, 90)
        Me.JalnorexPanel5.Name = "JalnorexPanel5"
        Me.JalnorexPanel5.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexPanel5.TabIndex = 119
        Me.JalnorexPanel5.TabStop = True
        '
        'optKani4
        '
        Me.optKani4.Location = New System.Drawing.Point(73, 5)
        Me.optKani4.Name = "optKani4"
        Me.optKani4.Size = New System.Drawing.Size(56, 16)
        Me.optKani4.TabIndex = 1
        Me.optKani4.TabStop = True
        Me.optKani4.Text = "簡易"
        '
        'optMenzei4
        '
        Me.optMenzei4.Location = New System.Drawing.Point(138, 5)
        Me.optMenzei4.Name = "optMenzei4"
        Me.optMenzei4.Size = New System.Drawing.Size(56, 16)
        Me.optMenzei4.TabIndex = 2
        Me.optMenzei4.TabStop = True
        Me.optMenzei4.Text = "免税"
        '
        'optHonsoku4
        '
        Me.optHonsoku4.Location = New System.Drawing.Point(8, 5)
        Me.optHonsoku4.Name = "optHonsoku4"
        Me.optHonsoku4.Size = New System.Drawing.Size(56, 16)
        Me.optHonsoku4.TabIndex = 0
        Me.optHonsoku4.TabStop = True
        Me.optHonsoku4.Text = "本則"
        '
        'txtTokkiJiko3
        '
        Me.txtTokkiJiko3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTokkiJiko3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokkiJiko3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtTokkiJiko3.IsScaleChanging = False
        Me.txtTokkiJiko3.Location = New System.Drawing.Point(550, 369)
        Me.txtTokkiJiko3.MaxLength = 20
        Me.txtTokkiJiko3.MaxRow = 3
        Me.txtTokkiJiko3.Name = "txtTokkiJiko3"
        Me.txtTokkiJiko3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTokkiJiko3.Size = New System.Drawing.Size(173, 57)
        Me.txtTokkiJiko3.TabIndex = 109
        Me.txtTokkiJiko3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTokkiJiko4
        '
        Me.txtTokkiJiko4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTokkiJiko4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokkiJiko4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtTokkiJiko4.IsScaleChanging = False
        Me.txtTokkiJiko4.Location = New System.Drawing.Point(750, 369)
        Me.txtTokkiJiko4.MaxLength = 20
        Me.txtTokkiJiko4.MaxRow = 3
        Me.txtTokkiJiko4.Name = "txtTokkiJiko4"
        Me.txtTokkiJiko4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTokkiJiko4.Size = New System.Drawing.Size(173, 57)
        Me.txtTokkiJiko4.TabIndex = 141
        Me.txtTokkiJiko4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTokkiJiko2
        '
        Me.txtTokkiJiko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTokkiJiko2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokkiJiko2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtTokkiJiko2.IsScaleChanging = False
        Me.txtTokkiJiko2.Location = New System.Drawing.Point(350, 369)
        Me.txtTokkiJiko2.MaxLength = 20
        Me.txtTokkiJiko2.MaxRow = 3
        Me.txtTokkiJiko2.Name = "txtTokkiJiko2"
        Me.txtTokkiJiko2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTokkiJiko2.Size = New System.Drawing.Size(173, 57)
        Me.txtTokkiJiko2.TabIndex = 77
        Me.txtTokkiJiko2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTokkiJiko1
        '
        Me.txtTokkiJiko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTokkiJiko1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokkiJiko1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtTokkiJiko1.IsScaleChanging = False
        Me.txtTokkiJiko1.Location = New System.Drawing.Point(151, 369)
        Me.txtTokkiJiko1.MaxLength = 20
        Me.txtTokkiJiko1.MaxRow = 3
        Me.txtTokkiJiko1.Name = "txtTokkiJiko1"
        Me.txtTokkiJiko1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTokkiJiko1.Size = New System.Drawing.Size(173, 57)
        Me.txtTokkiJiko1.TabIndex = 45
        Me.txtTokkiJiko1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtKi4
        '
        Me.txtKi4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKi4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKi4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi4.Location = New System.Drawing.Point(812, 20)
        Me.txtKi4.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi4.Name = "txtKi4"
        Me.txtKi4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKi4.Size = New System.Drawing.Size(40, 21)
        Me.txtKi4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi4.TabIndex = 113
        Me.txtKi4.Value = Nothing
        '
        'txtKi3
        '
        Me.txtKi3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKi3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKi3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKi3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKi3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi3.Location = New System.Drawing.Point(613, 20)
        Me.txtKi3.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi3.Name = "txtKi3"
        Me.txtKi3.ReadOnly = True
        Me.txtKi3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKi3.Size = New System.Drawing.Size(40, 21)
        Me.txtKi3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi3.TabIndex = 81
        Me.txtKi3.TabStop = False
        Me.txtKi3.Value = Nothing
        '
        'txtKi2
        '
        Me.txtKi2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKi2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi2.Location = New System.Drawing.Point(413, 20)
        Me.txtKi2.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi2.Name = "txtKi2"
        Me.txtKi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKi2.Size = New System.Drawing.Size(40, 21)
        Me.txtKi2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi2.TabIndex = 49
        Me.txtKi2.Value = Nothing
        '
        'txtKi1
        '
        Me.txtKi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKi1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "0", "")
        Me.txtKi1.Location = New System.Drawing.Point(212, 20)
        Me.txtKi1.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi1.Name = "txtKi1"
        Me.txtKi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKi1.Size = New System.Drawing.Size(40, 21)
        Me.txtKi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKi1.TabIndex = 5
        Me.txtKi1.Value = Nothing
        '
        'txtKaribaraiShz4
        '
        Me.txtKaribaraiShz4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaribaraiShz4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaribaraiShz4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKaribaraiShz4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKaribaraiShz4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaribaraiShz4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaribaraiShz4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKaribaraiShz4.Location = New System.Drawing.Point(750, 296)
        Me.txtKaribaraiShz4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKaribaraiShz4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKaribaraiShz4.Name = "txtKaribaraiShz4"
        Me.txtKaribaraiShz4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaribaraiShz4.Size = New System.Drawing.Size(173, 21)
        Me.txtKaribaraiShz4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaribaraiShz4.TabIndex = 135
        Me.txtKaribaraiShz4.Value = Nothing
        '
        'txtSetsubiToshi4
        '
        Me.txtSetsubiToshi4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSetsubiToshi4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSetsubiToshi4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtSetsubiToshi4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSetsubiToshi4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSetsubiToshi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetsubiToshi4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSetsubiToshi4.Location = New System.Drawing.Point(750, 272)
        Me.txtSetsubiToshi4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSetsubiToshi4.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSetsubiToshi4.Name = "txtSetsubiToshi4"
        Me.txtSetsubiToshi4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSetsubiToshi4.Size = New System.Drawing.Size(173, 21)
        Me.txtSetsubiToshi4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSetsubiToshi4.TabIndex = 133
        Me.txtSetsubiToshi4.Value = Nothing
        '
        'txtKazeiShire4
        '
        Me.txtKazeiShire4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShire4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShire4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKazeiShire4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShire4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShire4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShire4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShire4.Location = New System.Drawing.Point(750, 248)
        Me.txtKazeiShire4.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    End Sub

End Class
