Option Explicit On

Partial Class frmZaiFw2RengetsuTaishakuYoshikiSettei
    Inherits Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblTitle As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbRengetsuBSPrintYoyakuKessanShiwakeKbn As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optRengetsuBSPrintYoyakuKessanShiwakeKbn1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRengetsuBSPrintYoyakuKessanShiwakeKbn0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbRengetsuBSPrintYoyakuTanniKbn As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optRengetsuBSPrintYoyakuTanniKbn1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRengetsuBSPrintYoyakuTanniKbn0 As Ixvorio.Framework.UI.JalnorexRadioButton

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbRengetsuBSPrintYoyakuTanniKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optRengetsuBSPrintYoyakuTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optRengetsuBSPrintYoyakuTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        CType(Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.SuspendLayout()
        CType(Me.gpbRengetsuBSPrintYoyakuTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 1
        '
        'lblTitle
        '
        appearance1.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(288, 20)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "連月貸借対照表出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 63
        Me.uclFixGuide.TabStop = False
        '
        'gpbRengetsuBSPrintYoyakuKessanShiwakeKbn
        '
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.Controls.Add(Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1)
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.Controls.Add(Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0)
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.HeaderAppearance = appearance2
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.Name = "gpbRengetsuBSPrintYoyakuKessanShiwakeKbn"
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.Size = New System.Drawing.Size(184, 56)
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.SupportThemes = False
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.TabIndex = 0
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optRengetsuBSPrintYoyakuKessanShiwakeKbn1
        '
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1.Location = New System.Drawing.Point(96, 24)
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1.Name = "optRengetsuBSPrintYoyakuKessanShiwakeKbn1"
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1.TabIndex = 1
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1.Text = "含まない"
        '
        'optRengetsuBSPrintYoyakuKessanShiwakeKbn0
        '
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0.Name = "optRengetsuBSPrintYoyakuKessanShiwakeKbn0"
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0.TabIndex = 0
        Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0.Text = "含む"
        '
        'gpbRengetsuBSPrintYoyakuTanniKbn
        '
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.Controls.Add(Me.optRengetsuBSPrintYoyakuTanniKbn1)
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.Controls.Add(Me.optRengetsuBSPrintYoyakuTanniKbn0)
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.HeaderAppearance = appearance3
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.Location = New System.Drawing.Point(24, 104)
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.Name = "gpbRengetsuBSPrintYoyakuTanniKbn"
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.Size = New System.Drawing.Size(184, 56)
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.SupportThemes = False
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.TabIndex = 1
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optRengetsuBSPrintYoyakuTanniKbn1
        '
        Me.optRengetsuBSPrintYoyakuTanniKbn1.Location = New System.Drawing.Point(96, 24)
        Me.optRengetsuBSPrintYoyakuTanniKbn1.Name = "optRengetsuBSPrintYoyakuTanniKbn1"
        Me.optRengetsuBSPrintYoyakuTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optRengetsuBSPrintYoyakuTanniKbn1.TabIndex = 1
        Me.optRengetsuBSPrintYoyakuTanniKbn1.Text = "千円"
        '
        'optRengetsuBSPrintYoyakuTanniKbn0
        '
        Me.optRengetsuBSPrintYoyakuTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optRengetsuBSPrintYoyakuTanniKbn0.Name = "optRengetsuBSPrintYoyakuTanniKbn0"
        Me.optRengetsuBSPrintYoyakuTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optRengetsuBSPrintYoyakuTanniKbn0.TabIndex = 0
        Me.optRengetsuBSPrintYoyakuTanniKbn0.Text = "円"
        '
        'frmZaiFw2RengetsuTaishakuYoshikiSettei
        '
        Me.Controls.Add(Me.gpbRengetsuBSPrintYoyakuTanniKbn)
        Me.Controls.Add(Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2RengetsuTaishakuYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbRengetsuBSPrintYoyakuTanniKbn, 0)
        CType(Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRengetsuBSPrintYoyakuKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbRengetsuBSPrintYoyakuTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRengetsuBSPrintYoyakuTanniKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
