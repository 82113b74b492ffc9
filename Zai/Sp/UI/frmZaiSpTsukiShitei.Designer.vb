<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpTsukiShitei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlKiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromDenpyoMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToDenpyoMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblToDenpyoMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclDenpyoMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclFromDenpyoMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclToDenpyoMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnOK = New Framework.UI.JalnorexButton
        Me.btnCancel = New Framework.UI.JalnorexButton
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclDenpyoMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKiKbn = New Framework.UI.JalnorexPanel
        Me.optKiKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optKiKbn0 = New Framework.UI.JalnorexRadioButton
        Me.uclFromDenpyoMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclToDenpyoMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblFromDenpyoMonth = New Framework.UI.JalnorexLabel
        Me.lblToDenpyoMonth = New Framework.UI.JalnorexLabel
        Me.lblFromToDenpyoMonth = New Framework.UI.JalnorexLabel
        Me.pnlKiKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(168, 88)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(272, 88)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(16, 16)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclKiKbn.TabIndex = 0
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "出力区分"
        '
        'uclDenpyoMonth
        '
        Me.uclDenpyoMonth.Location = New System.Drawing.Point(16, 48)
        Me.uclDenpyoMonth.Name = "uclDenpyoMonth"
        Me.uclDenpyoMonth.Size = New System.Drawing.Size(104, 20)
        Me.uclDenpyoMonth.TabIndex = 2
        Me.uclDenpyoMonth.TabStop = False
        Me.uclDenpyoMonth.Text = "表示月"
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn1)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn0)
        Me.pnlKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKiKbn.Location = New System.Drawing.Point(128, 16)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(136, 20)
        Me.pnlKiKbn.TabIndex = 1
        '
        'optKiKbn1
        '
        Me.optKiKbn1.Location = New System.Drawing.Point(72, 0)
        Me.optKiKbn1.Name = "optKiKbn1"
        Me.optKiKbn1.Size = New System.Drawing.Size(64, 20)
        Me.optKiKbn1.TabIndex = 1
        Me.optKiKbn1.Text = "翌期"
        '
        'optKiKbn0
        '
        Me.optKiKbn0.Checked = True
        Me.optKiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKiKbn0.Name = "optKiKbn0"
        Me.optKiKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optKiKbn0.TabIndex = 0
        Me.optKiKbn0.TabStop = True
        Me.optKiKbn0.Text = "当期"
        '
        'uclFromDenpyoMonth
        '
        Me.uclFromDenpyoMonth.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData())
        Me.uclFromDenpyoMonth.Location = New System.Drawing.Point(128, 48)
        Me.uclFromDenpyoMonth.Modified = False
        Me.uclFromDenpyoMonth.Name = "uclFromDenpyoMonth"
        Me.uclFromDenpyoMonth.ShiwakeStartCheck = True
        Me.uclFromDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromDenpyoMonth.TabIndex = 2
        Me.uclFromDenpyoMonth.Value = Nothing
        '
        'uclToDenpyoMonth
        '
        Me.uclToDenpyoMonth.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData())
        Me.uclToDenpyoMonth.Location = New System.Drawing.Point(216, 48)
        Me.uclToDenpyoMonth.Modified = False
        Me.uclToDenpyoMonth.Name = "uclToDenpyoMonth"
        Me.uclToDenpyoMonth.ShiwakeStartCheck = True
        Me.uclToDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToDenpyoMonth.TabIndex = 3
        Me.uclToDenpyoMonth.Value = Nothing
        '
        'lblFromDenpyoMonth
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFromDenpyoMonth.Appearance = appearance1
        Me.lblFromDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromDenpyoMonth.Location = New System.Drawing.Point(152, 48)
        Me.lblFromDenpyoMonth.Name = "lblFromDenpyoMonth"
        Me.lblFromDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromDenpyoMonth.TabIndex = 4
        Me.lblFromDenpyoMonth.Text = "月"
        '
        'lblToDenpyoMonth
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblToDenpyoMonth.Appearance = appearance2
        Me.lblToDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToDenpyoMonth.Location = New System.Drawing.Point(240, 48)
        Me.lblToDenpyoMonth.Name = "lblToDenpyoMonth"
        Me.lblToDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblToDenpyoMonth.TabIndex = 7
        Me.lblToDenpyoMonth.Text = "月"
        '
        'lblFromToDenpyoMonth
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblFromToDenpyoMonth.Appearance = appearance3
        Me.lblFromToDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToDenpyoMonth.Location = New System.Drawing.Point(184, 48)
        Me.lblFromToDenpyoMonth.Name = "lblFromToDenpyoMonth"
        Me.lblFromToDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToDenpyoMonth.TabIndex = 5
        Me.lblFromToDenpyoMonth.Text = "～"
        '
        'frmZaiSpTsukiShitei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(370, 128)
        Me.Controls.Add(Me.lblFromToDenpyoMonth)
        Me.Controls.Add(Me.lblToDenpyoMonth)
        Me.Controls.Add(Me.lblFromDenpyoMonth)
        Me.Controls.Add(Me.uclToDenpyoMonth)
        Me.Controls.Add(Me.uclFromDenpyoMonth)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.uclDenpyoMonth)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSpTsukiShitei"
        Me.Text = "月指定"
        Me.pnlKiKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
