Partial Class frmZaiFw2SankiHikakuBsKoseiSettei
    Inherits Framework.UI.TreePageBase2

#Region " フォームのリソースを破棄します。"

    ''' <summary>
    ''' オーバーロード: フォームのリソースを破棄します。
    ''' </summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)

    End Sub
#End Region

#Region " メンバ変数の定義 "

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanShiwake As Framework.UI.JalnorexGroupBox
    Private WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Private WithEvents gpbKingakuTanni As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbSankiHikakuBsKosei As Framework.UI.JalnorexGroupBox
    Private WithEvents chkKbSankiBSGraphOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents gpbZenkiizenKingaku As Framework.UI.JalnorexGroupBox
    Private WithEvents optSankiBSKoseizuZenkiOutput1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optSankiBSKoseizuZenkiOutput0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optSankiBSKoseizuTanniKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optSankiBSKoseizuTanniKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optSankiBSKoseizuKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optSankiBSKoseizuKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbYoyakuKeieiOutput As Framework.UI.JalnorexGroupBox

#End Region

#Region " Designer により追加された領域 "

    'Windows フォーム デザイナを使用して変更できます。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbZenkiizenKingaku = New Framework.UI.JalnorexGroupBox()
        Me.optSankiBSKoseizuZenkiOutput1 = New Framework.UI.JalnorexRadioButton()
        Me.optSankiBSKoseizuZenkiOutput0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKingakuTanni = New Framework.UI.JalnorexGroupBox()
        Me.optSankiBSKoseizuTanniKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optSankiBSKoseizuTanniKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanShiwake = New Framework.UI.JalnorexGroupBox()
        Me.optSankiBSKoseizuKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optSankiBSKoseizuKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbSankiHikakuBsKosei = New Framework.UI.JalnorexGroupBox()
        Me.chkKbSankiBSGraphOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.gpbYoyakuKeieiOutput = New Framework.UI.JalnorexGroupBox()
        CType(Me.gpbZenkiizenKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZenkiizenKingaku.SuspendLayout()
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbSankiHikakuBsKosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiHikakuBsKosei.SuspendLayout()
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
        Me.uclFixGuide.TabIndex = 6
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(296, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "三期比較ＢＳ構成図出力様式設定"
        '
        'gpbZenkiizenKingaku
        '
        Me.gpbZenkiizenKingaku.Controls.Add(Me.optSankiBSKoseizuZenkiOutput1)
        Me.gpbZenkiizenKingaku.Controls.Add(Me.optSankiBSKoseizuZenkiOutput0)
        Me.gpbZenkiizenKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbZenkiizenKingaku.HeaderAppearance = Appearance2
        Me.gpbZenkiizenKingaku.Location = New System.Drawing.Point(24, 208)
        Me.gpbZenkiizenKingaku.Name = "gpbZenkiizenKingaku"
        Me.gpbZenkiizenKingaku.Size = New System.Drawing.Size(264, 56)
        Me.gpbZenkiizenKingaku.SupportThemes = False
        Me.gpbZenkiizenKingaku.TabIndex = 4
        Me.gpbZenkiizenKingaku.Text = "前期以前金額"
        '
        'optSankiBSKoseizuZenkiOutput1
        '
        Me.optSankiBSKoseizuZenkiOutput1.Location = New System.Drawing.Point(132, 24)
        Me.optSankiBSKoseizuZenkiOutput1.Name = "optSankiBSKoseizuZenkiOutput1"
        Me.optSankiBSKoseizuZenkiOutput1.Size = New System.Drawing.Size(118, 24)
        Me.optSankiBSKoseizuZenkiOutput1.TabIndex = 1
        Me.optSankiBSKoseizuZenkiOutput1.Text = "各期同月残高"
        '
        'optSankiBSKoseizuZenkiOutput0
        '
        Me.optSankiBSKoseizuZenkiOutput0.Checked = True
        Me.optSankiBSKoseizuZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiBSKoseizuZenkiOutput0.Name = "optSankiBSKoseizuZenkiOutput0"
        Me.optSankiBSKoseizuZenkiOutput0.Size = New System.Drawing.Size(108, 24)
        Me.optSankiBSKoseizuZenkiOutput0.TabIndex = 0
        Me.optSankiBSKoseizuZenkiOutput0.TabStop = True
        Me.optSankiBSKoseizuZenkiOutput0.Text = "各期末残高"
        '
        'gpbKingakuTanni
        '
        Me.gpbKingakuTanni.Controls.Add(Me.optSankiBSKoseizuTanniKbn1)
        Me.gpbKingakuTanni.Controls.Add(Me.optSankiBSKoseizuTanniKbn0)
        Me.gpbKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuTanni.HeaderAppearance = Appearance3
        Me.gpbKingakuTanni.Location = New System.Drawing.Point(24, 272)
        Me.gpbKingakuTanni.Name = "gpbKingakuTanni"
        Me.gpbKingakuTanni.Size = New System.Drawing.Size(264, 56)
        Me.gpbKingakuTanni.SupportThemes = False
        Me.gpbKingakuTanni.TabIndex = 5
        Me.gpbKingakuTanni.Text = "印刷時の金額単位"
        '
        'optSankiBSKoseizuTanniKbn1
        '
        Me.optSankiBSKoseizuTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optSankiBSKoseizuTanniKbn1.Name = "optSankiBSKoseizuTanniKbn1"
        Me.optSankiBSKoseizuTanniKbn1.Size = New System.Drawing.Size(64, 24)
        Me.optSankiBSKoseizuTanniKbn1.TabIndex = 1
        Me.optSankiBSKoseizuTanniKbn1.Text = "千円"
        '
        'optSankiBSKoseizuTanniKbn0
        '
        Me.optSankiBSKoseizuTanniKbn0.Checked = True
        Me.optSankiBSKoseizuTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiBSKoseizuTanniKbn0.Name = "optSankiBSKoseizuTanniKbn0"
        Me.optSankiBSKoseizuTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optSankiBSKoseizuTanniKbn0.TabIndex = 0
        Me.optSankiBSKoseizuTanniKbn0.TabStop = True
        Me.optSankiBSKoseizuTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optSankiBSKoseizuKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optSankiBSKoseizuKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = Appearance4
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(184, 56)
        Me.gpbKessanShiwake.SupportThemes = False
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optSankiBSKoseizuKessanShiwakeKbn1
        '
        Me.optSankiBSKoseizuKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optSankiBSKoseizuKessanShiwakeKbn1.Name = "optSankiBSKoseizuKessanShiwakeKbn1"
        Me.optSankiBSKoseizuKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optSankiBSKoseizuKessanShiwakeKbn1.TabIndex = 1
        Me.optSankiBSKoseizuKessanShiwakeKbn1.Text = "含む"
        '
        'optSankiBSKoseizuKessanShiwakeKbn0
        '
        Me.optSankiBSKoseizuKessanShiwakeKbn0.Checked = True
        Me.optSankiBSKoseizuKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiBSKoseizuKessanShiwakeKbn0.Name = "optSankiBSKoseizuKessanShiwakeKbn0"
        Me.optSankiBSKoseizuKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optSankiBSKoseizuKessanShiwakeKbn0.TabIndex = 0
        Me.optSankiBSKoseizuKessanShiwakeKbn0.TabStop = True
        Me.optSankiBSKoseizuKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbSankiHikakuBsKosei
        '
        Me.gpbSankiHikakuBsKosei.Controls.Add(Me.chkKbSankiBSGraphOutputKbn)
        Me.gpbSankiHikakuBsKosei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiHikakuBsKosei.HeaderAppearance = Appearance5
        Me.gpbSankiHikakuBsKosei.Location = New System.Drawing.Point(24, 42)
        Me.gpbSankiHikakuBsKosei.Name = "gpbSankiHikakuBsKosei"
        Me.gpbSankiHikakuBsKosei.Size = New System.Drawing.Size(264, 56)
        Me.gpbSankiHikakuBsKosei.SupportThemes = False
        Me.gpbSankiHikakuBsKosei.TabIndex = 1
        Me.gpbSankiHikakuBsKosei.Text = "経営分析資料出力"
        '
        'chkKbSankiBSGraphOutputKbn
        '
        Me.chkKbSankiBSGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbSankiBSGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbSankiBSGraphOutputKbn.Name = "chkKbSankiBSGraphOutputKbn"
        Me.chkKbSankiBSGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbSankiBSGraphOutputKbn.TabIndex = 0
        Me.chkKbSankiBSGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = Appearance6
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(24, 104)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(264, 96)
        Me.gpbYoyakuKeieiOutput.SupportThemes = False
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2SankiHikakuBsKoseiSettei
        '
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Controls.Add(Me.gpbSankiHikakuBsKosei)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbZenkiizenKingaku)
        Me.Controls.Add(Me.gpbKingakuTanni)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2SankiHikakuBsKoseiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbZenkiizenKingaku, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiHikakuBsKosei, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        CType(Me.gpbZenkiizenKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZenkiizenKingaku.ResumeLayout(False)
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbSankiHikakuBsKosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiHikakuBsKosei.ResumeLayout(False)
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
