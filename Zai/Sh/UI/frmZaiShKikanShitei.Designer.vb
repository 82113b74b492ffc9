<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiShKikanShitei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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

    Friend WithEvents lblText As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents pnlCalcKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclToCalcKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromCalcKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblToCalcKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromCalcKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclCalcKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlShohizeiShiwakeSanshutsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optShohizeiShiwakeSanshutsuKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShohizeiShiwakeSanshutsuKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShinkokushoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents uclShinkokushoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optShinkokushoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShinkokushoKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShinkokushoKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlShinkokushoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlShohizeiShiwakeSanshutsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblText = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optShohizeiShiwakeSanshutsuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeiShiwakeSanshutsuKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlCalcKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclToCalcKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromCalcKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblToCalcKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromCalcKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclCalcKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.pnlShinkokushoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optShinkokushoKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShinkokushoKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclShinkokushoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optShinkokushoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShinkokushoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlShohizeiShiwakeSanshutsuKbn.SuspendLayout()
        Me.pnlCalcKikan.SuspendLayout()
        Me.pnlShinkokushoKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlShohizeiShiwakeSanshutsuKbn
        '
        Me.pnlShohizeiShiwakeSanshutsuKbn.Controls.Add(Me.lblText)
        Me.pnlShohizeiShiwakeSanshutsuKbn.Controls.Add(Me.optShohizeiShiwakeSanshutsuKbn1)
        Me.pnlShohizeiShiwakeSanshutsuKbn.Controls.Add(Me.optShohizeiShiwakeSanshutsuKbn0)
        Me.pnlShohizeiShiwakeSanshutsuKbn.Location = New System.Drawing.Point(16, 16)
        Me.pnlShohizeiShiwakeSanshutsuKbn.Name = "pnlShohizeiShiwakeSanshutsuKbn"
        Me.pnlShohizeiShiwakeSanshutsuKbn.Size = New System.Drawing.Size(452, 28)
        Me.pnlShohizeiShiwakeSanshutsuKbn.TabIndex = 0
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblText.Location = New System.Drawing.Point(4, 6)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(228, 18)
        Me.lblText.TabIndex = 7
        Me.lblText.Text = "金額は仕訳伝票より算出しますか？"
        '
        'optShohizeiShiwakeSanshutsuKbn1
        '
        Me.optShohizeiShiwakeSanshutsuKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShohizeiShiwakeSanshutsuKbn1.Location = New System.Drawing.Point(336, 3)
        Me.optShohizeiShiwakeSanshutsuKbn1.Name = "optShohizeiShiwakeSanshutsuKbn1"
        Me.optShohizeiShiwakeSanshutsuKbn1.Size = New System.Drawing.Size(68, 24)
        Me.optShohizeiShiwakeSanshutsuKbn1.TabIndex = 1
        Me.optShohizeiShiwakeSanshutsuKbn1.Text = "しない"
        '
        'optShohizeiShiwakeSanshutsuKbn0
        '
        Me.optShohizeiShiwakeSanshutsuKbn0.Checked = True
        Me.optShohizeiShiwakeSanshutsuKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShohizeiShiwakeSanshutsuKbn0.Location = New System.Drawing.Point(248, 3)
        Me.optShohizeiShiwakeSanshutsuKbn0.Name = "optShohizeiShiwakeSanshutsuKbn0"
        Me.optShohizeiShiwakeSanshutsuKbn0.Size = New System.Drawing.Size(54, 24)
        Me.optShohizeiShiwakeSanshutsuKbn0.TabIndex = 0
        Me.optShohizeiShiwakeSanshutsuKbn0.TabStop = True
        Me.optShohizeiShiwakeSanshutsuKbn0.Text = "する"
        '
        'pnlCalcKikan
        '
        Me.pnlCalcKikan.Controls.Add(Me.uclToCalcKikan)
        Me.pnlCalcKikan.Controls.Add(Me.uclFromCalcKikan)
        Me.pnlCalcKikan.Controls.Add(Me.lblToCalcKikan)
        Me.pnlCalcKikan.Controls.Add(Me.lblFromTo)
        Me.pnlCalcKikan.Controls.Add(Me.lblFromCalcKikan)
        Me.pnlCalcKikan.Controls.Add(Me.uclCalcKikan)
        Me.pnlCalcKikan.Location = New System.Drawing.Point(16, 50)
        Me.pnlCalcKikan.Name = "pnlCalcKikan"
        Me.pnlCalcKikan.Size = New System.Drawing.Size(452, 28)
        Me.pnlCalcKikan.TabIndex = 1
        '
        'uclToCalcKikan
        '
        Me.uclToCalcKikan.GuideData = Nothing
        Me.uclToCalcKikan.Location = New System.Drawing.Point(216, 4)
        Me.uclToCalcKikan.Modified = False
        Me.uclToCalcKikan.Name = "uclToCalcKikan"
        Me.uclToCalcKikan.ShiwakeStartCheck = True
        Me.uclToCalcKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclToCalcKikan.TabIndex = 1
        Me.uclToCalcKikan.Value = Nothing
        '
        'uclFromCalcKikan
        '
        Me.uclFromCalcKikan.GuideData = Nothing
        Me.uclFromCalcKikan.Location = New System.Drawing.Point(132, 4)
        Me.uclFromCalcKikan.Modified = False
        Me.uclFromCalcKikan.Name = "uclFromCalcKikan"
        Me.uclFromCalcKikan.ShiwakeStartCheck = True
        Me.uclFromCalcKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclFromCalcKikan.TabIndex = 0
        Me.uclFromCalcKikan.Value = Nothing
        '
        'lblToCalcKikan
        '
        Me.lblToCalcKikan.Location = New System.Drawing.Point(246, 6)
        Me.lblToCalcKikan.Name = "lblToCalcKikan"
        Me.lblToCalcKikan.Size = New System.Drawing.Size(24, 14)
        Me.lblToCalcKikan.TabIndex = 5
        Me.lblToCalcKikan.Text = "月"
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
        'lblFromCalcKikan
        '
        Me.lblFromCalcKikan.Location = New System.Drawing.Point(162, 6)
        Me.lblFromCalcKikan.Name = "lblFromCalcKikan"
        Me.lblFromCalcKikan.Size = New System.Drawing.Size(24, 16)
        Me.lblFromCalcKikan.TabIndex = 2
        Me.lblFromCalcKikan.Text = "月"
        '
        'uclCalcKikan
        '
        Me.uclCalcKikan.Location = New System.Drawing.Point(4, 3)
        Me.uclCalcKikan.Name = "uclCalcKikan"
        Me.uclCalcKikan.Size = New System.Drawing.Size(125, 24)
        Me.uclCalcKikan.TabIndex = 0
        Me.uclCalcKikan.TabStop = False
        Me.uclCalcKikan.Text = "計算期間"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(377, 151)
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
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(273, 151)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlShinkokushoKbn
        '
        Me.pnlShinkokushoKbn.Controls.Add(Me.optShinkokushoKbn3)
        Me.pnlShinkokushoKbn.Controls.Add(Me.optShinkokushoKbn2)
        Me.pnlShinkokushoKbn.Controls.Add(Me.uclShinkokushoKbn)
        Me.pnlShinkokushoKbn.Controls.Add(Me.optShinkokushoKbn1)
        Me.pnlShinkokushoKbn.Controls.Add(Me.optShinkokushoKbn0)
        Me.pnlShinkokushoKbn.Location = New System.Drawing.Point(16, 84)
        Me.pnlShinkokushoKbn.Name = "pnlShinkokushoKbn"
        Me.pnlShinkokushoKbn.Size = New System.Drawing.Size(452, 55)
        Me.pnlShinkokushoKbn.TabIndex = 2
        '
        'optShinkokushoKbn3
        '
        Me.optShinkokushoKbn3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokushoKbn3.Location = New System.Drawing.Point(296, 30)
        Me.optShinkokushoKbn3.Name = "optShinkokushoKbn3"
        Me.optShinkokushoKbn3.Size = New System.Drawing.Size(132, 24)
        Me.optShinkokushoKbn3.TabIndex = 3
        Me.optShinkokushoKbn3.Text = "修正中間申告書"
        '
        'optShinkokushoKbn2
        '
        Me.optShinkokushoKbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokushoKbn2.Location = New System.Drawing.Point(132, 30)
        Me.optShinkokushoKbn2.Name = "optShinkokushoKbn2"
        Me.optShinkokushoKbn2.Size = New System.Drawing.Size(132, 24)
        Me.optShinkokushoKbn2.TabIndex = 2
        Me.optShinkokushoKbn2.Text = "修正確定申告書"
        '
        'uclShinkokushoKbn
        '
        Me.uclShinkokushoKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclShinkokushoKbn.Name = "uclShinkokushoKbn"
        Me.uclShinkokushoKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclShinkokushoKbn.TabIndex = 7
        Me.uclShinkokushoKbn.TabStop = False
        Me.uclShinkokushoKbn.Text = "申告書区分"
        '
        'optShinkokushoKbn1
        '
        Me.optShinkokushoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokushoKbn1.Location = New System.Drawing.Point(296, 3)
        Me.optShinkokushoKbn1.Name = "optShinkokushoKbn1"
        Me.optShinkokushoKbn1.Size = New System.Drawing.Size(101, 24)
        Me.optShinkokushoKbn1.TabIndex = 1
        Me.optShinkokushoKbn1.Text = "中間申告書"
        '
        'optShinkokushoKbn0
        '
        Me.optShinkokushoKbn0.Checked = True
        Me.optShinkokushoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokushoKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optShinkokushoKbn0.Name = "optShinkokushoKbn0"
        Me.optShinkokushoKbn0.Size = New System.Drawing.Size(101, 24)
        Me.optShinkokushoKbn0.TabIndex = 0
        Me.optShinkokushoKbn0.TabStop = True
        Me.optShinkokushoKbn0.Text = "確定申告書"
        '
        'frmZaiShKikanShitei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(480, 198)
        Me.Controls.Add(Me.pnlShinkokushoKbn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlCalcKikan)
        Me.Controls.Add(Me.pnlShohizeiShiwakeSanshutsuKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiShKikanShitei"
        Me.Text = "期間指定"
        Me.pnlShohizeiShiwakeSanshutsuKbn.ResumeLayout(False)
        Me.pnlCalcKikan.ResumeLayout(False)
        Me.pnlShinkokushoKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
