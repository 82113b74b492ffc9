<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKcKamokubetsuRengetsuShukei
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
    Friend WithEvents shtRengetsuShukei As Framework.UI.JalnorexSheetEx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlJoken = New Framework.UI.JalnorexPanel
        Me.uclKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.lblKamokuName = New Framework.UI.JalnorexLabel
        Me.shtRengetsuShukei = New Framework.UI.JalnorexSheetEx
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
        Me.pnlJoken.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlJoken.Location = New System.Drawing.Point(16, 76)
        Me.pnlJoken.Name = "pnlJoken"
        Me.pnlJoken.Size = New System.Drawing.Size(640, 30)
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
        'shtRengetsuShukei
        '
        Me.shtRengetsuShukei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtRengetsuShukei.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
        Me.shtRengetsuShukei.Location = New System.Drawing.Point(16, 112)
        Me.shtRengetsuShukei.MaxRows = 0
        Me.shtRengetsuShukei.Name = "shtRengetsuShukei"
        Me.shtRengetsuShukei.Size = New System.Drawing.Size(544, 440)
        Me.shtRengetsuShukei.TabIndex = 1
        '
        'frmZaiKcKamokubetsuRengetsuShukei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.shtRengetsuShukei)
        Me.Controls.Add(Me.pnlJoken)
        Me.Name = "frmZaiKcKamokubetsuRengetsuShukei"
        Me.Text = "科目別連月集計表"
        Me.Controls.SetChildIndex(Me.pnlJoken, 0)
        Me.Controls.SetChildIndex(Me.shtRengetsuShukei, 0)
        Me.pnlJoken.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
