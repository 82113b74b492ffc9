Partial Class frmZaiFw2ZChartSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents gpbYosokuOutputSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Private WithEvents gpbKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents gpbZChart As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents optZchartYosokuchiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optZchartYosokuchiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optZchartTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optZchartTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optZchartKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optZchartKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents chkKbZchartGraphOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbYoyakuKeieiOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbYosokuOutputSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optZchartYosokuchiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optZchartYosokuchiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optZchartTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optZchartTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optZchartKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optZchartKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbZChart = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkKbZchartGraphOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.gpbYoyakuKeieiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        CType(Me.gpbYosokuOutputSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYosokuOutputSelect.SuspendLayout()
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbZChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZChart.SuspendLayout()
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
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(192, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "比較Ｚチャート出力様式設定"
        '
        'gpbYosokuOutputSelect
        '
        Me.gpbYosokuOutputSelect.Controls.Add(Me.optZchartYosokuchiKbn1)
        Me.gpbYosokuOutputSelect.Controls.Add(Me.optZchartYosokuchiKbn0)
        Me.gpbYosokuOutputSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbYosokuOutputSelect.HeaderAppearance = Appearance5
        Me.gpbYosokuOutputSelect.Location = New System.Drawing.Point(24, 208)
        Me.gpbYosokuOutputSelect.Name = "gpbYosokuOutputSelect"
        Me.gpbYosokuOutputSelect.Size = New System.Drawing.Size(312, 56)
        Me.gpbYosokuOutputSelect.SupportThemes = False
        Me.gpbYosokuOutputSelect.TabIndex = 4
        Me.gpbYosokuOutputSelect.Text = "予測計算"
        '
        'optZchartYosokuchiKbn1
        '
        Me.optZchartYosokuchiKbn1.Location = New System.Drawing.Point(160, 24)
        Me.optZchartYosokuchiKbn1.Name = "optZchartYosokuchiKbn1"
        Me.optZchartYosokuchiKbn1.Size = New System.Drawing.Size(120, 24)
        Me.optZchartYosokuchiKbn1.TabIndex = 1
        Me.optZchartYosokuchiKbn1.Text = "限界利益方式"
        '
        'optZchartYosokuchiKbn0
        '
        Me.optZchartYosokuchiKbn0.Checked = True
        Me.optZchartYosokuchiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optZchartYosokuchiKbn0.Name = "optZchartYosokuchiKbn0"
        Me.optZchartYosokuchiKbn0.Size = New System.Drawing.Size(120, 24)
        Me.optZchartYosokuchiKbn0.TabIndex = 0
        Me.optZchartYosokuchiKbn0.TabStop = True
        Me.optZchartYosokuchiKbn0.Text = "前期対比方式"
        '
        'gpbKingakuTanni
        '
        Me.gpbKingakuTanni.Controls.Add(Me.optZchartTanniKbn1)
        Me.gpbKingakuTanni.Controls.Add(Me.optZchartTanniKbn0)
        Me.gpbKingakuTanni.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuTanni.HeaderAppearance = Appearance4
        Me.gpbKingakuTanni.Location = New System.Drawing.Point(24, 272)
        Me.gpbKingakuTanni.Name = "gpbKingakuTanni"
        Me.gpbKingakuTanni.Size = New System.Drawing.Size(312, 56)
        Me.gpbKingakuTanni.SupportThemes = False
        Me.gpbKingakuTanni.TabIndex = 5
        Me.gpbKingakuTanni.Text = "印刷時の金額単位"
        '
        'optZchartTanniKbn1
        '
        Me.optZchartTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optZchartTanniKbn1.Name = "optZchartTanniKbn1"
        Me.optZchartTanniKbn1.Size = New System.Drawing.Size(64, 24)
        Me.optZchartTanniKbn1.TabIndex = 1
        Me.optZchartTanniKbn1.Text = "千円"
        '
        'optZchartTanniKbn0
        '
        Me.optZchartTanniKbn0.Checked = True
        Me.optZchartTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optZchartTanniKbn0.Name = "optZchartTanniKbn0"
        Me.optZchartTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optZchartTanniKbn0.TabIndex = 0
        Me.optZchartTanniKbn0.TabStop = True
        Me.optZchartTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optZchartKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optZchartKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = Appearance2
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(184, 56)
        Me.gpbKessanShiwake.SupportThemes = False
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optZchartKessanShiwakeKbn1
        '
        Me.optZchartKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optZchartKessanShiwakeKbn1.Name = "optZchartKessanShiwakeKbn1"
        Me.optZchartKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optZchartKessanShiwakeKbn1.TabIndex = 1
        Me.optZchartKessanShiwakeKbn1.Text = "含む"
        '
        'optZchartKessanShiwakeKbn0
        '
        Me.optZchartKessanShiwakeKbn0.Checked = True
        Me.optZchartKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optZchartKessanShiwakeKbn0.Name = "optZchartKessanShiwakeKbn0"
        Me.optZchartKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optZchartKessanShiwakeKbn0.TabIndex = 0
        Me.optZchartKessanShiwakeKbn0.TabStop = True
        Me.optZchartKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbZChart
        '
        Me.gpbZChart.Controls.Add(Me.chkKbZchartGraphOutputKbn)
        Me.gpbZChart.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbZChart.HeaderAppearance = Appearance3
        Me.gpbZChart.Location = New System.Drawing.Point(24, 42)
        Me.gpbZChart.Name = "gpbZChart"
        Me.gpbZChart.Size = New System.Drawing.Size(312, 56)
        Me.gpbZChart.SupportThemes = False
        Me.gpbZChart.TabIndex = 1
        Me.gpbZChart.Text = "経営分析資料出力"
        '
        'chkKbZchartGraphOutputKbn
        '
        Me.chkKbZchartGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbZchartGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbZchartGraphOutputKbn.Name = "chkKbZchartGraphOutputKbn"
        Me.chkKbZchartGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbZchartGraphOutputKbn.TabIndex = 0
        Me.chkKbZchartGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = Appearance6
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(24, 104)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(312, 96)
        Me.gpbYoyakuKeieiOutput.SupportThemes = False
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2ZChartSettei
        '
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Controls.Add(Me.gpbZChart)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbYosokuOutputSelect)
        Me.Controls.Add(Me.gpbKingakuTanni)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2ZChartSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbYosokuOutputSelect, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbZChart, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        CType(Me.gpbYosokuOutputSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYosokuOutputSelect.ResumeLayout(False)
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbZChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZChart.ResumeLayout(False)
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
