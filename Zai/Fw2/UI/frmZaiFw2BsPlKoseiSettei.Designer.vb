Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Class frmZaiFw2BsPlKoseiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private WithEvents uclFixGuide As JalnorexFixGuide
    Private WithEvents gpbKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents gpbKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents gpbBsPlKosei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents optBSPLKoseiTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optBSPLKoseiTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optBSPLKoseiKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optBSPLKoseiKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents chkKbBSPLKoseiGraphOutputKbn As JalnorexCheckEditor
    Friend WithEvents gpbYoyakuKeieiOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optBSPLKoseiTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBSPLKoseiTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optBSPLKoseiKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBSPLKoseiKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbBsPlKosei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkKbBSPLKoseiGraphOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.gpbYoyakuKeieiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbBsPlKosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBsPlKosei.SuspendLayout()
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoyakuKeieiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 5
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 3
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(208, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "ＢＳ／ＰＬ構成図出力様式設定"
        '
        'gpbKingakuTanni
        '
        Me.gpbKingakuTanni.Controls.Add(Me.optBSPLKoseiTanniKbn1)
        Me.gpbKingakuTanni.Controls.Add(Me.optBSPLKoseiTanniKbn0)
        Me.gpbKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuTanni.HeaderAppearance = Appearance1
        Me.gpbKingakuTanni.Location = New System.Drawing.Point(24, 208)
        Me.gpbKingakuTanni.Name = "gpbKingakuTanni"
        Me.gpbKingakuTanni.Size = New System.Drawing.Size(264, 56)
        Me.gpbKingakuTanni.SupportThemes = False
        Me.gpbKingakuTanni.TabIndex = 4
        Me.gpbKingakuTanni.Text = "印刷時の金額単位"
        '
        'optBSPLKoseiTanniKbn1
        '
        Me.optBSPLKoseiTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optBSPLKoseiTanniKbn1.Name = "optBSPLKoseiTanniKbn1"
        Me.optBSPLKoseiTanniKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optBSPLKoseiTanniKbn1.TabIndex = 1
        Me.optBSPLKoseiTanniKbn1.Text = "千円"
        '
        'optBSPLKoseiTanniKbn0
        '
        Me.optBSPLKoseiTanniKbn0.Checked = True
        Me.optBSPLKoseiTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optBSPLKoseiTanniKbn0.Name = "optBSPLKoseiTanniKbn0"
        Me.optBSPLKoseiTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optBSPLKoseiTanniKbn0.TabIndex = 0
        Me.optBSPLKoseiTanniKbn0.TabStop = True
        Me.optBSPLKoseiTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optBSPLKoseiKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optBSPLKoseiKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = Appearance2
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(184, 56)
        Me.gpbKessanShiwake.SupportThemes = False
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optBSPLKoseiKessanShiwakeKbn1
        '
        Me.optBSPLKoseiKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optBSPLKoseiKessanShiwakeKbn1.Name = "optBSPLKoseiKessanShiwakeKbn1"
        Me.optBSPLKoseiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optBSPLKoseiKessanShiwakeKbn1.TabIndex = 1
        Me.optBSPLKoseiKessanShiwakeKbn1.Text = "含む"
        '
        'optBSPLKoseiKessanShiwakeKbn0
        '
        Me.optBSPLKoseiKessanShiwakeKbn0.Checked = True
        Me.optBSPLKoseiKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optBSPLKoseiKessanShiwakeKbn0.Name = "optBSPLKoseiKessanShiwakeKbn0"
        Me.optBSPLKoseiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optBSPLKoseiKessanShiwakeKbn0.TabIndex = 0
        Me.optBSPLKoseiKessanShiwakeKbn0.TabStop = True
        Me.optBSPLKoseiKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbBsPlKosei
        '
        Me.gpbBsPlKosei.Controls.Add(Me.chkKbBSPLKoseiGraphOutputKbn)
        Me.gpbBsPlKosei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbBsPlKosei.HeaderAppearance = Appearance3
        Me.gpbBsPlKosei.Location = New System.Drawing.Point(24, 42)
        Me.gpbBsPlKosei.Name = "gpbBsPlKosei"
        Me.gpbBsPlKosei.Size = New System.Drawing.Size(264, 56)
        Me.gpbBsPlKosei.SupportThemes = False
        Me.gpbBsPlKosei.TabIndex = 1
        Me.gpbBsPlKosei.Text = "経営分析資料出力"
        '
        'chkKbBSPLKoseiGraphOutputKbn
        '
        Me.chkKbBSPLKoseiGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbBSPLKoseiGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbBSPLKoseiGraphOutputKbn.Name = "chkKbBSPLKoseiGraphOutputKbn"
        Me.chkKbBSPLKoseiGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbBSPLKoseiGraphOutputKbn.TabIndex = 0
        Me.chkKbBSPLKoseiGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = Appearance4
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(24, 104)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(264, 96)
        Me.gpbYoyakuKeieiOutput.SupportThemes = False
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2BsPlKoseiSettei
        '
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Controls.Add(Me.gpbBsPlKosei)
        Me.Controls.Add(Me.gpbKingakuTanni)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2BsPlKoseiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbBsPlKosei, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbBsPlKosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBsPlKosei.ResumeLayout(False)
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
