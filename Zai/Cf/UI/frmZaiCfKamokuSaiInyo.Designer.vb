Partial Class frmZaiCfKamokuSaiInyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents lblCfKamokuSaiInyo As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblCfKamokuSaiInyo = New Framework.UI.JalnorexLabel
        Me.SuspendLayout()
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'lblCfKamokuSaiInyo
        '
        Appearance.TextVAlign = CType(Infragistics.Win.VAlign.Middle, Infragistics.Win.VAlign)
        Me.lblCfKamokuSaiInyo.Appearance = Appearance
        Me.lblCfKamokuSaiInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCfKamokuSaiInyo.JustifyFull = True
        Me.lblCfKamokuSaiInyo.Location = New System.Drawing.Point(36, 68)
        Me.lblCfKamokuSaiInyo.Name = "lblCfKamokuSaiInyo"
        Me.lblCfKamokuSaiInyo.Size = New System.Drawing.Size(272, 20)
        Me.lblCfKamokuSaiInyo.TabIndex = 0
        Me.lblCfKamokuSaiInyo.Text = "キャッシュ・フロー科目情報を再引用します。"
        '
        'frmZaiCfKamokuSaiInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblCfKamokuSaiInyo)
        Me.Name = "frmZaiCfKamokuSaiInyo"
        Me.Text = "キャッシュ・フロー科目情報再引用"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblCfKamokuSaiInyo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
