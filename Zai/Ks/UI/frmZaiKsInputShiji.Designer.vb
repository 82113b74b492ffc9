Imports Infragistics.Win.Misc
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKsInputShiji
    Inherits Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonthColon As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlKessanKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKessanKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclFromOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  コードエディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.btnCancel = New Framework.UI.JalnorexButton
        Me.btnOK = New Framework.UI.JalnorexButton
        Me.pnlOutputMonth = New Framework.UI.JalnorexPanel
        Me.lblFromOutputMonth = New Framework.UI.JalnorexLabel
        Me.lblToOutputMonth = New Framework.UI.JalnorexLabel
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclOutputMonthColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblFromToOutputMonth = New Framework.UI.JalnorexLabel
        Me.pnlKessanKbn = New Framework.UI.JalnorexPanel
        Me.optKessanKbn2 = New Framework.UI.JalnorexRadioButton
        Me.uclKessanKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optKessanKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optKessanKbn1 = New Framework.UI.JalnorexRadioButton
        Me.pnlOutputMonthShihanki = New Framework.UI.JalnorexPanel
        Me.uclOutputMonthShihanki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputMonthShihanki1 = New Framework.UI.JalnorexRadioButton
        Me.optOutputMonthShihanki2 = New Framework.UI.JalnorexRadioButton
        Me.optOutputMonthShihanki3 = New Framework.UI.JalnorexRadioButton
        Me.optOutputMonthShihanki0 = New Framework.UI.JalnorexRadioButton
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanKbn.SuspendLayout()
        Me.pnlOutputMonthShihanki.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(16, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(283, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "作成する決算書と出力月を指定してください。"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(378, 170)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(284, 170)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonthColon)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(35, 76)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(431, 28)
        Me.pnlOutputMonth.TabIndex = 3
        '
        'lblFromOutputMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance2
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 15
        Me.lblFromOutputMonth.Text = "月"
        '
        'lblToOutputMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance3
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 14
        Me.lblToOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 3)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 8
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 7
        Me.uclFromOutputMonth.Value = Nothing
        '
        'uclOutputMonthColon
        '
        Me.uclOutputMonthColon.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclOutputMonthColon.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthColon.Name = "uclOutputMonthColon"
        Me.uclOutputMonthColon.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthColon.TabIndex = 6
        Me.uclOutputMonthColon.TabStop = False
        Me.uclOutputMonthColon.Text = "出力月"
        '
        'lblFromToOutputMonth
        '
        Me.lblFromToOutputMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblFromToOutputMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblFromToOutputMonth.TabIndex = 5
        Me.lblFromToOutputMonth.Text = "～"
        '
        'pnlKessanKbn
        '
        Me.pnlKessanKbn.Controls.Add(Me.optKessanKbn2)
        Me.pnlKessanKbn.Controls.Add(Me.uclKessanKbn)
        Me.pnlKessanKbn.Controls.Add(Me.optKessanKbn0)
        Me.pnlKessanKbn.Controls.Add(Me.optKessanKbn1)
        Me.pnlKessanKbn.Location = New System.Drawing.Point(35, 42)
        Me.pnlKessanKbn.Name = "pnlKessanKbn"
        Me.pnlKessanKbn.Size = New System.Drawing.Size(431, 28)
        Me.pnlKessanKbn.TabIndex = 1
        '
        'optKessanKbn2
        '
        Me.optKessanKbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanKbn2.Location = New System.Drawing.Point(330, 3)
        Me.optKessanKbn2.Name = "optKessanKbn2"
        Me.optKessanKbn2.Size = New System.Drawing.Size(101, 24)
        Me.optKessanKbn2.TabIndex = 2
        Me.optKessanKbn2.Text = "四半期決算"
        '
        'uclKessanKbn
        '
        Me.uclKessanKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanKbn.Name = "uclKessanKbn"
        Me.uclKessanKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanKbn.TabIndex = 8
        Me.uclKessanKbn.TabStop = False
        Me.uclKessanKbn.Text = "決算区分"
        '
        'optKessanKbn0
        '
        Me.optKessanKbn0.Checked = True
        Me.optKessanKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanKbn0.Name = "optKessanKbn0"
        Me.optKessanKbn0.Size = New System.Drawing.Size(58, 24)
        Me.optKessanKbn0.TabIndex = 0
        Me.optKessanKbn0.TabStop = True
        Me.optKessanKbn0.Text = "決算"
        '
        'optKessanKbn1
        '
        Me.optKessanKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanKbn1.Location = New System.Drawing.Point(217, 3)
        Me.optKessanKbn1.Name = "optKessanKbn1"
        Me.optKessanKbn1.Size = New System.Drawing.Size(85, 24)
        Me.optKessanKbn1.TabIndex = 1
        Me.optKessanKbn1.Text = "中間決算"
        '
        'pnlOutputMonthShihanki
        '
        Me.pnlOutputMonthShihanki.Controls.Add(Me.uclOutputMonthShihanki)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki1)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki2)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki3)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki0)
        Me.pnlOutputMonthShihanki.Location = New System.Drawing.Point(35, 76)
        Me.pnlOutputMonthShihanki.Name = "pnlOutputMonthShihanki"
        Me.pnlOutputMonthShihanki.Size = New System.Drawing.Size(431, 55)
        Me.pnlOutputMonthShihanki.TabIndex = 2
        '
        'uclOutputMonthShihanki
        '
        Me.uclOutputMonthShihanki.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthShihanki.Name = "uclOutputMonthShihanki"
        Me.uclOutputMonthShihanki.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthShihanki.TabIndex = 17
        Me.uclOutputMonthShihanki.TabStop = False
        Me.uclOutputMonthShihanki.Text = "四半期区分"
        '
        'optOutputMonthShihanki1
        '
        Me.optOutputMonthShihanki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki1.Location = New System.Drawing.Point(287, 3)
        Me.optOutputMonthShihanki1.Name = "optOutputMonthShihanki1"
        Me.optOutputMonthShihanki1.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki1.TabIndex = 4
        Me.optOutputMonthShihanki1.TabStop = True
        Me.optOutputMonthShihanki1.Text = "第２四半期"
        '
        'optOutputMonthShihanki2
        '
        Me.optOutputMonthShihanki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki2.Location = New System.Drawing.Point(132, 30)
        Me.optOutputMonthShihanki2.Name = "optOutputMonthShihanki2"
        Me.optOutputMonthShihanki2.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki2.TabIndex = 5
        Me.optOutputMonthShihanki2.TabStop = True
        Me.optOutputMonthShihanki2.Text = "第３四半期"
        '
        'optOutputMonthShihanki3
        '
        Me.optOutputMonthShihanki3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki3.Location = New System.Drawing.Point(287, 30)
        Me.optOutputMonthShihanki3.Name = "optOutputMonthShihanki3"
        Me.optOutputMonthShihanki3.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki3.TabIndex = 6
        Me.optOutputMonthShihanki3.TabStop = True
        Me.optOutputMonthShihanki3.Text = "第４四半期"
        '
        'optOutputMonthShihanki0
        '
        Me.optOutputMonthShihanki0.Checked = True
        Me.optOutputMonthShihanki0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputMonthShihanki0.Name = "optOutputMonthShihanki0"
        Me.optOutputMonthShihanki0.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki0.TabIndex = 3
        Me.optOutputMonthShihanki0.TabStop = True
        Me.optOutputMonthShihanki0.Text = "第１四半期"
        '
        'frmZaiKsInputShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(476, 217)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlKessanKbn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlOutputMonthShihanki)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiKsInputShiji"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "決算区分と出力月"
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanKbn.ResumeLayout(False)
        Me.pnlOutputMonthShihanki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlOutputMonthShihanki As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputMonthShihanki1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputMonthShihanki2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputMonthShihanki3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputMonthShihanki0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputMonthShihanki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
End Class
