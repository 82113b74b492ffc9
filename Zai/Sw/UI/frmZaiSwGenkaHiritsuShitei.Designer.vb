<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwGenkaHiritsuShitei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents txtZenkiGenkaHiritsu As Framework.UI.JalnorexNumericEditor
    Private WithEvents gpbZenki As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbToki As Framework.UI.JalnorexGroupBox
    Private WithEvents uclShohinZenZandaka As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclUriagedaka As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclZenkiGenkaHiritsu As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclTokiGenkaHiritsu As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents txtShohinZenZandaka As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtUriagedaka As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtTokiGenkaHiritsu As Framework.UI.JalnorexNumericEditor
    Private WithEvents btnOK As Framework.UI.JalnorexButton
    Private WithEvents btnCancel As Framework.UI.JalnorexButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbZenki = New Framework.UI.JalnorexGroupBox
        Me.uclShohinZenZandaka = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclUriagedaka = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclZenkiGenkaHiritsu = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtShohinZenZandaka = New Framework.UI.JalnorexNumericEditor
        Me.txtUriagedaka = New Framework.UI.JalnorexNumericEditor
        Me.txtZenkiGenkaHiritsu = New Framework.UI.JalnorexNumericEditor
        Me.gpbToki = New Framework.UI.JalnorexGroupBox
        Me.uclTokiGenkaHiritsu = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtTokiGenkaHiritsu = New Framework.UI.JalnorexNumericEditor
        Me.btnOK = New Framework.UI.JalnorexButton
        Me.btnCancel = New Framework.UI.JalnorexButton
        CType(Me.gpbZenki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZenki.SuspendLayout()
        CType(Me.txtShohinZenZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriagedaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiGenkaHiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbToki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbToki.SuspendLayout()
        CType(Me.txtTokiGenkaHiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbZenki
        '
        Me.gpbZenki.Controls.Add(Me.uclShohinZenZandaka)
        Me.gpbZenki.Controls.Add(Me.uclUriagedaka)
        Me.gpbZenki.Controls.Add(Me.uclZenkiGenkaHiritsu)
        Me.gpbZenki.Controls.Add(Me.txtShohinZenZandaka)
        Me.gpbZenki.Controls.Add(Me.txtUriagedaka)
        Me.gpbZenki.Controls.Add(Me.txtZenkiGenkaHiritsu)
        Me.gpbZenki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbZenki.HeaderAppearance = Appearance22
        Me.gpbZenki.Location = New System.Drawing.Point(16, 16)
        Me.gpbZenki.Name = "gpbZenki"
        Me.gpbZenki.Size = New System.Drawing.Size(288, 120)
        Me.gpbZenki.TabIndex = 2
        Me.gpbZenki.Text = "前期"
        '
        'uclShohinZenZandaka
        '
        Me.uclShohinZenZandaka.Location = New System.Drawing.Point(16, 24)
        Me.uclShohinZenZandaka.Name = "uclShohinZenZandaka"
        Me.uclShohinZenZandaka.Size = New System.Drawing.Size(120, 20)
        Me.uclShohinZenZandaka.TabIndex = 0
        Me.uclShohinZenZandaka.TabStop = False
        Me.uclShohinZenZandaka.Text = "商品の前期末残高"
        '
        'uclUriagedaka
        '
        Me.uclUriagedaka.Location = New System.Drawing.Point(16, 56)
        Me.uclUriagedaka.Name = "uclUriagedaka"
        Me.uclUriagedaka.Size = New System.Drawing.Size(120, 20)
        Me.uclUriagedaka.TabIndex = 2
        Me.uclUriagedaka.TabStop = False
        Me.uclUriagedaka.Text = "売上高"
        '
        'uclZenkiGenkaHiritsu
        '
        Me.uclZenkiGenkaHiritsu.Location = New System.Drawing.Point(16, 88)
        Me.uclZenkiGenkaHiritsu.Name = "uclZenkiGenkaHiritsu"
        Me.uclZenkiGenkaHiritsu.Size = New System.Drawing.Size(120, 20)
        Me.uclZenkiGenkaHiritsu.TabIndex = 0
        Me.uclZenkiGenkaHiritsu.TabStop = False
        Me.uclZenkiGenkaHiritsu.Text = "原価比率"
        '
        'txtShohinZenZandaka
        '
        Me.txtShohinZenZandaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohinZenZandaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohinZenZandaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtShohinZenZandaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohinZenZandaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohinZenZandaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohinZenZandaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("############0", "", "", "-", "", "0", "")
        Me.txtShohinZenZandaka.Location = New System.Drawing.Point(140, 24)
        Me.txtShohinZenZandaka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtShohinZenZandaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtShohinZenZandaka.Name = "txtShohinZenZandaka"
        Me.txtShohinZenZandaka.ReadOnly = True
        Me.txtShohinZenZandaka.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtShohinZenZandaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtShohinZenZandaka.Size = New System.Drawing.Size(136, 20)
        Me.txtShohinZenZandaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohinZenZandaka.TabIndex = 1
        Me.txtShohinZenZandaka.TabStop = False
        Me.txtShohinZenZandaka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShohinZenZandaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohinZenZandaka.Value = Nothing
        '
        'txtUriagedaka
        '
        Me.txtUriagedaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriagedaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriagedaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtUriagedaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtUriagedaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriagedaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("############0", "", "", "-", "", "0", "")
        Me.txtUriagedaka.Location = New System.Drawing.Point(140, 56)
        Me.txtUriagedaka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtUriagedaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtUriagedaka.Name = "txtUriagedaka"
        Me.txtUriagedaka.ReadOnly = True
        Me.txtUriagedaka.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtUriagedaka.Size = New System.Drawing.Size(136, 20)
        Me.txtUriagedaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtUriagedaka.TabIndex = 3
        Me.txtUriagedaka.TabStop = False
        Me.txtUriagedaka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtUriagedaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriagedaka.Value = Nothing
        '
        'txtZenkiGenkaHiritsu
        '
        Me.txtZenkiGenkaHiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiGenkaHiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiGenkaHiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtZenkiGenkaHiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtZenkiGenkaHiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGenkaHiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGenkaHiritsu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtZenkiGenkaHiritsu.Location = New System.Drawing.Point(140, 88)
        Me.txtZenkiGenkaHiritsu.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtZenkiGenkaHiritsu.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147352576})
        Me.txtZenkiGenkaHiritsu.Name = "txtZenkiGenkaHiritsu"
        Me.txtZenkiGenkaHiritsu.ReadOnly = True
        Me.txtZenkiGenkaHiritsu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtZenkiGenkaHiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtZenkiGenkaHiritsu.Size = New System.Drawing.Size(64, 20)
        Me.txtZenkiGenkaHiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGenkaHiritsu.TabIndex = 4
        Me.txtZenkiGenkaHiritsu.TabStop = False
        Me.txtZenkiGenkaHiritsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiGenkaHiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiGenkaHiritsu.Value = Nothing
        '
        'gpbToki
        '
        Me.gpbToki.Controls.Add(Me.uclTokiGenkaHiritsu)
        Me.gpbToki.Controls.Add(Me.txtTokiGenkaHiritsu)
        Me.gpbToki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbToki.HeaderAppearance = Appearance24
        Me.gpbToki.Location = New System.Drawing.Point(16, 144)
        Me.gpbToki.Name = "gpbToki"
        Me.gpbToki.Size = New System.Drawing.Size(288, 56)
        Me.gpbToki.TabIndex = 0
        Me.gpbToki.Text = "当期"
        '
        'uclTokiGenkaHiritsu
        '
        Me.uclTokiGenkaHiritsu.Location = New System.Drawing.Point(16, 24)
        Me.uclTokiGenkaHiritsu.Name = "uclTokiGenkaHiritsu"
        Me.uclTokiGenkaHiritsu.Size = New System.Drawing.Size(120, 20)
        Me.uclTokiGenkaHiritsu.TabIndex = 0
        Me.uclTokiGenkaHiritsu.TabStop = False
        Me.uclTokiGenkaHiritsu.Text = "原価比率"
        '
        'txtTokiGenkaHiritsu
        '
        Me.txtTokiGenkaHiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiGenkaHiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtTokiGenkaHiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtTokiGenkaHiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGenkaHiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiGenkaHiritsu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtTokiGenkaHiritsu.Location = New System.Drawing.Point(140, 24)
        Me.txtTokiGenkaHiritsu.MaxValue = New Decimal(New Integer() {10000, 0, 0, 131072})
        Me.txtTokiGenkaHiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiGenkaHiritsu.Name = "txtTokiGenkaHiritsu"
        Me.txtTokiGenkaHiritsu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTokiGenkaHiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.ControlSpecific, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtTokiGenkaHiritsu.Size = New System.Drawing.Size(64, 20)
        Me.txtTokiGenkaHiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGenkaHiritsu.TabIndex = 1
        Me.txtTokiGenkaHiritsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiGenkaHiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiGenkaHiritsu.Value = Nothing
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(120, 216)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(216, 216)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiSwGenkaHiritsuShitei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(322, 264)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbToki)
        Me.Controls.Add(Me.gpbZenki)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsModalDialog = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwGenkaHiritsuShitei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "原価比率指定"
        CType(Me.gpbZenki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZenki.ResumeLayout(False)
        CType(Me.txtShohinZenZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiGenkaHiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbToki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbToki.ResumeLayout(False)
        CType(Me.txtTokiGenkaHiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
