<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwGetsujiSelectorKikanShitei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents pnlKikan As Framework.UI.JalnorexPanel
    Friend WithEvents uclToKikan As ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromKikan As ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblToKikan As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromKikan As Framework.UI.JalnorexLabel
    Friend WithEvents lblKikan As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKessanShiwake As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents lblKiKbn As ZaiFwEqualLayoutWithColon
    Friend WithEvents optKiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKessanShiwake = New ZaiFwEqualLayoutWithColon()
        Me.optKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclToKikan = New ZaiFwTsukiAppointTextEditor()
        Me.uclFromKikan = New ZaiFwTsukiAppointTextEditor()
        Me.lblToKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKikan = New ZaiFwEqualLayoutWithColon()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.pnlKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKiKbn = New ZaiFwEqualLayoutWithColon()
        Me.optKiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlKikan.SuspendLayout()
        Me.pnlKiKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.lblKessanShiwake)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwakeKbn0)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwakeKbn1)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(12, 83)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(331, 28)
        Me.pnlKessanShiwake.TabIndex = 2
        '
        'lblKessanShiwake
        '
        Me.lblKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.lblKessanShiwake.Name = "lblKessanShiwake"
        Me.lblKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.lblKessanShiwake.TabIndex = 2
        Me.lblKessanShiwake.TabStop = False
        Me.lblKessanShiwake.Text = "月次決算"
        '
        'optKessanShiwakeKbn0
        '
        Me.optKessanShiwakeKbn0.Checked = True
        Me.optKessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwakeKbn0.Location = New System.Drawing.Point(135, 3)
        Me.optKessanShiwakeKbn0.Name = "optKessanShiwakeKbn0"
        Me.optKessanShiwakeKbn0.Size = New System.Drawing.Size(92, 24)
        Me.optKessanShiwakeKbn0.TabIndex = 1
        Me.optKessanShiwakeKbn0.TabStop = True
        Me.optKessanShiwakeKbn0.Text = "通常仕訳"
        '
        'optKessanShiwakeKbn1
        '
        Me.optKessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwakeKbn1.Location = New System.Drawing.Point(231, 2)
        Me.optKessanShiwakeKbn1.Name = "optKessanShiwakeKbn1"
        Me.optKessanShiwakeKbn1.Size = New System.Drawing.Size(97, 24)
        Me.optKessanShiwakeKbn1.TabIndex = 0
        Me.optKessanShiwakeKbn1.Text = "月次決算"
        '
        'pnlKikan
        '
        Me.pnlKikan.Controls.Add(Me.uclToKikan)
        Me.pnlKikan.Controls.Add(Me.uclFromKikan)
        Me.pnlKikan.Controls.Add(Me.lblToKikan)
        Me.pnlKikan.Controls.Add(Me.lblFromTo)
        Me.pnlKikan.Controls.Add(Me.lblFromKikan)
        Me.pnlKikan.Controls.Add(Me.lblKikan)
        Me.pnlKikan.Location = New System.Drawing.Point(12, 50)
        Me.pnlKikan.Name = "pnlKikan"
        Me.pnlKikan.Size = New System.Drawing.Size(331, 28)
        Me.pnlKikan.TabIndex = 1
        '
        'uclToKikan
        '
        Me.uclToKikan.GuideData = Nothing
        Me.uclToKikan.Location = New System.Drawing.Point(216, 4)
        Me.uclToKikan.Modified = False
        Me.uclToKikan.Name = "uclToKikan"
        Me.uclToKikan.ShiwakeStartCheck = True
        Me.uclToKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclToKikan.TabIndex = 1
        Me.uclToKikan.Value = Nothing
        '
        'uclFromKikan
        '
        Me.uclFromKikan.GuideData = Nothing
        Me.uclFromKikan.Location = New System.Drawing.Point(132, 4)
        Me.uclFromKikan.Modified = False
        Me.uclFromKikan.Name = "uclFromKikan"
        Me.uclFromKikan.ShiwakeStartCheck = True
        Me.uclFromKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclFromKikan.TabIndex = 0
        Me.uclFromKikan.Value = Nothing
        '
        'lblToKikan
        '
        Me.lblToKikan.Location = New System.Drawing.Point(246, 6)
        Me.lblToKikan.Name = "lblToKikan"
        Me.lblToKikan.Size = New System.Drawing.Size(24, 14)
        Me.lblToKikan.TabIndex = 5
        Me.lblToKikan.Text = "月"
        '
        'lblFromTo
        '
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(187, 6)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblFromTo.TabIndex = 3
        Me.lblFromTo.Text = "～"
        '
        'lblFromKikan
        '
        Me.lblFromKikan.Location = New System.Drawing.Point(162, 6)
        Me.lblFromKikan.Name = "lblFromKikan"
        Me.lblFromKikan.Size = New System.Drawing.Size(24, 16)
        Me.lblFromKikan.TabIndex = 2
        Me.lblFromKikan.Text = "月"
        '
        'lblKikan
        '
        Me.lblKikan.Location = New System.Drawing.Point(4, 3)
        Me.lblKikan.Name = "lblKikan"
        Me.lblKikan.Size = New System.Drawing.Size(125, 24)
        Me.lblKikan.TabIndex = 0
        Me.lblKikan.TabStop = False
        Me.lblKikan.Text = "指定期間"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(255, 122)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(151, 122)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.lblKiKbn)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn1)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn0)
        Me.pnlKiKbn.Location = New System.Drawing.Point(12, 16)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(331, 28)
        Me.pnlKiKbn.TabIndex = 0
        '
        'lblKiKbn
        '
        Me.lblKiKbn.Location = New System.Drawing.Point(4, 3)
        Me.lblKiKbn.Name = "lblKiKbn"
        Me.lblKiKbn.Size = New System.Drawing.Size(125, 24)
        Me.lblKiKbn.TabIndex = 2
        Me.lblKiKbn.TabStop = False
        Me.lblKiKbn.Text = "期区分"
        '
        'optKiKbn1
        '
        Me.optKiKbn1.Checked = True
        Me.optKiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKiKbn1.Location = New System.Drawing.Point(135, 3)
        Me.optKiKbn1.Name = "optKiKbn1"
        Me.optKiKbn1.Size = New System.Drawing.Size(76, 24)
        Me.optKiKbn1.TabIndex = 0
        Me.optKiKbn1.TabStop = True
        Me.optKiKbn1.Text = "当期"
        '
        'optKiKbn0
        '
        Me.optKiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKiKbn0.Location = New System.Drawing.Point(231, 3)
        Me.optKiKbn0.Name = "optKiKbn0"
        Me.optKiKbn0.Size = New System.Drawing.Size(60, 24)
        Me.optKiKbn0.TabIndex = 1
        Me.optKiKbn0.Text = "翌期"
        '
        'frmZaiFwGetsujiSelectorKikanShitei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(355, 166)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlKikan)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFwGetsujiSelectorKikanShitei"
        Me.Text = "期間指定"
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlKikan.ResumeLayout(False)
        Me.pnlKiKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
