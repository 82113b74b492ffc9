Partial Class frmZaiFw2GokiTaihiTaishakuYoshikiSettei
    Inherits Framework.UI.TreePageBase2

#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbGokiBSKessanShiwakeKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optGokiBSKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokiBSKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbGokiBSTanniKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optGokiBSTanniKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokiBSTanniKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbGokiBSZennnenOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents optGokiBSZennnenOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokiBSZennnenOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbGokiBSSuseiKijunNen As Framework.UI.JalnorexGroupBox
    Friend WithEvents optGokiBSSuseiKijunNen0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokiBSSuseiKijunNen1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokiBSSuseiKijunNen2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokiBSSuseiKijunNen3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.gpbGokiBSTanniKbn = New Framework.UI.JalnorexGroupBox
        Me.optGokiBSTanniKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optGokiBSTanniKbn0 = New Framework.UI.JalnorexRadioButton
        Me.gpbGokiBSKessanShiwakeKbn = New Framework.UI.JalnorexGroupBox
        Me.optGokiBSKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optGokiBSKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
        Me.gpbGokiBSZennnenOutput = New Framework.UI.JalnorexGroupBox
        Me.optGokiBSZennnenOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optGokiBSZennnenOutput0 = New Framework.UI.JalnorexRadioButton
        Me.gpbGokiBSSuseiKijunNen = New Framework.UI.JalnorexGroupBox
        Me.optGokiBSSuseiKijunNen3 = New Framework.UI.JalnorexRadioButton
        Me.optGokiBSSuseiKijunNen2 = New Framework.UI.JalnorexRadioButton
        Me.optGokiBSSuseiKijunNen1 = New Framework.UI.JalnorexRadioButton
        Me.optGokiBSSuseiKijunNen0 = New Framework.UI.JalnorexRadioButton
        CType(Me.gpbGokiBSTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiBSTanniKbn.SuspendLayout()
        CType(Me.gpbGokiBSKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiBSKessanShiwakeKbn.SuspendLayout()
        CType(Me.gpbGokiBSZennnenOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiBSZennnenOutput.SuspendLayout()
        CType(Me.gpbGokiBSSuseiKijunNen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiBSSuseiKijunNen.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 4
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(304, 20)
        Me.lblTitle.TabIndex = 62
        Me.lblTitle.Text = "五期対比貸借対照表出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 64
        Me.uclFixGuide.TabStop = False
        '
        'gpbGokiBSTanniKbn
        '
        Me.gpbGokiBSTanniKbn.Controls.Add(Me.optGokiBSTanniKbn1)
        Me.gpbGokiBSTanniKbn.Controls.Add(Me.optGokiBSTanniKbn0)
        Me.gpbGokiBSTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiBSTanniKbn.HeaderAppearance = Appearance2
        Me.gpbGokiBSTanniKbn.Location = New System.Drawing.Point(24, 104)
        Me.gpbGokiBSTanniKbn.Name = "gpbGokiBSTanniKbn"
        Me.gpbGokiBSTanniKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiBSTanniKbn.SupportThemes = False
        Me.gpbGokiBSTanniKbn.TabIndex = 1
        Me.gpbGokiBSTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optGokiBSTanniKbn1
        '
        Me.optGokiBSTanniKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optGokiBSTanniKbn1.Name = "optGokiBSTanniKbn1"
        Me.optGokiBSTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optGokiBSTanniKbn1.TabIndex = 1
        Me.optGokiBSTanniKbn1.Text = "千円"
        '
        'optGokiBSTanniKbn0
        '
        Me.optGokiBSTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiBSTanniKbn0.Name = "optGokiBSTanniKbn0"
        Me.optGokiBSTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optGokiBSTanniKbn0.TabIndex = 0
        Me.optGokiBSTanniKbn0.Text = "円"
        '
        'gpbGokiBSKessanShiwakeKbn
        '
        Me.gpbGokiBSKessanShiwakeKbn.Controls.Add(Me.optGokiBSKessanShiwakeKbn1)
        Me.gpbGokiBSKessanShiwakeKbn.Controls.Add(Me.optGokiBSKessanShiwakeKbn0)
        Me.gpbGokiBSKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiBSKessanShiwakeKbn.HeaderAppearance = Appearance3
        Me.gpbGokiBSKessanShiwakeKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbGokiBSKessanShiwakeKbn.Name = "gpbGokiBSKessanShiwakeKbn"
        Me.gpbGokiBSKessanShiwakeKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiBSKessanShiwakeKbn.SupportThemes = False
        Me.gpbGokiBSKessanShiwakeKbn.TabIndex = 0
        Me.gpbGokiBSKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optGokiBSKessanShiwakeKbn1
        '
        Me.optGokiBSKessanShiwakeKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optGokiBSKessanShiwakeKbn1.Name = "optGokiBSKessanShiwakeKbn1"
        Me.optGokiBSKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optGokiBSKessanShiwakeKbn1.TabIndex = 1
        Me.optGokiBSKessanShiwakeKbn1.Text = "含まない"
        '
        'optGokiBSKessanShiwakeKbn0
        '
        Me.optGokiBSKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiBSKessanShiwakeKbn0.Name = "optGokiBSKessanShiwakeKbn0"
        Me.optGokiBSKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optGokiBSKessanShiwakeKbn0.TabIndex = 0
        Me.optGokiBSKessanShiwakeKbn0.Text = "含む"
        '
        'gpbGokiBSZennnenOutput
        '
        Me.gpbGokiBSZennnenOutput.Controls.Add(Me.optGokiBSZennnenOutput1)
        Me.gpbGokiBSZennnenOutput.Controls.Add(Me.optGokiBSZennnenOutput0)
        Me.gpbGokiBSZennnenOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiBSZennnenOutput.HeaderAppearance = Appearance7
        Me.gpbGokiBSZennnenOutput.Location = New System.Drawing.Point(24, 176)
        Me.gpbGokiBSZennnenOutput.Name = "gpbGokiBSZennnenOutput"
        Me.gpbGokiBSZennnenOutput.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiBSZennnenOutput.SupportThemes = False
        Me.gpbGokiBSZennnenOutput.TabIndex = 2
        Me.gpbGokiBSZennnenOutput.Text = "前期以前金額"
        '
        'optGokiBSZennnenOutput1
        '
        Me.optGokiBSZennnenOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optGokiBSZennnenOutput1.Name = "optGokiBSZennnenOutput1"
        Me.optGokiBSZennnenOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optGokiBSZennnenOutput1.TabIndex = 1
        Me.optGokiBSZennnenOutput1.Text = "各期同月残高"
        '
        'optGokiBSZennnenOutput0
        '
        Me.optGokiBSZennnenOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiBSZennnenOutput0.Name = "optGokiBSZennnenOutput0"
        Me.optGokiBSZennnenOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optGokiBSZennnenOutput0.TabIndex = 0
        Me.optGokiBSZennnenOutput0.Text = "各期末残高"
        '
        'gpbGokiBSSuseiKijunNen
        '
        Me.gpbGokiBSSuseiKijunNen.Controls.Add(Me.optGokiBSSuseiKijunNen3)
        Me.gpbGokiBSSuseiKijunNen.Controls.Add(Me.optGokiBSSuseiKijunNen2)
        Me.gpbGokiBSSuseiKijunNen.Controls.Add(Me.optGokiBSSuseiKijunNen1)
        Me.gpbGokiBSSuseiKijunNen.Controls.Add(Me.optGokiBSSuseiKijunNen0)
        Me.gpbGokiBSSuseiKijunNen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiBSSuseiKijunNen.HeaderAppearance = Appearance8
        Me.gpbGokiBSSuseiKijunNen.Location = New System.Drawing.Point(24, 248)
        Me.gpbGokiBSSuseiKijunNen.Name = "gpbGokiBSSuseiKijunNen"
        Me.gpbGokiBSSuseiKijunNen.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiBSSuseiKijunNen.SupportThemes = False
        Me.gpbGokiBSSuseiKijunNen.TabIndex = 3
        Me.gpbGokiBSSuseiKijunNen.Text = "すう勢基準"
        '
        'optGokiBSSuseiKijunNen3
        '
        Me.optGokiBSSuseiKijunNen3.Location = New System.Drawing.Point(232, 24)
        Me.optGokiBSSuseiKijunNen3.Name = "optGokiBSSuseiKijunNen3"
        Me.optGokiBSSuseiKijunNen3.Size = New System.Drawing.Size(72, 20)
        Me.optGokiBSSuseiKijunNen3.TabIndex = 3
        Me.optGokiBSSuseiKijunNen3.Text = "４期前"
        '
        'optGokiBSSuseiKijunNen2
        '
        Me.optGokiBSSuseiKijunNen2.Location = New System.Drawing.Point(160, 24)
        Me.optGokiBSSuseiKijunNen2.Name = "optGokiBSSuseiKijunNen2"
        Me.optGokiBSSuseiKijunNen2.Size = New System.Drawing.Size(72, 20)
        Me.optGokiBSSuseiKijunNen2.TabIndex = 2
        Me.optGokiBSSuseiKijunNen2.Text = "３期前"
        '
        'optGokiBSSuseiKijunNen1
        '
        Me.optGokiBSSuseiKijunNen1.Location = New System.Drawing.Point(80, 24)
        Me.optGokiBSSuseiKijunNen1.Name = "optGokiBSSuseiKijunNen1"
        Me.optGokiBSSuseiKijunNen1.Size = New System.Drawing.Size(72, 20)
        Me.optGokiBSSuseiKijunNen1.TabIndex = 1
        Me.optGokiBSSuseiKijunNen1.Text = "前々期"
        '
        'optGokiBSSuseiKijunNen0
        '
        Me.optGokiBSSuseiKijunNen0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiBSSuseiKijunNen0.Name = "optGokiBSSuseiKijunNen0"
        Me.optGokiBSSuseiKijunNen0.Size = New System.Drawing.Size(56, 20)
        Me.optGokiBSSuseiKijunNen0.TabIndex = 0
        Me.optGokiBSSuseiKijunNen0.Text = "前期"
        '
        'frmZaiFw2GokiTaihiTaishakuYoshikiSettei
        '
        Me.Controls.Add(Me.gpbGokiBSSuseiKijunNen)
        Me.Controls.Add(Me.gpbGokiBSZennnenOutput)
        Me.Controls.Add(Me.gpbGokiBSTanniKbn)
        Me.Controls.Add(Me.gpbGokiBSKessanShiwakeKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2GokiTaihiTaishakuYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiBSKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiBSTanniKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiBSZennnenOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiBSSuseiKijunNen, 0)
        CType(Me.gpbGokiBSTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiBSTanniKbn.ResumeLayout(False)
        CType(Me.gpbGokiBSKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiBSKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbGokiBSZennnenOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiBSZennnenOutput.ResumeLayout(False)
        CType(Me.gpbGokiBSSuseiKijunNen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiBSSuseiKijunNen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
