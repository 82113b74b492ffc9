<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpShiwakeJishoZeiritsuChikanShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbZeiritsuChikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkKingakuChange = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblZeiritsuKbnRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclFromZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        CType(Me.gpbZeiritsuChikan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZeiritsuChikan.SuspendLayout()
        CType(Me.chkKingakuChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbZeiritsuChikan
        '
        Me.gpbZeiritsuChikan.Controls.Add(Me.chkKingakuChange)
        Me.gpbZeiritsuChikan.Controls.Add(Me.lblZeiritsuKbnRightArrow)
        Me.gpbZeiritsuChikan.Controls.Add(Me.uclToZeiritsuKbn)
        Me.gpbZeiritsuChikan.Controls.Add(Me.uclFromZeiritsuKbn)
        Me.gpbZeiritsuChikan.Controls.Add(Me.uclZeiritsuKbn)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbZeiritsuChikan.HeaderAppearance = Appearance1
        Me.gpbZeiritsuChikan.Location = New System.Drawing.Point(16, 16)
        Me.gpbZeiritsuChikan.Name = "gpbZeiritsuChikan"
        Me.gpbZeiritsuChikan.Size = New System.Drawing.Size(408, 96)
        Me.gpbZeiritsuChikan.TabIndex = 0
        Me.gpbZeiritsuChikan.Text = "税率変更設定"
        '
        'chkKingakuChange
        '
        Me.chkKingakuChange.Location = New System.Drawing.Point(16, 64)
        Me.chkKingakuChange.Name = "chkKingakuChange"
        Me.chkKingakuChange.Size = New System.Drawing.Size(328, 20)
        Me.chkKingakuChange.TabIndex = 3
        Me.chkKingakuChange.Text = "税率変更時に税率に合わせて金額も変更する。"
        '
        'lblZeiritsuKbnRightArrow
        '
        Me.lblZeiritsuKbnRightArrow.Location = New System.Drawing.Point(225, 35)
        Me.lblZeiritsuKbnRightArrow.Name = "lblZeiritsuKbnRightArrow"
        Me.lblZeiritsuKbnRightArrow.Size = New System.Drawing.Size(24, 16)
        Me.lblZeiritsuKbnRightArrow.TabIndex = 3
        Me.lblZeiritsuKbnRightArrow.Text = "→"
        '
        'uclToZeiritsuKbn
        '
        Me.uclToZeiritsuKbn.IsAllItemUse = True
        Me.uclToZeiritsuKbn.IsUseBeforeTermNewTax = False
        Me.uclToZeiritsuKbn.Location = New System.Drawing.Point(265, 32)
        Me.uclToZeiritsuKbn.Modified = False
        Me.uclToZeiritsuKbn.Name = "uclToZeiritsuKbn"
        Me.uclToZeiritsuKbn.SelectedItem = Nothing
        Me.uclToZeiritsuKbn.ShowZeroPercentItem = False
        Me.uclToZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclToZeiritsuKbn.TabIndex = 2
        Me.uclToZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclFromZeiritsuKbn
        '
        Me.uclFromZeiritsuKbn.IsAllItemUse = True
        Me.uclFromZeiritsuKbn.IsUseBeforeTermNewTax = False
        Me.uclFromZeiritsuKbn.Location = New System.Drawing.Point(104, 32)
        Me.uclFromZeiritsuKbn.Modified = False
        Me.uclFromZeiritsuKbn.Name = "uclFromZeiritsuKbn"
        Me.uclFromZeiritsuKbn.SelectedItem = Nothing
        Me.uclFromZeiritsuKbn.ShowZeroPercentItem = False
        Me.uclFromZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclFromZeiritsuKbn.TabIndex = 1
        Me.uclFromZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclZeiritsuKbn
        '
        Me.uclZeiritsuKbn.Location = New System.Drawing.Point(16, 32)
        Me.uclZeiritsuKbn.Name = "uclZeiritsuKbn"
        Me.uclZeiritsuKbn.Size = New System.Drawing.Size(80, 20)
        Me.uclZeiritsuKbn.TabIndex = 0
        Me.uclZeiritsuKbn.TabStop = False
        Me.uclZeiritsuKbn.Text = "税率区分"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Location = New System.Drawing.Point(230, 120)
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
        Me.btnCancel.Location = New System.Drawing.Point(334, 120)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiSpShiwakeJishoZeiritsuChikanShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(440, 168)
        Me.Controls.Add(Me.gpbZeiritsuChikan)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSpShiwakeJishoZeiritsuChikanShiji"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "仕訳辞書 税率変更指示"
        CType(Me.gpbZeiritsuChikan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZeiritsuChikan.ResumeLayout(False)
        CType(Me.chkKingakuChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbZeiritsuChikan As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclFromZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclToZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents lblZeiritsuKbnRightArrow As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents chkKingakuChange As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
End Class
