Option Explicit On
Option Strict On

Partial Class frmZaiFw2HikakuSonnekiBunkitenSettei
    Inherits Framework.UI.TreePageBase2

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents gpbOutputTanni As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbKessanShiwake As Framework.UI.JalnorexGroupBox
    Private WithEvents optBunkiZenkiOutput1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optBunkiZenkiOutput0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optBunkiTanniKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optBunkiTanniKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optBunkiKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optBunkiKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents chkKbBunkiGraphOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents gpbZenkiKingaku As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbHikakuSonnekiBunkiten As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbYoyakuKeieiOutput As Framework.UI.JalnorexGroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGroupBoxAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGroupBoxAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGroupBoxAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.gpbZenkiKingaku = New Framework.UI.JalnorexGroupBox
        Me.optBunkiZenkiOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optBunkiZenkiOutput0 = New Framework.UI.JalnorexRadioButton
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.gpbOutputTanni = New Framework.UI.JalnorexGroupBox
        Me.optBunkiTanniKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optBunkiTanniKbn0 = New Framework.UI.JalnorexRadioButton
        Me.gpbKessanShiwake = New Framework.UI.JalnorexGroupBox
        Me.optBunkiKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optBunkiKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
        Me.gpbHikakuSonnekiBunkiten = New Framework.UI.JalnorexGroupBox
        Me.chkKbBunkiGraphOutputKbn = New Framework.UI.JalnorexCheckEditor
        Me.gpbYoyakuKeieiOutput = New Framework.UI.JalnorexGroupBox
        CType(Me.gpbZenkiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZenkiKingaku.SuspendLayout()
        CType(Me.gpbOutputTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbHikakuSonnekiBunkiten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHikakuSonnekiBunkiten.SuspendLayout()
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoyakuKeieiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 6
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 4
        Me.uclFixGuide.TabStop = False
        '
        'gpbZenkiKingaku
        '
        Me.gpbZenkiKingaku.Controls.Add(Me.optBunkiZenkiOutput1)
        Me.gpbZenkiKingaku.Controls.Add(Me.optBunkiZenkiOutput0)
        Me.gpbZenkiKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbZenkiKingaku.HeaderAppearance = appearance4
        Me.gpbZenkiKingaku.Location = New System.Drawing.Point(24, 208)
        Me.gpbZenkiKingaku.Name = "gpbZenkiKingaku"
        Me.gpbZenkiKingaku.Size = New System.Drawing.Size(264, 56)
        Me.gpbZenkiKingaku.SupportThemes = False
        Me.gpbZenkiKingaku.TabIndex = 4
        Me.gpbZenkiKingaku.Text = "前期金額"
        '
        'optBunkiZenkiOutput1
        '
        Me.optBunkiZenkiOutput1.Location = New System.Drawing.Point(112, 24)
        Me.optBunkiZenkiOutput1.Name = "optBunkiZenkiOutput1"
        Me.optBunkiZenkiOutput1.Size = New System.Drawing.Size(88, 24)
        Me.optBunkiZenkiOutput1.TabIndex = 1
        Me.optBunkiZenkiOutput1.Text = "前期同月"
        '
        'optBunkiZenkiOutput0
        '
        Me.optBunkiZenkiOutput0.Checked = True
        Me.optBunkiZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optBunkiZenkiOutput0.Name = "optBunkiZenkiOutput0"
        Me.optBunkiZenkiOutput0.Size = New System.Drawing.Size(88, 24)
        Me.optBunkiZenkiOutput0.TabIndex = 0
        Me.optBunkiZenkiOutput0.TabStop = True
        Me.optBunkiZenkiOutput0.Text = "前期期末"
        '
        'lblTitle
        '
        appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = appearance2
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(288, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "比較損益分岐点図出力様式設定"
        '
        'gpbOutputTanni
        '
        Me.gpbOutputTanni.Controls.Add(Me.optBunkiTanniKbn1)
        Me.gpbOutputTanni.Controls.Add(Me.optBunkiTanniKbn0)
        Me.gpbOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UltraGroupBoxAppearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputTanni.HeaderAppearance = UltraGroupBoxAppearance4
        Me.gpbOutputTanni.Location = New System.Drawing.Point(24, 272)
        Me.gpbOutputTanni.Name = "gpbOutputTanni"
        Me.gpbOutputTanni.Size = New System.Drawing.Size(264, 56)
        Me.gpbOutputTanni.SupportThemes = False
        Me.gpbOutputTanni.TabIndex = 5
        Me.gpbOutputTanni.Text = "印刷時の金額単位"
        '
        'optBunkiTanniKbn1
        '
        Me.optBunkiTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optBunkiTanniKbn1.Name = "optBunkiTanniKbn1"
        Me.optBunkiTanniKbn1.Size = New System.Drawing.Size(64, 24)
        Me.optBunkiTanniKbn1.TabIndex = 1
        Me.optBunkiTanniKbn1.Text = "千円"
        '
        'optBunkiTanniKbn0
        '
        Me.optBunkiTanniKbn0.Checked = True
        Me.optBunkiTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optBunkiTanniKbn0.Name = "optBunkiTanniKbn0"
        Me.optBunkiTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optBunkiTanniKbn0.TabIndex = 0
        Me.optBunkiTanniKbn0.TabStop = True
        Me.optBunkiTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optBunkiKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optBunkiKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UltraGroupBoxAppearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = UltraGroupBoxAppearance3
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(184, 56)
        Me.gpbKessanShiwake.SupportThemes = False
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optBunkiKessanShiwakeKbn1
        '
        Me.optBunkiKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optBunkiKessanShiwakeKbn1.Name = "optBunkiKessanShiwakeKbn1"
        Me.optBunkiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optBunkiKessanShiwakeKbn1.TabIndex = 1
        Me.optBunkiKessanShiwakeKbn1.Text = "含む"
        '
        'optBunkiKessanShiwakeKbn0
        '
        Me.optBunkiKessanShiwakeKbn0.Checked = True
        Me.optBunkiKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optBunkiKessanShiwakeKbn0.Name = "optBunkiKessanShiwakeKbn0"
        Me.optBunkiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optBunkiKessanShiwakeKbn0.TabIndex = 0
        Me.optBunkiKessanShiwakeKbn0.TabStop = True
        Me.optBunkiKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbHikakuSonnekiBunkiten
        '
        Me.gpbHikakuSonnekiBunkiten.Controls.Add(Me.chkKbBunkiGraphOutputKbn)
        Me.gpbHikakuSonnekiBunkiten.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        UltraGroupBoxAppearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbHikakuSonnekiBunkiten.HeaderAppearance = UltraGroupBoxAppearance5
        Me.gpbHikakuSonnekiBunkiten.Location = New System.Drawing.Point(24, 42)
        Me.gpbHikakuSonnekiBunkiten.Name = "gpbHikakuSonnekiBunkiten"
        Me.gpbHikakuSonnekiBunkiten.Size = New System.Drawing.Size(264, 56)
        Me.gpbHikakuSonnekiBunkiten.SupportThemes = False
        Me.gpbHikakuSonnekiBunkiten.TabIndex = 1
        Me.gpbHikakuSonnekiBunkiten.Text = "経営分析資料出力"
        '
        'chkKbBunkiGraphOutputKbn
        '
        Me.chkKbBunkiGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbBunkiGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbBunkiGraphOutputKbn.Name = "chkKbBunkiGraphOutputKbn"
        Me.chkKbBunkiGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbBunkiGraphOutputKbn.TabIndex = 0
        Me.chkKbBunkiGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = appearance1
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(24, 104)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(264, 96)
        Me.gpbYoyakuKeieiOutput.SupportThemes = False
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2HikakuSonnekiBunkitenSettei
        '
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Controls.Add(Me.gpbHikakuSonnekiBunkiten)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbZenkiKingaku)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbOutputTanni)
        Me.Name = "frmZaiFw2HikakuSonnekiBunkitenSettei"
        Me.Controls.SetChildIndex(Me.gpbOutputTanni, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbZenkiKingaku, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbHikakuSonnekiBunkiten, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        CType(Me.gpbZenkiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZenkiKingaku.ResumeLayout(False)
        CType(Me.gpbOutputTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbHikakuSonnekiBunkiten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHikakuSonnekiBunkiten.ResumeLayout(False)
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
