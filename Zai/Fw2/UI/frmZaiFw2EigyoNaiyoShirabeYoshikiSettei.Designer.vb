Partial Class frmZaiFw2EigyoNaiyoShirabeYoshikiSettei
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

    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
	Friend WithEvents uclKbEigyoShirabeKessanShiwakeKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
	Friend WithEvents pnlKbEigyoShirabeKessanShiwakeKbn As Framework.UI.JalnorexPanel
	Friend WithEvents optKbEigyoShirabeKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
	Friend WithEvents optKbEigyoShirabeKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
	Friend WithEvents chkKbEigyoShirabeOutputKbn As Framework.UI.JalnorexCheckEditor
	Friend WithEvents gpbEigyoNaiyoShirabe As Framework.UI.JalnorexGroupBox
	Friend WithEvents lblGyoshuKbn As Framework.UI.JalnorexLabel
	Friend WithEvents uclGyoshuKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
		Me.lblTitle = New Framework.UI.JalnorexLabel
		Me.gpbEigyoNaiyoShirabe = New Framework.UI.JalnorexGroupBox
		Me.uclKbEigyoShirabeKessanShiwakeKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
		Me.pnlKbEigyoShirabeKessanShiwakeKbn = New Framework.UI.JalnorexPanel
		Me.optKbEigyoShirabeKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
		Me.optKbEigyoShirabeKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
		Me.lblGyoshuKbn = New Framework.UI.JalnorexLabel
		Me.uclGyoshuKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
		Me.chkKbEigyoShirabeOutputKbn = New Framework.UI.JalnorexCheckEditor
		CType(Me.gpbEigyoNaiyoShirabe, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gpbEigyoNaiyoShirabe.SuspendLayout()
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.SuspendLayout()
		Me.SuspendLayout()
		'
		'btnAffirmation
		'
		Me.btnAffirmation.ExecuteEnterClick = False
		Me.btnAffirmation.MoveShiftEnter = True
		Me.btnAffirmation.Name = "btnAffirmation"
		Me.btnAffirmation.TabIndex = 1
		'
		'uclFixGuide
		'
		Me.uclFixGuide.DockPadding.All = 1
		Me.uclFixGuide.FixGuideString = ""
		Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
		Me.uclFixGuide.Name = "uclFixGuide"
		Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
		Me.uclFixGuide.TabIndex = 70
		Me.uclFixGuide.TabStop = False
		'
		'lblTitle
		'
		Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
		Me.lblTitle.Appearance = Appearance1
		Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTitle.Location = New System.Drawing.Point(8, 8)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.Size = New System.Drawing.Size(200, 20)
		Me.lblTitle.TabIndex = 71
		Me.lblTitle.Text = "営業内容しらべ出力様式設定"
		'
		'gpbEigyoNaiyoShirabe
		'
		Me.gpbEigyoNaiyoShirabe.Controls.Add(Me.uclKbEigyoShirabeKessanShiwakeKbn)
		Me.gpbEigyoNaiyoShirabe.Controls.Add(Me.pnlKbEigyoShirabeKessanShiwakeKbn)
		Me.gpbEigyoNaiyoShirabe.Controls.Add(Me.lblGyoshuKbn)
		Me.gpbEigyoNaiyoShirabe.Controls.Add(Me.uclGyoshuKbn)
		Me.gpbEigyoNaiyoShirabe.Controls.Add(Me.chkKbEigyoShirabeOutputKbn)
		Me.gpbEigyoNaiyoShirabe.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Appearance2.ForeColor = System.Drawing.Color.Blue
		Me.gpbEigyoNaiyoShirabe.HeaderAppearance = Appearance2
		Me.gpbEigyoNaiyoShirabe.Location = New System.Drawing.Point(24, 32)
		Me.gpbEigyoNaiyoShirabe.Name = "gpbEigyoNaiyoShirabe"
		Me.gpbEigyoNaiyoShirabe.Size = New System.Drawing.Size(296, 104)
		Me.gpbEigyoNaiyoShirabe.SupportThemes = False
		Me.gpbEigyoNaiyoShirabe.TabIndex = 0
		Me.gpbEigyoNaiyoShirabe.Text = "営業内容しらべ"
		'
		'uclKbEigyoShirabeKessanShiwakeKbn
		'
		Me.uclKbEigyoShirabeKessanShiwakeKbn.Location = New System.Drawing.Point(16, 72)
		Me.uclKbEigyoShirabeKessanShiwakeKbn.Name = "uclKbEigyoShirabeKessanShiwakeKbn"
		Me.uclKbEigyoShirabeKessanShiwakeKbn.Size = New System.Drawing.Size(112, 20)
		Me.uclKbEigyoShirabeKessanShiwakeKbn.TabIndex = 5
		Me.uclKbEigyoShirabeKessanShiwakeKbn.TabStop = False
		Me.uclKbEigyoShirabeKessanShiwakeKbn.Text = "決算仕訳"
		'
		'pnlKbEigyoShirabeKessanShiwakeKbn
		'
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.Controls.Add(Me.optKbEigyoShirabeKessanShiwakeKbn0)
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.Controls.Add(Me.optKbEigyoShirabeKessanShiwakeKbn1)
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.Location = New System.Drawing.Point(136, 72)
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.Name = "pnlKbEigyoShirabeKessanShiwakeKbn"
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.Size = New System.Drawing.Size(152, 20)
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.TabIndex = 2
		'
		'optKbEigyoShirabeKessanShiwakeKbn0
		'
		Me.optKbEigyoShirabeKessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKbEigyoShirabeKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
		Me.optKbEigyoShirabeKessanShiwakeKbn0.Name = "optKbEigyoShirabeKessanShiwakeKbn0"
		Me.optKbEigyoShirabeKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
		Me.optKbEigyoShirabeKessanShiwakeKbn0.TabIndex = 1
		Me.optKbEigyoShirabeKessanShiwakeKbn0.Text = "含まない"
		'
		'optKbEigyoShirabeKessanShiwakeKbn1
		'
		Me.optKbEigyoShirabeKessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKbEigyoShirabeKessanShiwakeKbn1.Location = New System.Drawing.Point(88, 0)
		Me.optKbEigyoShirabeKessanShiwakeKbn1.Name = "optKbEigyoShirabeKessanShiwakeKbn1"
		Me.optKbEigyoShirabeKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
		Me.optKbEigyoShirabeKessanShiwakeKbn1.TabIndex = 0
		Me.optKbEigyoShirabeKessanShiwakeKbn1.Text = "含む"
		'
		'lblGyoshuKbn
		'
		Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
		Me.lblGyoshuKbn.Appearance = Appearance3
		Me.lblGyoshuKbn.Location = New System.Drawing.Point(136, 48)
		Me.lblGyoshuKbn.Name = "lblGyoshuKbn"
		Me.lblGyoshuKbn.Size = New System.Drawing.Size(72, 20)
		Me.lblGyoshuKbn.TabIndex = 3
		'
		'uclGyoshuKbn
		'
		Me.uclGyoshuKbn.Location = New System.Drawing.Point(16, 48)
		Me.uclGyoshuKbn.Name = "uclGyoshuKbn"
		Me.uclGyoshuKbn.Size = New System.Drawing.Size(112, 20)
		Me.uclGyoshuKbn.TabIndex = 1
		Me.uclGyoshuKbn.TabStop = False
		Me.uclGyoshuKbn.Text = "分析表の種類"
		'
		'chkKbEigyoShirabeOutputKbn
		'
		Me.chkKbEigyoShirabeOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.chkKbEigyoShirabeOutputKbn.Location = New System.Drawing.Point(16, 24)
		Me.chkKbEigyoShirabeOutputKbn.Name = "chkKbEigyoShirabeOutputKbn"
		Me.chkKbEigyoShirabeOutputKbn.Size = New System.Drawing.Size(176, 20)
		Me.chkKbEigyoShirabeOutputKbn.TabIndex = 0
		Me.chkKbEigyoShirabeOutputKbn.Text = "経営分析資料出力する"
		'
		'frmZaiFw2EigyoNaiyoShirabeYoshikiSettei
		'
		Me.Controls.Add(Me.gpbEigyoNaiyoShirabe)
		Me.Controls.Add(Me.lblTitle)
		Me.Controls.Add(Me.uclFixGuide)
		Me.Name = "frmZaiFw2EigyoNaiyoShirabeYoshikiSettei"
		Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		Me.Controls.SetChildIndex(Me.lblTitle, 0)
		Me.Controls.SetChildIndex(Me.gpbEigyoNaiyoShirabe, 0)
		CType(Me.gpbEigyoNaiyoShirabe, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gpbEigyoNaiyoShirabe.ResumeLayout(False)
		Me.pnlKbEigyoShirabeKessanShiwakeKbn.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
