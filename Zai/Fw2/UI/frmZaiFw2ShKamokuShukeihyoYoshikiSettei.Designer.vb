Imports Jalnorex.Ixvorio.Framework.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2ShKamokuShukeihyoYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbHojoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optPrintHojoKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optPrintHojoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optPrintHojoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblChuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbHojoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optPrintHojoKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optPrintHojoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optPrintHojoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblChuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.gpbHojoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 4
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 73
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(272, 20)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "消費税科目別集計表出力様式設定"
        '
        'gpbHojoKbn
        '
        Me.gpbHojoKbn.Controls.Add(Me.optPrintHojoKbn2)
        Me.gpbHojoKbn.Controls.Add(Me.optPrintHojoKbn0)
        Me.gpbHojoKbn.Controls.Add(Me.optPrintHojoKbn1)
        Me.gpbHojoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoKbn.HeaderAppearance = Appearance1
        Me.gpbHojoKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbHojoKbn.Name = "gpbHojoKbn"
        Me.gpbHojoKbn.Size = New System.Drawing.Size(368, 56)
        Me.gpbHojoKbn.SupportThemes = False
        Me.gpbHojoKbn.TabIndex = 1
        Me.gpbHojoKbn.Text = "補助明細"
        '
        'optPrintHojoKbn2
        '
        Me.optPrintHojoKbn2.Location = New System.Drawing.Point(250, 24)
        Me.optPrintHojoKbn2.Name = "optPrintHojoKbn2"
        Me.optPrintHojoKbn2.Size = New System.Drawing.Size(116, 20)
        Me.optPrintHojoKbn2.TabIndex = 3
        Me.optPrintHojoKbn2.TabStop = True
        Me.optPrintHojoKbn2.Text = "設定に従う ※"
        '
        'optPrintHojoKbn0
        '
        Me.optPrintHojoKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optPrintHojoKbn0.Name = "optPrintHojoKbn0"
        Me.optPrintHojoKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optPrintHojoKbn0.TabIndex = 1
        Me.optPrintHojoKbn0.TabStop = True
        Me.optPrintHojoKbn0.Text = "出力しない"
        '
        'optPrintHojoKbn1
        '
        Me.optPrintHojoKbn1.Location = New System.Drawing.Point(130, 24)
        Me.optPrintHojoKbn1.Name = "optPrintHojoKbn1"
        Me.optPrintHojoKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optPrintHojoKbn1.TabIndex = 2
        Me.optPrintHojoKbn1.TabStop = True
        Me.optPrintHojoKbn1.Text = "出力する"
        '
        'lblChuki
        '
        Me.lblChuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChuki.Location = New System.Drawing.Point(408, 48)
        Me.lblChuki.Name = "lblChuki"
        Me.lblChuki.Size = New System.Drawing.Size(368, 72)
        Me.lblChuki.TabIndex = 74
        Me.lblChuki.Text = "※「設定に従う」を選択した場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　【補助科目情報登録・訂正】画面で設定した、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　「消費税管理資" & _
            "料に補助明細を出力しますか？」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　の選択に従い、補助明細を出力します。"
        '
        'frmZaiFw2ShKamokuShukeihyoYoshikiSettei
        '
        Me.Controls.Add(Me.lblChuki)
        Me.Controls.Add(Me.gpbHojoKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2ShKamokuShukeihyoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbHojoKbn, 0)
        Me.Controls.SetChildIndex(Me.lblChuki, 0)
        CType(Me.gpbHojoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
