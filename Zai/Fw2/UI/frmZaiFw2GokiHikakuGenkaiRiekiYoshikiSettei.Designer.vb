Option Strict Off
Option Explicit On

Partial Class frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei
	Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
	Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents gpbGokiHikakuGenkaiRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
	Friend WithEvents pnlKb5kiGenkaiHasseiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
	Friend WithEvents optKb5kiGenkaiHasseiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents optKb5kiGenkaiHasseiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents uclKb5kiGenkaiKessanShiwakeKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
	Friend WithEvents pnlKb5kiGenkaiKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
	Friend WithEvents optKb5kiGenkaiKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents optKb5kiGenkaiKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents chkKb5kiGenkaiOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
	Friend WithEvents pnlKb5kiGenkaiZennnenOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
	Friend WithEvents optKb5kiGenkaiZennnenOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents optKb5kiGenkaiZennnenOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents uclKb5kiGenkaiHasseiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
	Friend WithEvents uclKb5kiGenkaiZennnenOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
		Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
		Me.gpbGokiHikakuGenkaiRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
		Me.pnlKb5kiGenkaiHasseiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
		Me.optKb5kiGenkaiHasseiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.optKb5kiGenkaiHasseiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.uclKb5kiGenkaiKessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
		Me.pnlKb5kiGenkaiKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
		Me.optKb5kiGenkaiKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.optKb5kiGenkaiKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.chkKb5kiGenkaiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
		Me.pnlKb5kiGenkaiZennnenOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
		Me.optKb5kiGenkaiZennnenOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.optKb5kiGenkaiZennnenOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.uclKb5kiGenkaiHasseiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
		Me.uclKb5kiGenkaiZennnenOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
		CType(Me.gpbGokiHikakuGenkaiRieki, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gpbGokiHikakuGenkaiRieki.SuspendLayout()
		Me.pnlKb5kiGenkaiHasseiKbn.SuspendLayout()
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.SuspendLayout()
		Me.pnlKb5kiGenkaiZennnenOutput.SuspendLayout()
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
		Me.uclFixGuide.TabIndex = 75
		Me.uclFixGuide.TabStop = False
		'
		'lblTitle
		'
		Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
		Me.lblTitle.Appearance = Appearance1
		Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTitle.Location = New System.Drawing.Point(8, 8)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.Size = New System.Drawing.Size(336, 20)
		Me.lblTitle.TabIndex = 76
		Me.lblTitle.Text = "五期比較限界利益推移表出力様式設定"
		'
		'gpbGokiHikakuGenkaiRieki
		'
		Me.gpbGokiHikakuGenkaiRieki.Controls.Add(Me.pnlKb5kiGenkaiHasseiKbn)
		Me.gpbGokiHikakuGenkaiRieki.Controls.Add(Me.uclKb5kiGenkaiKessanShiwakeKbn)
		Me.gpbGokiHikakuGenkaiRieki.Controls.Add(Me.pnlKb5kiGenkaiKessanShiwakeKbn)
		Me.gpbGokiHikakuGenkaiRieki.Controls.Add(Me.chkKb5kiGenkaiOutputKbn)
		Me.gpbGokiHikakuGenkaiRieki.Controls.Add(Me.pnlKb5kiGenkaiZennnenOutput)
		Me.gpbGokiHikakuGenkaiRieki.Controls.Add(Me.uclKb5kiGenkaiHasseiKbn)
		Me.gpbGokiHikakuGenkaiRieki.Controls.Add(Me.uclKb5kiGenkaiZennnenOutput)
		Me.gpbGokiHikakuGenkaiRieki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Appearance2.ForeColor = System.Drawing.Color.Blue
		Me.gpbGokiHikakuGenkaiRieki.HeaderAppearance = Appearance2
		Me.gpbGokiHikakuGenkaiRieki.Location = New System.Drawing.Point(24, 32)
		Me.gpbGokiHikakuGenkaiRieki.Name = "gpbGokiHikakuGenkaiRieki"
		Me.gpbGokiHikakuGenkaiRieki.Size = New System.Drawing.Size(448, 128)
		Me.gpbGokiHikakuGenkaiRieki.SupportThemes = False
		Me.gpbGokiHikakuGenkaiRieki.TabIndex = 0
		Me.gpbGokiHikakuGenkaiRieki.Text = "五期比較限界利益推移表"
		'
		'pnlKb5kiGenkaiHasseiKbn
		'
		Me.pnlKb5kiGenkaiHasseiKbn.Controls.Add(Me.optKb5kiGenkaiHasseiKbn1)
		Me.pnlKb5kiGenkaiHasseiKbn.Controls.Add(Me.optKb5kiGenkaiHasseiKbn0)
		Me.pnlKb5kiGenkaiHasseiKbn.Location = New System.Drawing.Point(160, 72)
		Me.pnlKb5kiGenkaiHasseiKbn.Name = "pnlKb5kiGenkaiHasseiKbn"
		Me.pnlKb5kiGenkaiHasseiKbn.Size = New System.Drawing.Size(280, 20)
		Me.pnlKb5kiGenkaiHasseiKbn.TabIndex = 2
		'
		'optKb5kiGenkaiHasseiKbn1
		'
		Me.optKb5kiGenkaiHasseiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKb5kiGenkaiHasseiKbn1.Location = New System.Drawing.Point(104, 0)
		Me.optKb5kiGenkaiHasseiKbn1.Name = "optKb5kiGenkaiHasseiKbn1"
		Me.optKb5kiGenkaiHasseiKbn1.Size = New System.Drawing.Size(56, 20)
		Me.optKb5kiGenkaiHasseiKbn1.TabIndex = 1
		Me.optKb5kiGenkaiHasseiKbn1.Text = "累計"
		'
		'optKb5kiGenkaiHasseiKbn0
		'
		Me.optKb5kiGenkaiHasseiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKb5kiGenkaiHasseiKbn0.Location = New System.Drawing.Point(0, 0)
		Me.optKb5kiGenkaiHasseiKbn0.Name = "optKb5kiGenkaiHasseiKbn0"
		Me.optKb5kiGenkaiHasseiKbn0.Size = New System.Drawing.Size(56, 20)
		Me.optKb5kiGenkaiHasseiKbn0.TabIndex = 0
		Me.optKb5kiGenkaiHasseiKbn0.Text = "発生"
		'
		'uclKb5kiGenkaiKessanShiwakeKbn
		'
		Me.uclKb5kiGenkaiKessanShiwakeKbn.Location = New System.Drawing.Point(16, 96)
		Me.uclKb5kiGenkaiKessanShiwakeKbn.Name = "uclKb5kiGenkaiKessanShiwakeKbn"
		Me.uclKb5kiGenkaiKessanShiwakeKbn.Size = New System.Drawing.Size(136, 20)
		Me.uclKb5kiGenkaiKessanShiwakeKbn.TabIndex = 5
		Me.uclKb5kiGenkaiKessanShiwakeKbn.TabStop = False
		Me.uclKb5kiGenkaiKessanShiwakeKbn.Text = "決算仕訳"
		'
		'pnlKb5kiGenkaiKessanShiwakeKbn
		'
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.Controls.Add(Me.optKb5kiGenkaiKessanShiwakeKbn1)
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.Controls.Add(Me.optKb5kiGenkaiKessanShiwakeKbn0)
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.Location = New System.Drawing.Point(160, 96)
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.Name = "pnlKb5kiGenkaiKessanShiwakeKbn"
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.Size = New System.Drawing.Size(280, 20)
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.TabIndex = 3
		'
		'optKb5kiGenkaiKessanShiwakeKbn1
		'
		Me.optKb5kiGenkaiKessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKb5kiGenkaiKessanShiwakeKbn1.Location = New System.Drawing.Point(104, 0)
		Me.optKb5kiGenkaiKessanShiwakeKbn1.Name = "optKb5kiGenkaiKessanShiwakeKbn1"
		Me.optKb5kiGenkaiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
		Me.optKb5kiGenkaiKessanShiwakeKbn1.TabIndex = 1
		Me.optKb5kiGenkaiKessanShiwakeKbn1.Text = "含む"
		'
		'optKb5kiGenkaiKessanShiwakeKbn0
		'
		Me.optKb5kiGenkaiKessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKb5kiGenkaiKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
		Me.optKb5kiGenkaiKessanShiwakeKbn0.Name = "optKb5kiGenkaiKessanShiwakeKbn0"
		Me.optKb5kiGenkaiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
		Me.optKb5kiGenkaiKessanShiwakeKbn0.TabIndex = 0
		Me.optKb5kiGenkaiKessanShiwakeKbn0.Text = "含まない"
		'
		'chkKb5kiGenkaiOutputKbn
		'
		Me.chkKb5kiGenkaiOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.chkKb5kiGenkaiOutputKbn.Location = New System.Drawing.Point(16, 24)
		Me.chkKb5kiGenkaiOutputKbn.Name = "chkKb5kiGenkaiOutputKbn"
		Me.chkKb5kiGenkaiOutputKbn.Size = New System.Drawing.Size(176, 20)
		Me.chkKb5kiGenkaiOutputKbn.TabIndex = 0
		Me.chkKb5kiGenkaiOutputKbn.Text = "経営分析資料出力する"
		'
		'pnlKb5kiGenkaiZennnenOutput
		'
		Me.pnlKb5kiGenkaiZennnenOutput.Controls.Add(Me.optKb5kiGenkaiZennnenOutput1)
		Me.pnlKb5kiGenkaiZennnenOutput.Controls.Add(Me.optKb5kiGenkaiZennnenOutput0)
		Me.pnlKb5kiGenkaiZennnenOutput.Location = New System.Drawing.Point(160, 48)
		Me.pnlKb5kiGenkaiZennnenOutput.Name = "pnlKb5kiGenkaiZennnenOutput"
		Me.pnlKb5kiGenkaiZennnenOutput.Size = New System.Drawing.Size(280, 20)
		Me.pnlKb5kiGenkaiZennnenOutput.TabIndex = 1
		'
		'optKb5kiGenkaiZennnenOutput1
		'
		Me.optKb5kiGenkaiZennnenOutput1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKb5kiGenkaiZennnenOutput1.Location = New System.Drawing.Point(104, 0)
		Me.optKb5kiGenkaiZennnenOutput1.Name = "optKb5kiGenkaiZennnenOutput1"
		Me.optKb5kiGenkaiZennnenOutput1.Size = New System.Drawing.Size(176, 20)
		Me.optKb5kiGenkaiZennnenOutput1.TabIndex = 1
		Me.optKb5kiGenkaiZennnenOutput1.Text = "各期同月残高"
		'
		'optKb5kiGenkaiZennnenOutput0
		'
		Me.optKb5kiGenkaiZennnenOutput0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKb5kiGenkaiZennnenOutput0.Location = New System.Drawing.Point(0, 0)
		Me.optKb5kiGenkaiZennnenOutput0.Name = "optKb5kiGenkaiZennnenOutput0"
		Me.optKb5kiGenkaiZennnenOutput0.Size = New System.Drawing.Size(104, 20)
		Me.optKb5kiGenkaiZennnenOutput0.TabIndex = 0
		Me.optKb5kiGenkaiZennnenOutput0.Text = "各期末残高"
		'
		'uclKb5kiGenkaiHasseiKbn
		'
		Me.uclKb5kiGenkaiHasseiKbn.Location = New System.Drawing.Point(16, 72)
		Me.uclKb5kiGenkaiHasseiKbn.Name = "uclKb5kiGenkaiHasseiKbn"
		Me.uclKb5kiGenkaiHasseiKbn.Size = New System.Drawing.Size(136, 20)
		Me.uclKb5kiGenkaiHasseiKbn.TabIndex = 6
		Me.uclKb5kiGenkaiHasseiKbn.TabStop = False
		Me.uclKb5kiGenkaiHasseiKbn.Text = "出力金額"
		'
		'uclKb5kiGenkaiZennnenOutput
		'
		Me.uclKb5kiGenkaiZennnenOutput.Location = New System.Drawing.Point(16, 48)
		Me.uclKb5kiGenkaiZennnenOutput.Name = "uclKb5kiGenkaiZennnenOutput"
		Me.uclKb5kiGenkaiZennnenOutput.Size = New System.Drawing.Size(136, 20)
		Me.uclKb5kiGenkaiZennnenOutput.TabIndex = 2
		Me.uclKb5kiGenkaiZennnenOutput.TabStop = False
		Me.uclKb5kiGenkaiZennnenOutput.Text = "前期以前金額"
		'
		'frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei
		'
		Me.Controls.Add(Me.lblTitle)
		Me.Controls.Add(Me.uclFixGuide)
		Me.Controls.Add(Me.gpbGokiHikakuGenkaiRieki)
		Me.Name = "frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei"
		Me.Controls.SetChildIndex(Me.gpbGokiHikakuGenkaiRieki, 0)
		Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
		Me.Controls.SetChildIndex(Me.lblTitle, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		CType(Me.gpbGokiHikakuGenkaiRieki, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gpbGokiHikakuGenkaiRieki.ResumeLayout(False)
		Me.pnlKb5kiGenkaiHasseiKbn.ResumeLayout(False)
		Me.pnlKb5kiGenkaiKessanShiwakeKbn.ResumeLayout(False)
		Me.pnlKb5kiGenkaiZennnenOutput.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
