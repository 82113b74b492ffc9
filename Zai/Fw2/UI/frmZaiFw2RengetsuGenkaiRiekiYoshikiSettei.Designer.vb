Option Strict Off
Option Explicit On

Partial Class frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei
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
	Friend WithEvents gpbRengetsuGenkaiRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
	Friend WithEvents pnlKbRengetsuGenkaiHasseiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
	Friend WithEvents optKbRengetsuGenkaiHasseiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents optKbRengetsuGenkaiHasseiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents uclKbRengetsuGenkaiKessanShiwakeKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
	Friend WithEvents pnlKbRengetsuGenkaiKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
	Friend WithEvents optKbRengetsuGenkaiKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents optKbRengetsuGenkaiKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
	Friend WithEvents chkKbRengetsuGenkaiOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
	Friend WithEvents uclKbRengetsuGenkaiHasseiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
		Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
		Me.gpbRengetsuGenkaiRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
		Me.pnlKbRengetsuGenkaiHasseiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
		Me.optKbRengetsuGenkaiHasseiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.optKbRengetsuGenkaiHasseiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.uclKbRengetsuGenkaiKessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
		Me.optKbRengetsuGenkaiKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.optKbRengetsuGenkaiKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
		Me.chkKbRengetsuGenkaiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
		Me.uclKbRengetsuGenkaiHasseiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
		CType(Me.gpbRengetsuGenkaiRieki, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gpbRengetsuGenkaiRieki.SuspendLayout()
		Me.pnlKbRengetsuGenkaiHasseiKbn.SuspendLayout()
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.SuspendLayout()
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
		Me.lblTitle.Text = "連月限界利益推移表出力様式設定"
		'
		'gpbRengetsuGenkaiRieki
		'
		Me.gpbRengetsuGenkaiRieki.Controls.Add(Me.pnlKbRengetsuGenkaiHasseiKbn)
		Me.gpbRengetsuGenkaiRieki.Controls.Add(Me.uclKbRengetsuGenkaiKessanShiwakeKbn)
		Me.gpbRengetsuGenkaiRieki.Controls.Add(Me.pnlKbRengetsuGenkaiKessanShiwakeKbn)
		Me.gpbRengetsuGenkaiRieki.Controls.Add(Me.chkKbRengetsuGenkaiOutputKbn)
		Me.gpbRengetsuGenkaiRieki.Controls.Add(Me.uclKbRengetsuGenkaiHasseiKbn)
		Me.gpbRengetsuGenkaiRieki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Appearance2.ForeColor = System.Drawing.Color.Blue
		Me.gpbRengetsuGenkaiRieki.HeaderAppearance = Appearance2
		Me.gpbRengetsuGenkaiRieki.Location = New System.Drawing.Point(24, 32)
		Me.gpbRengetsuGenkaiRieki.Name = "gpbRengetsuGenkaiRieki"
		Me.gpbRengetsuGenkaiRieki.Size = New System.Drawing.Size(448, 104)
		Me.gpbRengetsuGenkaiRieki.SupportThemes = False
		Me.gpbRengetsuGenkaiRieki.TabIndex = 0
		Me.gpbRengetsuGenkaiRieki.Text = "連月限界利益推移表"
		'
		'pnlKbRengetsuGenkaiHasseiKbn
		'
		Me.pnlKbRengetsuGenkaiHasseiKbn.Controls.Add(Me.optKbRengetsuGenkaiHasseiKbn1)
		Me.pnlKbRengetsuGenkaiHasseiKbn.Controls.Add(Me.optKbRengetsuGenkaiHasseiKbn0)
		Me.pnlKbRengetsuGenkaiHasseiKbn.Location = New System.Drawing.Point(160, 48)
		Me.pnlKbRengetsuGenkaiHasseiKbn.Name = "pnlKbRengetsuGenkaiHasseiKbn"
		Me.pnlKbRengetsuGenkaiHasseiKbn.Size = New System.Drawing.Size(280, 20)
		Me.pnlKbRengetsuGenkaiHasseiKbn.TabIndex = 2
		'
		'optKbRengetsuGenkaiHasseiKbn1
		'
		Me.optKbRengetsuGenkaiHasseiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKbRengetsuGenkaiHasseiKbn1.Location = New System.Drawing.Point(104, 0)
		Me.optKbRengetsuGenkaiHasseiKbn1.Name = "optKbRengetsuGenkaiHasseiKbn1"
		Me.optKbRengetsuGenkaiHasseiKbn1.Size = New System.Drawing.Size(56, 20)
		Me.optKbRengetsuGenkaiHasseiKbn1.TabIndex = 1
		Me.optKbRengetsuGenkaiHasseiKbn1.Text = "累計"
		'
		'optKbRengetsuGenkaiHasseiKbn0
		'
		Me.optKbRengetsuGenkaiHasseiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKbRengetsuGenkaiHasseiKbn0.Location = New System.Drawing.Point(0, 0)
		Me.optKbRengetsuGenkaiHasseiKbn0.Name = "optKbRengetsuGenkaiHasseiKbn0"
		Me.optKbRengetsuGenkaiHasseiKbn0.Size = New System.Drawing.Size(56, 20)
		Me.optKbRengetsuGenkaiHasseiKbn0.TabIndex = 0
		Me.optKbRengetsuGenkaiHasseiKbn0.Text = "発生"
		'
		'uclKbRengetsuGenkaiKessanShiwakeKbn
		'
		Me.uclKbRengetsuGenkaiKessanShiwakeKbn.Location = New System.Drawing.Point(16, 72)
		Me.uclKbRengetsuGenkaiKessanShiwakeKbn.Name = "uclKbRengetsuGenkaiKessanShiwakeKbn"
		Me.uclKbRengetsuGenkaiKessanShiwakeKbn.Size = New System.Drawing.Size(136, 20)
		Me.uclKbRengetsuGenkaiKessanShiwakeKbn.TabIndex = 5
		Me.uclKbRengetsuGenkaiKessanShiwakeKbn.TabStop = False
		Me.uclKbRengetsuGenkaiKessanShiwakeKbn.Text = "決算仕訳"
		'
		'pnlKbRengetsuGenkaiKessanShiwakeKbn
		'
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.Controls.Add(Me.optKbRengetsuGenkaiKessanShiwakeKbn1)
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.Controls.Add(Me.optKbRengetsuGenkaiKessanShiwakeKbn0)
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.Location = New System.Drawing.Point(160, 72)
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.Name = "pnlKbRengetsuGenkaiKessanShiwakeKbn"
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.Size = New System.Drawing.Size(280, 20)
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.TabIndex = 3
		'
		'optKbRengetsuGenkaiKessanShiwakeKbn1
		'
		Me.optKbRengetsuGenkaiKessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKbRengetsuGenkaiKessanShiwakeKbn1.Location = New System.Drawing.Point(104, 0)
		Me.optKbRengetsuGenkaiKessanShiwakeKbn1.Name = "optKbRengetsuGenkaiKessanShiwakeKbn1"
		Me.optKbRengetsuGenkaiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
		Me.optKbRengetsuGenkaiKessanShiwakeKbn1.TabIndex = 1
		Me.optKbRengetsuGenkaiKessanShiwakeKbn1.Text = "含む"
		'
		'optKbRengetsuGenkaiKessanShiwakeKbn0
		'
		Me.optKbRengetsuGenkaiKessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.optKbRengetsuGenkaiKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
		Me.optKbRengetsuGenkaiKessanShiwakeKbn0.Name = "optKbRengetsuGenkaiKessanShiwakeKbn0"
		Me.optKbRengetsuGenkaiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
		Me.optKbRengetsuGenkaiKessanShiwakeKbn0.TabIndex = 0
		Me.optKbRengetsuGenkaiKessanShiwakeKbn0.Text = "含まない"
		'
		'chkKbRengetsuGenkaiOutputKbn
		'
		Me.chkKbRengetsuGenkaiOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.chkKbRengetsuGenkaiOutputKbn.Location = New System.Drawing.Point(16, 24)
		Me.chkKbRengetsuGenkaiOutputKbn.Name = "chkKbRengetsuGenkaiOutputKbn"
		Me.chkKbRengetsuGenkaiOutputKbn.Size = New System.Drawing.Size(176, 20)
		Me.chkKbRengetsuGenkaiOutputKbn.TabIndex = 0
		Me.chkKbRengetsuGenkaiOutputKbn.Text = "経営分析資料出力する"
		'
		'
		'
		'
		'
		'
		'
		'uclKbRengetsuGenkaiHasseiKbn
		'
		Me.uclKbRengetsuGenkaiHasseiKbn.Location = New System.Drawing.Point(16, 48)
		Me.uclKbRengetsuGenkaiHasseiKbn.Name = "uclKbRengetsuGenkaiHasseiKbn"
		Me.uclKbRengetsuGenkaiHasseiKbn.Size = New System.Drawing.Size(136, 20)
		Me.uclKbRengetsuGenkaiHasseiKbn.TabIndex = 6
		Me.uclKbRengetsuGenkaiHasseiKbn.TabStop = False
		Me.uclKbRengetsuGenkaiHasseiKbn.Text = "出力金額"
		'
		'
		'
		'frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei
		'
		Me.Controls.Add(Me.lblTitle)
		Me.Controls.Add(Me.uclFixGuide)
		Me.Controls.Add(Me.gpbRengetsuGenkaiRieki)
		Me.Name = "frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei"
		Me.Controls.SetChildIndex(Me.gpbRengetsuGenkaiRieki, 0)
		Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
		Me.Controls.SetChildIndex(Me.lblTitle, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		CType(Me.gpbRengetsuGenkaiRieki, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gpbRengetsuGenkaiRieki.ResumeLayout(False)
		Me.pnlKbRengetsuGenkaiHasseiKbn.ResumeLayout(False)
		Me.pnlKbRengetsuGenkaiKessanShiwakeKbn.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
