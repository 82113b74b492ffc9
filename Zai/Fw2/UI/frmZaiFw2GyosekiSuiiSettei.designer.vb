<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2GyosekiSuiiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '現在のプロジェクトに必要です。
    Private components As System.ComponentModel.IContainer
    Private WithEvents gpbKessanShiwake As Framework.UI.JalnorexGroupBox
    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents gpbYosokuchiOutput As Framework.UI.JalnorexGroupBox
    Private WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Private WithEvents gpbKingakuTanni As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbGyosekiSuii As Framework.UI.JalnorexGroupBox
    Private WithEvents optGyosekiYosokuchiKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optGyosekiYosokuchiKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optGyosekiTanniKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optGyosekiTanniKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optGyosekiKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optGyosekiKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents chkKbGyosekiGraphOutputKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbYoyakuKeieiOutput As Framework.UI.JalnorexGroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbYosokuchiOutput = New Framework.UI.JalnorexGroupBox()
        Me.optGyosekiYosokuchiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optGyosekiYosokuchiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKingakuTanni = New Framework.UI.JalnorexGroupBox()
        Me.optGyosekiTanniKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optGyosekiTanniKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanShiwake = New Framework.UI.JalnorexGroupBox()
        Me.optGyosekiKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optGyosekiKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbGyosekiSuii = New Framework.UI.JalnorexGroupBox()
        Me.chkKbGyosekiGraphOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.gpbYoyakuKeieiOutput = New Framework.UI.JalnorexGroupBox()
        CType(Me.gpbYosokuchiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYosokuchiOutput.SuspendLayout()
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbGyosekiSuii, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGyosekiSuii.SuspendLayout()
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
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(240, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "業績推移図出力様式設定"
        '
        'gpbYosokuchiOutput
        '
        Me.gpbYosokuchiOutput.Controls.Add(Me.optGyosekiYosokuchiKbn1)
        Me.gpbYosokuchiOutput.Controls.Add(Me.optGyosekiYosokuchiKbn0)
        Me.gpbYosokuchiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbYosokuchiOutput.HeaderAppearance = Appearance1
        Me.gpbYosokuchiOutput.Location = New System.Drawing.Point(24, 208)
        Me.gpbYosokuchiOutput.Name = "gpbYosokuchiOutput"
        Me.gpbYosokuchiOutput.Size = New System.Drawing.Size(264, 56)
        Me.gpbYosokuchiOutput.SupportThemes = False
        Me.gpbYosokuchiOutput.TabIndex = 4
        Me.gpbYosokuchiOutput.Text = "予測値"
        '
        'optGyosekiYosokuchiKbn1
        '
        Me.optGyosekiYosokuchiKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optGyosekiYosokuchiKbn1.Name = "optGyosekiYosokuchiKbn1"
        Me.optGyosekiYosokuchiKbn1.Size = New System.Drawing.Size(88, 24)
        Me.optGyosekiYosokuchiKbn1.TabIndex = 1
        Me.optGyosekiYosokuchiKbn1.Text = "出力する"
        '
        'optGyosekiYosokuchiKbn0
        '
        Me.optGyosekiYosokuchiKbn0.Checked = True
        Me.optGyosekiYosokuchiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGyosekiYosokuchiKbn0.Name = "optGyosekiYosokuchiKbn0"
        Me.optGyosekiYosokuchiKbn0.Size = New System.Drawing.Size(96, 24)
        Me.optGyosekiYosokuchiKbn0.TabIndex = 0
        Me.optGyosekiYosokuchiKbn0.TabStop = True
        Me.optGyosekiYosokuchiKbn0.Text = "出力しない"
        '
        'gpbKingakuTanni
        '
        Me.gpbKingakuTanni.Controls.Add(Me.optGyosekiTanniKbn1)
        Me.gpbKingakuTanni.Controls.Add(Me.optGyosekiTanniKbn0)
        Me.gpbKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuTanni.HeaderAppearance = Appearance2
        Me.gpbKingakuTanni.Location = New System.Drawing.Point(24, 272)
        Me.gpbKingakuTanni.Name = "gpbKingakuTanni"
        Me.gpbKingakuTanni.Size = New System.Drawing.Size(264, 56)
        Me.gpbKingakuTanni.SupportThemes = False
        Me.gpbKingakuTanni.TabIndex = 5
        Me.gpbKingakuTanni.Text = "印刷時の金額単位"
        '
        'optGyosekiTanniKbn1
        '
        Me.optGyosekiTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optGyosekiTanniKbn1.Name = "optGyosekiTanniKbn1"
        Me.optGyosekiTanniKbn1.Size = New System.Drawing.Size(64, 24)
        Me.optGyosekiTanniKbn1.TabIndex = 1
        Me.optGyosekiTanniKbn1.Text = "千円"
        '
        'optGyosekiTanniKbn0
        '
        Me.optGyosekiTanniKbn0.Checked = True
        Me.optGyosekiTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGyosekiTanniKbn0.Name = "optGyosekiTanniKbn0"
        Me.optGyosekiTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optGyosekiTanniKbn0.TabIndex = 0
        Me.optGyosekiTanniKbn0.TabStop = True
        Me.optGyosekiTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optGyosekiKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optGyosekiKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = Appearance3
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(184, 56)
        Me.gpbKessanShiwake.SupportThemes = False
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optGyosekiKessanShiwakeKbn1
        '
        Me.optGyosekiKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optGyosekiKessanShiwakeKbn1.Name = "optGyosekiKessanShiwakeKbn1"
        Me.optGyosekiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optGyosekiKessanShiwakeKbn1.TabIndex = 1
        Me.optGyosekiKessanShiwakeKbn1.Text = "含む"
        '
        'optGyosekiKessanShiwakeKbn0
        '
        Me.optGyosekiKessanShiwakeKbn0.Checked = True
        Me.optGyosekiKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGyosekiKessanShiwakeKbn0.Name = "optGyosekiKessanShiwakeKbn0"
        Me.optGyosekiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optGyosekiKessanShiwakeKbn0.TabIndex = 0
        Me.optGyosekiKessanShiwakeKbn0.TabStop = True
        Me.optGyosekiKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbGyosekiSuii
        '
        Me.gpbGyosekiSuii.Controls.Add(Me.chkKbGyosekiGraphOutputKbn)
        Me.gpbGyosekiSuii.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbGyosekiSuii.HeaderAppearance = Appearance4
        Me.gpbGyosekiSuii.Location = New System.Drawing.Point(24, 42)
        Me.gpbGyosekiSuii.Name = "gpbGyosekiSuii"
        Me.gpbGyosekiSuii.Size = New System.Drawing.Size(264, 56)
        Me.gpbGyosekiSuii.SupportThemes = False
        Me.gpbGyosekiSuii.TabIndex = 1
        Me.gpbGyosekiSuii.Text = "経営分析資料出力"
        '
        'chkKbGyosekiGraphOutputKbn
        '
        Me.chkKbGyosekiGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbGyosekiGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbGyosekiGraphOutputKbn.Name = "chkKbGyosekiGraphOutputKbn"
        Me.chkKbGyosekiGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbGyosekiGraphOutputKbn.TabIndex = 0
        Me.chkKbGyosekiGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = Appearance5
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(24, 104)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(264, 96)
        Me.gpbYoyakuKeieiOutput.SupportThemes = False
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2GyosekiSuiiSettei
        '
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Controls.Add(Me.gpbGyosekiSuii)
        Me.Controls.Add(Me.gpbYosokuchiOutput)
        Me.Controls.Add(Me.gpbKingakuTanni)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2GyosekiSuiiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbYosokuchiOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbGyosekiSuii, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        CType(Me.gpbYosokuchiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYosokuchiOutput.ResumeLayout(False)
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbGyosekiSuii, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGyosekiSuii.ResumeLayout(False)
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
