Partial Class frmZaiKsHyoshi
    Inherits Framework.UI.TreePageBase2

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents txtAddress1 As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtAddress2 As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents txtHyodai As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKisu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKisu2 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHyoushi As Framework.UI.JalnorexPanel
    Friend WithEvents txtKisu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKomonsakiName As Framework.UI.JalnorexResultTextEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKsHyoshi))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.txtHyodai = New Framework.UI.JalnorexTextEditor
        Me.lblKisu1 = New Framework.UI.JalnorexLabel
        Me.lblKisu2 = New Framework.UI.JalnorexLabel
        Me.txtKomonsakiName = New Framework.UI.JalnorexResultTextEditor
        Me.txtAddress1 = New Framework.UI.JalnorexResultTextEditor
        Me.txtAddress2 = New Framework.UI.JalnorexResultTextEditor
        Me.pnlHyoushi = New Framework.UI.JalnorexPanel
        Me.txtKisu = New Framework.UI.JalnorexResultNumericEditor
        CType(Me.txtHyodai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoushi.SuspendLayout()
        CType(Me.txtKisu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 543)
        Me.btnAffirmation.TabIndex = 1
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 60
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(40, 20)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "表紙"
        '
        'txtHyodai
        '
        Me.txtHyodai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtHyodai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyodai.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyodai.Location = New System.Drawing.Point(306, 16)
        Me.txtHyodai.MaxLength = 24
        Me.txtHyodai.Name = "txtHyodai"
        Me.txtHyodai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtHyodai.Size = New System.Drawing.Size(199, 20)
        Me.txtHyodai.TabIndex = 0
        Me.txtHyodai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblKisu1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKisu1.Appearance = Appearance1
        Me.lblKisu1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKisu1.Location = New System.Drawing.Point(356, 157)
        Me.lblKisu1.Name = "lblKisu1"
        Me.lblKisu1.Size = New System.Drawing.Size(32, 20)
        Me.lblKisu1.TabIndex = 64
        Me.lblKisu1.Text = "（第"
        '
        'lblKisu2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKisu2.Appearance = Appearance2
        Me.lblKisu2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKisu2.Location = New System.Drawing.Point(426, 157)
        Me.lblKisu2.Name = "lblKisu2"
        Me.lblKisu2.Size = New System.Drawing.Size(32, 20)
        Me.lblKisu2.TabIndex = 65
        Me.lblKisu2.Text = "期）"
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtKomonsakiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKomonsakiName.Location = New System.Drawing.Point(241, 380)
        Me.txtKomonsakiName.MaxLength = 40
        Me.txtKomonsakiName.Name = "txtKomonsakiName"
        Me.txtKomonsakiName.ReadOnly = True
        Me.txtKomonsakiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKomonsakiName.Size = New System.Drawing.Size(328, 20)
        Me.txtKomonsakiName.TabIndex = 2
        Me.txtKomonsakiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtAddress1
        '
        Me.txtAddress1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress1.Location = New System.Drawing.Point(241, 417)
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.ReadOnly = True
        Me.txtAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtAddress1.Size = New System.Drawing.Size(328, 20)
        Me.txtAddress1.TabIndex = 3
        Me.txtAddress1.Text = "住所１"
        Me.txtAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtAddress2
        '
        Me.txtAddress2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress2.Location = New System.Drawing.Point(241, 436)
        Me.txtAddress2.MaxLength = 40
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.ReadOnly = True
        Me.txtAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtAddress2.Size = New System.Drawing.Size(328, 20)
        Me.txtAddress2.TabIndex = 4
        Me.txtAddress2.Text = "住所２"
        Me.txtAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'pnlHyoushi
        '
        Me.pnlHyoushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoushi.Controls.Add(Me.txtKisu)
        Me.pnlHyoushi.Controls.Add(Me.txtHyodai)
        Me.pnlHyoushi.Controls.Add(Me.txtKomonsakiName)
        Me.pnlHyoushi.Controls.Add(Me.txtAddress1)
        Me.pnlHyoushi.Controls.Add(Me.txtAddress2)
        Me.pnlHyoushi.Controls.Add(Me.lblKisu1)
        Me.pnlHyoushi.Controls.Add(Me.lblKisu2)
        Me.pnlHyoushi.Location = New System.Drawing.Point(24, 32)
        Me.pnlHyoushi.Name = "pnlHyoushi"
        Me.pnlHyoushi.Size = New System.Drawing.Size(812, 472)
        Me.pnlHyoushi.TabIndex = 0
        '
        'txtKisu
        '
        Me.txtKisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKisu.ClearAction = GrapeCity.Win.Input.ClearAction.DataSourceValue
        Me.txtKisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtKisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKisu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtKisu.Location = New System.Drawing.Point(390, 157)
        Me.txtKisu.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKisu.Name = "txtKisu"
        Me.txtKisu.ReadOnly = True
        Me.txtKisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKisu.Size = New System.Drawing.Size(31, 20)
        Me.txtKisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKisu.TabIndex = 1
        Me.txtKisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKisu.Value = Nothing
        '
        'frmZaiKsHyoshi
        '
        Me.Controls.Add(Me.pnlHyoushi)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiKsHyoshi"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHyoushi, 0)
        CType(Me.txtHyodai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoushi.ResumeLayout(False)
        CType(Me.txtKisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
