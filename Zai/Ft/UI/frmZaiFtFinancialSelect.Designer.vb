<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtFinancialSelect
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblSelectAccount As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKikanFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents uclKikanTo As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblKikanTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblAiteKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboAiteKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboSelectAccount As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblSelectAccount = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboSelectAccount = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclKikanFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.uclKikanTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.lblKikanTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblAiteKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboAiteKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        CType(Me.cboSelectAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAiteKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(351, 224)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(455, 224)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSelectAccount
        '
        Me.lblSelectAccount.Location = New System.Drawing.Point(16, 16)
        Me.lblSelectAccount.Name = "lblSelectAccount"
        Me.lblSelectAccount.Size = New System.Drawing.Size(292, 20)
        Me.lblSelectAccount.TabIndex = 0
        Me.lblSelectAccount.TabStop = False
        Me.lblSelectAccount.Text = "明細を取り込む金融機関を選択してください"
        '
        'lblKikan
        '
        Me.lblKikan.Location = New System.Drawing.Point(16, 80)
        Me.lblKikan.Name = "lblKikan"
        Me.lblKikan.Size = New System.Drawing.Size(292, 20)
        Me.lblKikan.TabIndex = 2
        Me.lblKikan.TabStop = False
        Me.lblKikan.Text = "明細を取り込む期間を指定してください"
        '
        'cboSelectAccount
        '
        Me.cboSelectAccount.ControlEffect = GrapeCity.Win.Input.ControlEffect.[New]
        Me.cboSelectAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSelectAccount.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSelectAccount.Location = New System.Drawing.Point(88, 42)
        Me.cboSelectAccount.MaxLength = 20
        Me.cboSelectAccount.Name = "cboSelectAccount"
        Me.cboSelectAccount.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabAction, GrapeCity.Win.Input.KeyActions.ReverseTabAction})
        Me.cboSelectAccount.Size = New System.Drawing.Size(404, 20)
        Me.cboSelectAccount.TabIndex = 0
        Me.cboSelectAccount.Value = ""
        '
        'uclKikanFrom
        '
        Me.uclKikanFrom.Day = 0
        Me.uclKikanFrom.DefaultEra = Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.CurrentEra
        Me.uclKikanFrom.DefaultValue = New Date(CType(0, Long))
        Me.uclKikanFrom.Era = "令和"
        Me.uclKikanFrom.EraNumber = 5
        Me.uclKikanFrom.EraRangeDate = New Date(CType(0, Long))
        Me.uclKikanFrom.EraSetting = True
        Me.uclKikanFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKikanFrom.Location = New System.Drawing.Point(88, 106)
        Me.uclKikanFrom.Month = 0
        Me.uclKikanFrom.Name = "uclKikanFrom"
        Me.uclKikanFrom.Size = New System.Drawing.Size(190, 21)
        Me.uclKikanFrom.TabIndex = 1
        Me.uclKikanFrom.Value = New Date(CType(0, Long))
        Me.uclKikanFrom.Year = 0
        '
        'uclKikanTo
        '
        Me.uclKikanTo.Day = 0
        Me.uclKikanTo.DefaultEra = Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.CurrentEra
        Me.uclKikanTo.DefaultValue = New Date(CType(0, Long))
        Me.uclKikanTo.Era = "令和"
        Me.uclKikanTo.EraNumber = 5
        Me.uclKikanTo.EraRangeDate = New Date(CType(0, Long))
        Me.uclKikanTo.EraSetting = True
        Me.uclKikanTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKikanTo.Location = New System.Drawing.Point(323, 106)
        Me.uclKikanTo.Month = 0
        Me.uclKikanTo.Name = "uclKikanTo"
        Me.uclKikanTo.Size = New System.Drawing.Size(190, 21)
        Me.uclKikanTo.TabIndex = 2
        Me.uclKikanTo.Value = New Date(CType(0, Long))
        Me.uclKikanTo.Year = 0
        '
        'lblKikanTo
        '
        appearance20.TextVAlignAsString = "Middle"
        Me.lblKikanTo.Appearance = appearance20
        Me.lblKikanTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikanTo.Location = New System.Drawing.Point(292, 108)
        Me.lblKikanTo.Name = "lblKikanTo"
        Me.lblKikanTo.Size = New System.Drawing.Size(17, 20)
        Me.lblKikanTo.TabIndex = 65
        Me.lblKikanTo.Text = "～"
        '
        'lblAiteKamoku
        '
        Me.lblAiteKamoku.Location = New System.Drawing.Point(16, 149)
        Me.lblAiteKamoku.Name = "lblAiteKamoku"
        Me.lblAiteKamoku.Size = New System.Drawing.Size(292, 20)
        Me.lblAiteKamoku.TabIndex = 66
        Me.lblAiteKamoku.TabStop = False
        Me.lblAiteKamoku.Text = "相手科目の取込方法を選択してください"
        '
        'cboAiteKamoku
        '
        Me.cboAiteKamoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[New]
        Me.cboAiteKamoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAiteKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboAiteKamoku.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "販売管理費として取り込む", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "製造原価として取り込む", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboAiteKamoku.Location = New System.Drawing.Point(88, 179)
        Me.cboAiteKamoku.MaxLength = 20
        Me.cboAiteKamoku.Name = "cboAiteKamoku"
        Me.cboAiteKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabAction, GrapeCity.Win.Input.KeyActions.ReverseTabAction})
        Me.cboAiteKamoku.Size = New System.Drawing.Size(254, 20)
        Me.cboAiteKamoku.TabIndex = 3
        Me.cboAiteKamoku.Value = ""
        '
        'frmZaiFtFinancialSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(553, 264)
        Me.Controls.Add(Me.cboAiteKamoku)
        Me.Controls.Add(Me.lblAiteKamoku)
        Me.Controls.Add(Me.lblKikanTo)
        Me.Controls.Add(Me.uclKikanTo)
        Me.Controls.Add(Me.uclKikanFrom)
        Me.Controls.Add(Me.cboSelectAccount)
        Me.Controls.Add(Me.lblKikan)
        Me.Controls.Add(Me.lblSelectAccount)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFtFinancialSelect"
        Me.Text = "金融機関選択"
        CType(Me.cboSelectAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAiteKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
