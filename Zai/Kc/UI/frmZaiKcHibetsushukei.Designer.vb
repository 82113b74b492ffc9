<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKcHibetsushukei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    Friend WithEvents pnlJoken As Framework.UI.JalnorexPanel
    Friend WithEvents uclKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblKamokuName As Framework.UI.JalnorexLabel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclHyojiMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblHyojiMonth As Framework.UI.JalnorexLabel
    Friend WithEvents shtHibetsushukei As Framework.UI.JalnorexSheetEx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlJoken = New Framework.UI.JalnorexPanel
        Me.uclKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.lblKamokuName = New Framework.UI.JalnorexLabel
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclHyojiMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblHyojiMonth = New Framework.UI.JalnorexLabel
        Me.shtHibetsushukei = New Framework.UI.JalnorexSheetEx
        Me.pnlJoken.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F9KeyText = "表示"
        Me.uclBaseFunction.F12KeyText = "終了"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'pnlJoken
        '
        Me.pnlJoken.Controls.Add(Me.uclKamoku)
        Me.pnlJoken.Controls.Add(Me.uclKamokuHojoCode)
        Me.pnlJoken.Controls.Add(Me.lblKamokuName)
        Me.pnlJoken.Controls.Add(Me.uclOutputMonth)
        Me.pnlJoken.Controls.Add(Me.uclHyojiMonth)
        Me.pnlJoken.Controls.Add(Me.lblHyojiMonth)
        Me.pnlJoken.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlJoken.Location = New System.Drawing.Point(16, 76)
        Me.pnlJoken.Name = "pnlJoken"
        Me.pnlJoken.Size = New System.Drawing.Size(640, 60)
        Me.pnlJoken.TabIndex = 0
        '
        'uclKamoku
        '
        Me.uclKamoku.Location = New System.Drawing.Point(4, 3)
        Me.uclKamoku.Name = "uclKamoku"
        Me.uclKamoku.Size = New System.Drawing.Size(125, 24)
        Me.uclKamoku.TabStop = False
        Me.uclKamoku.Text = "科目"
        '
        'uclKamokuHojoCode
        '
        Me.uclKamokuHojoCode.HojoGuideData = Nothing
        Me.uclKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode.Location = New System.Drawing.Point(132, 5)
        Me.uclKamokuHojoCode.Name = "uclKamokuHojoCode"
        Me.uclKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode.TabIndex = 0
        '
        'lblKamokuName
        '
        Me.lblKamokuName.Location = New System.Drawing.Point(236, 3)
        Me.lblKamokuName.Name = "lblKamokuName"
        Me.lblKamokuName.Size = New System.Drawing.Size(400, 24)
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 31)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "表示月"
        '
        'uclHyojiMonth
        '
        Me.uclHyojiMonth.Location = New System.Drawing.Point(132, 31)
        Me.uclHyojiMonth.Name = "uclHyojiMonth"
        Me.uclHyojiMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclHyojiMonth.TabIndex = 1
        Me.uclHyojiMonth.Value = Nothing
        '
        'lblHyojiMonth
        '
        Me.lblHyojiMonth.Location = New System.Drawing.Point(162, 31)
        Me.lblHyojiMonth.Name = "lblHyojiMonth"
        Me.lblHyojiMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblHyojiMonth.Text = "月"
        '
        'shtHibetsushukei
        '
        Me.shtHibetsushukei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtHibetsushukei.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
        Me.shtHibetsushukei.Location = New System.Drawing.Point(16, 144)
        Me.shtHibetsushukei.MaxRows = 0
        Me.shtHibetsushukei.Name = "shtHibetsushukei"
        Me.shtHibetsushukei.Size = New System.Drawing.Size(464, 408)
        Me.shtHibetsushukei.TabIndex = 1
        '
        'frmZaiKcHibetsushukei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.shtHibetsushukei)
        Me.Controls.Add(Me.pnlJoken)
        Me.Name = "frmZaiKcHibetsushukei"
        Me.Text = "日別集計表"
        Me.Controls.SetChildIndex(Me.pnlJoken, 0)
        Me.Controls.SetChildIndex(Me.shtHibetsushukei, 0)
        Me.pnlJoken.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
