Partial Class frmZaiRangaiControl
    Inherits Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents lblSankou As Framework.UI.JalnorexLabel
    Private WithEvents lblEn1 As Framework.UI.JalnorexLabel
    Private WithEvents lblEn2 As Framework.UI.JalnorexLabel
    Private WithEvents lblEn3 As Framework.UI.JalnorexLabel
    Private WithEvents lblKingakuName3 As Framework.UI.JalnorexLabel
    Private WithEvents lblKingakuName2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKingakuName1 As Framework.UI.JalnorexLabel
    Private WithEvents txtKingaku1 As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtKingaku3 As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtKingaku2 As Framework.UI.JalnorexNumericEditor

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャも Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使って変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblEn2 = New Framework.UI.JalnorexLabel()
        Me.lblEn3 = New Framework.UI.JalnorexLabel()
        Me.lblEn1 = New Framework.UI.JalnorexLabel()
        Me.lblKingakuName3 = New Framework.UI.JalnorexLabel()
        Me.lblKingakuName2 = New Framework.UI.JalnorexLabel()
        Me.lblKingakuName1 = New Framework.UI.JalnorexLabel()
        Me.lblSankou = New Framework.UI.JalnorexLabel()
        Me.txtKingaku1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku3 = New Framework.UI.JalnorexNumericEditor()
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEn2
        '
        Me.lblEn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(405, 30)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(16, 20)
        Me.lblEn2.TabIndex = 8
        Me.lblEn2.Text = "円"
        '
        'lblEn3
        '
        Me.lblEn3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3.Location = New System.Drawing.Point(405, 58)
        Me.lblEn3.Name = "lblEn3"
        Me.lblEn3.Size = New System.Drawing.Size(16, 20)
        Me.lblEn3.TabIndex = 9
        Me.lblEn3.Text = "円"
        '
        'lblEn1
        '
        Me.lblEn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(405, 2)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(16, 20)
        Me.lblEn1.TabIndex = 7
        Me.lblEn1.Text = "円"
        '
        'lblKingakuName3
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKingakuName3.Appearance = Appearance15
        Me.lblKingakuName3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingakuName3.Location = New System.Drawing.Point(62, 58)
        Me.lblKingakuName3.Name = "lblKingakuName3"
        Me.lblKingakuName3.Size = New System.Drawing.Size(196, 20)
        Me.lblKingakuName3.TabIndex = 3
        Me.lblKingakuName3.Text = "減損損損失累計額"
        '
        'lblKingakuName2
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKingakuName2.Appearance = Appearance16
        Me.lblKingakuName2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingakuName2.Location = New System.Drawing.Point(62, 30)
        Me.lblKingakuName2.Name = "lblKingakuName2"
        Me.lblKingakuName2.Size = New System.Drawing.Size(196, 20)
        Me.lblKingakuName2.TabIndex = 2
        Me.lblKingakuName2.Text = "割引手形　の金額"
        '
        'lblKingakuName1
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKingakuName1.Appearance = Appearance17
        Me.lblKingakuName1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKingakuName1.HotTrackAppearance = Appearance18
        Me.lblKingakuName1.Location = New System.Drawing.Point(62, 2)
        Me.lblKingakuName1.Name = "lblKingakuName1"
        Me.lblKingakuName1.Size = New System.Drawing.Size(196, 20)
        Me.lblKingakuName1.TabIndex = 1
        Me.lblKingakuName1.Text = "流動資産の取立不能見込額"
        '
        'lblSankou
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSankou.Appearance = Appearance1
        Me.lblSankou.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSankou.Location = New System.Drawing.Point(0, 2)
        Me.lblSankou.Name = "lblSankou"
        Me.lblSankou.Size = New System.Drawing.Size(56, 20)
        Me.lblSankou.TabIndex = 0
        Me.lblSankou.Text = "※参考"
        '
        'txtKingaku1
        '
        Me.txtKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku1.Location = New System.Drawing.Point(253, 0)
        Me.txtKingaku1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKingaku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKingaku1.Name = "txtKingaku1"
        Me.txtKingaku1.ReadOnly = True
        Me.txtKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku1.Size = New System.Drawing.Size(148, 20)
        Me.txtKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1.TabIndex = 4
        Me.txtKingaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKingaku2
        '
        Me.txtKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku2.Location = New System.Drawing.Point(253, 28)
        Me.txtKingaku2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKingaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKingaku2.Name = "txtKingaku2"
        Me.txtKingaku2.ReadOnly = True
        Me.txtKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku2.Size = New System.Drawing.Size(148, 20)
        Me.txtKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2.TabIndex = 5
        Me.txtKingaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKingaku3
        '
        Me.txtKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku3.Location = New System.Drawing.Point(253, 56)
        Me.txtKingaku3.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKingaku3.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKingaku3.Name = "txtKingaku3"
        Me.txtKingaku3.ReadOnly = True
        Me.txtKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku3.Size = New System.Drawing.Size(148, 20)
        Me.txtKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3.TabIndex = 6
        Me.txtKingaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiRangaiControl
        '
        Me.Controls.Add(Me.txtKingaku3)
        Me.Controls.Add(Me.txtKingaku2)
        Me.Controls.Add(Me.txtKingaku1)
        Me.Controls.Add(Me.lblSankou)
        Me.Controls.Add(Me.lblEn2)
        Me.Controls.Add(Me.lblEn3)
        Me.Controls.Add(Me.lblEn1)
        Me.Controls.Add(Me.lblKingakuName1)
        Me.Controls.Add(Me.lblKingakuName2)
        Me.Controls.Add(Me.lblKingakuName3)
        Me.Name = "frmZaiRangaiControl"
        Me.Size = New System.Drawing.Size(422, 79)
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
