Partial Class frmZaiFw2RengetsuSonnekiYoshikiSettei
    Inherits Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.gpbRengetsuPLPrintYoyakuTanniKbn = New Framework.UI.JalnorexGroupBox()
        Me.optRengetsuPLPrintYoyakuTanniKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optRengetsuPLPrintYoyakuTanniKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optRengetsuPLPrintYoyakuTanniKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn = New Framework.UI.JalnorexGroupBox()
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo = New Framework.UI.JalnorexGroupBox()
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo1 = New Framework.UI.JalnorexRadioButton()
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbRengetsuPLKessanKingakuOutput = New Framework.UI.JalnorexGroupBox()
        Me.optRengetsuPLKessanKingakuOutput1 = New Framework.UI.JalnorexRadioButton()
        Me.optRengetsuPLKessanKingakuOutput0 = New Framework.UI.JalnorexRadioButton()
        CType(Me.gpbRengetsuPLPrintYoyakuTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.SuspendLayout()
        CType(Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.SuspendLayout()
        CType(Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.SuspendLayout()
        CType(Me.gpbRengetsuPLKessanKingakuOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRengetsuPLKessanKingakuOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 4
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(312, 20)
        Me.lblTitle.TabIndex = 62
        Me.lblTitle.Text = "連月損益計算書出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 64
        Me.uclFixGuide.TabStop = False
        '
        'gpbRengetsuPLPrintYoyakuTanniKbn
        '
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Controls.Add(Me.optRengetsuPLPrintYoyakuTanniKbn2)
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Controls.Add(Me.optRengetsuPLPrintYoyakuTanniKbn1)
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Controls.Add(Me.optRengetsuPLPrintYoyakuTanniKbn0)
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.HeaderAppearance = Appearance2
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Location = New System.Drawing.Point(24, 104)
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Name = "gpbRengetsuPLPrintYoyakuTanniKbn"
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Size = New System.Drawing.Size(360, 56)
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.TabIndex = 1
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optRengetsuPLPrintYoyakuTanniKbn2
        '
        Me.optRengetsuPLPrintYoyakuTanniKbn2.Location = New System.Drawing.Point(240, 24)
        Me.optRengetsuPLPrintYoyakuTanniKbn2.Name = "optRengetsuPLPrintYoyakuTanniKbn2"
        Me.optRengetsuPLPrintYoyakuTanniKbn2.Size = New System.Drawing.Size(112, 20)
        Me.optRengetsuPLPrintYoyakuTanniKbn2.TabIndex = 2
        Me.optRengetsuPLPrintYoyakuTanniKbn2.Text = "千円(月平均)"
        '
        'optRengetsuPLPrintYoyakuTanniKbn1
        '
        Me.optRengetsuPLPrintYoyakuTanniKbn1.Location = New System.Drawing.Point(96, 24)
        Me.optRengetsuPLPrintYoyakuTanniKbn1.Name = "optRengetsuPLPrintYoyakuTanniKbn1"
        Me.optRengetsuPLPrintYoyakuTanniKbn1.Size = New System.Drawing.Size(128, 20)
        Me.optRengetsuPLPrintYoyakuTanniKbn1.TabIndex = 1
        Me.optRengetsuPLPrintYoyakuTanniKbn1.Text = "千円(前期累計)"
        '
        'optRengetsuPLPrintYoyakuTanniKbn0
        '
        Me.optRengetsuPLPrintYoyakuTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optRengetsuPLPrintYoyakuTanniKbn0.Name = "optRengetsuPLPrintYoyakuTanniKbn0"
        Me.optRengetsuPLPrintYoyakuTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optRengetsuPLPrintYoyakuTanniKbn0.TabIndex = 0
        Me.optRengetsuPLPrintYoyakuTanniKbn0.Text = "円"
        '
        'gpbRengetsuPLPrintYoyakuKessanShiwakeKbn
        '
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.Controls.Add(Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1)
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.Controls.Add(Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0)
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.HeaderAppearance = Appearance3
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.Name = "gpbRengetsuPLPrintYoyakuKessanShiwakeKbn"
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.Size = New System.Drawing.Size(360, 56)
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.TabIndex = 0
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optRengetsuPLPrintYoyakuKessanShiwakeKbn1
        '
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1.Location = New System.Drawing.Point(96, 24)
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1.Name = "optRengetsuPLPrintYoyakuKessanShiwakeKbn1"
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1.TabIndex = 1
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1.Text = "含まない"
        '
        'optRengetsuPLPrintYoyakuKessanShiwakeKbn0
        '
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0.Name = "optRengetsuPLPrintYoyakuKessanShiwakeKbn0"
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0.TabIndex = 0
        Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0.Text = "含む"
        '
        'gpbRengetsuPLSeizoGenkaKoseihiBunbo
        '
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.Controls.Add(Me.optRengetsuPLSeizoGenkaKoseihiBunbo1)
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.Controls.Add(Me.optRengetsuPLSeizoGenkaKoseihiBunbo0)
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.HeaderAppearance = Appearance4
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.Location = New System.Drawing.Point(24, 176)
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.Name = "gpbRengetsuPLSeizoGenkaKoseihiBunbo"
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.Size = New System.Drawing.Size(360, 56)
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.TabIndex = 2
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.Text = "製造原価報告書の構成比の分母"
        '
        'optRengetsuPLSeizoGenkaKoseihiBunbo1
        '
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo1.Location = New System.Drawing.Point(128, 24)
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo1.Name = "optRengetsuPLSeizoGenkaKoseihiBunbo1"
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo1.Size = New System.Drawing.Size(168, 20)
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo1.TabIndex = 1
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo1.Text = "製造原価報告書合計"
        '
        'optRengetsuPLSeizoGenkaKoseihiBunbo0
        '
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo0.Location = New System.Drawing.Point(16, 24)
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo0.Name = "optRengetsuPLSeizoGenkaKoseihiBunbo0"
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo0.Size = New System.Drawing.Size(88, 20)
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo0.TabIndex = 0
        Me.optRengetsuPLSeizoGenkaKoseihiBunbo0.Text = "売上高計"
        '
        'gpbRengetsuPLKessanKingakuOutput
        '
        Me.gpbRengetsuPLKessanKingakuOutput.Controls.Add(Me.optRengetsuPLKessanKingakuOutput1)
        Me.gpbRengetsuPLKessanKingakuOutput.Controls.Add(Me.optRengetsuPLKessanKingakuOutput0)
        Me.gpbRengetsuPLKessanKingakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbRengetsuPLKessanKingakuOutput.HeaderAppearance = Appearance5
        Me.gpbRengetsuPLKessanKingakuOutput.Location = New System.Drawing.Point(24, 248)
        Me.gpbRengetsuPLKessanKingakuOutput.Name = "gpbRengetsuPLKessanKingakuOutput"
        Me.gpbRengetsuPLKessanKingakuOutput.Size = New System.Drawing.Size(360, 56)
        Me.gpbRengetsuPLKessanKingakuOutput.TabIndex = 3
        Me.gpbRengetsuPLKessanKingakuOutput.Text = "決算月の金額の出力"
        '
        'optRengetsuPLKessanKingakuOutput1
        '
        Me.optRengetsuPLKessanKingakuOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optRengetsuPLKessanKingakuOutput1.Name = "optRengetsuPLKessanKingakuOutput1"
        Me.optRengetsuPLKessanKingakuOutput1.Size = New System.Drawing.Size(168, 20)
        Me.optRengetsuPLKessanKingakuOutput1.TabIndex = 1
        Me.optRengetsuPLKessanKingakuOutput1.Text = "12ヵ月目に含めて出力"
        '
        'optRengetsuPLKessanKingakuOutput0
        '
        Me.optRengetsuPLKessanKingakuOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optRengetsuPLKessanKingakuOutput0.Name = "optRengetsuPLKessanKingakuOutput0"
        Me.optRengetsuPLKessanKingakuOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optRengetsuPLKessanKingakuOutput0.TabIndex = 0
        Me.optRengetsuPLKessanKingakuOutput0.Text = "別枠で出力"
        '
        'frmZaiFw2RengetsuSonnekiYoshikiSettei
        '
        Me.Controls.Add(Me.gpbRengetsuPLKessanKingakuOutput)
        Me.Controls.Add(Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo)
        Me.Controls.Add(Me.gpbRengetsuPLPrintYoyakuTanniKbn)
        Me.Controls.Add(Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2RengetsuSonnekiYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbRengetsuPLPrintYoyakuTanniKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo, 0)
        Me.Controls.SetChildIndex(Me.gpbRengetsuPLKessanKingakuOutput, 0)
        CType(Me.gpbRengetsuPLPrintYoyakuTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRengetsuPLPrintYoyakuTanniKbn.ResumeLayout(False)
        CType(Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRengetsuPLPrintYoyakuKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRengetsuPLSeizoGenkaKoseihiBunbo.ResumeLayout(False)
        CType(Me.gpbRengetsuPLKessanKingakuOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRengetsuPLKessanKingakuOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbRengetsuPLPrintYoyakuTanniKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optRengetsuPLPrintYoyakuTanniKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optRengetsuPLPrintYoyakuTanniKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optRengetsuPLPrintYoyakuTanniKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbRengetsuPLPrintYoyakuKessanShiwakeKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optRengetsuPLPrintYoyakuKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optRengetsuPLPrintYoyakuKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbRengetsuPLSeizoGenkaKoseihiBunbo As Framework.UI.JalnorexGroupBox
    Friend WithEvents optRengetsuPLSeizoGenkaKoseihiBunbo1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optRengetsuPLSeizoGenkaKoseihiBunbo0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbRengetsuPLKessanKingakuOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents optRengetsuPLKessanKingakuOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optRengetsuPLKessanKingakuOutput0 As Framework.UI.JalnorexRadioButton

End Class
