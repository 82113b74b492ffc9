Partial Class frmZaiFw2KeieiNaiyoShirabeYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents lblGyoshuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents uclGyoshuKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKbKeieiShirabeKessanShiwakeKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKbKeieiShirabeKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbKeieiShirabeKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKbKeieiShirabeRiekiMokuhyoOutput As Framework.UI.JalnorexPanel
    Friend WithEvents optKbKeieiShirabeRiekiMokuhyoOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbKeieiShirabeRiekiMokuhyoOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKbKeieiShirabeRiekiMokuhyoOutput As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKbKeieiShirabeKessanShiwakeKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkKbKeieiShirabeOutputKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbKeieiNaiyoShirabe As Framework.UI.JalnorexGroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.gpbKeieiNaiyoShirabe = New Framework.UI.JalnorexGroupBox
        Me.pnlKbKeieiShirabeKessanShiwakeKbn = New Framework.UI.JalnorexPanel
        Me.optKbKeieiShirabeKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optKbKeieiShirabeKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput = New Framework.UI.JalnorexPanel
        Me.optKbKeieiShirabeRiekiMokuhyoOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optKbKeieiShirabeRiekiMokuhyoOutput0 = New Framework.UI.JalnorexRadioButton
        Me.uclKbKeieiShirabeRiekiMokuhyoOutput = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKbKeieiShirabeKessanShiwakeKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblGyoshuKbn = New Framework.UI.JalnorexLabel
        Me.uclGyoshuKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.chkKbKeieiShirabeOutputKbn = New Framework.UI.JalnorexCheckEditor
        CType(Me.gpbKeieiNaiyoShirabe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeieiNaiyoShirabe.SuspendLayout()
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.SuspendLayout()
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.SuspendLayout()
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
        Me.uclFixGuide.TabIndex = 71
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
        Me.lblTitle.TabIndex = 72
        Me.lblTitle.Text = "経営内容しらべ出力様式設定"
        '
        'gpbKeieiNaiyoShirabe
        '
        Me.gpbKeieiNaiyoShirabe.Controls.Add(Me.pnlKbKeieiShirabeKessanShiwakeKbn)
        Me.gpbKeieiNaiyoShirabe.Controls.Add(Me.pnlKbKeieiShirabeRiekiMokuhyoOutput)
        Me.gpbKeieiNaiyoShirabe.Controls.Add(Me.uclKbKeieiShirabeRiekiMokuhyoOutput)
        Me.gpbKeieiNaiyoShirabe.Controls.Add(Me.uclKbKeieiShirabeKessanShiwakeKbn)
        Me.gpbKeieiNaiyoShirabe.Controls.Add(Me.lblGyoshuKbn)
        Me.gpbKeieiNaiyoShirabe.Controls.Add(Me.uclGyoshuKbn)
        Me.gpbKeieiNaiyoShirabe.Controls.Add(Me.chkKbKeieiShirabeOutputKbn)
        Me.gpbKeieiNaiyoShirabe.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeieiNaiyoShirabe.HeaderAppearance = Appearance2
        Me.gpbKeieiNaiyoShirabe.Location = New System.Drawing.Point(24, 32)
        Me.gpbKeieiNaiyoShirabe.Name = "gpbKeieiNaiyoShirabe"
        Me.gpbKeieiNaiyoShirabe.Size = New System.Drawing.Size(472, 128)
        Me.gpbKeieiNaiyoShirabe.SupportThemes = False
        Me.gpbKeieiNaiyoShirabe.TabIndex = 0
        Me.gpbKeieiNaiyoShirabe.Text = "経営内容しらべ"
        '
        'pnlKbKeieiShirabeKessanShiwakeKbn
        '
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.Controls.Add(Me.optKbKeieiShirabeKessanShiwakeKbn0)
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.Controls.Add(Me.optKbKeieiShirabeKessanShiwakeKbn1)
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.Location = New System.Drawing.Point(136, 96)
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.Name = "pnlKbKeieiShirabeKessanShiwakeKbn"
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.Size = New System.Drawing.Size(152, 20)
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.TabIndex = 2
        '
        'optKbKeieiShirabeKessanShiwakeKbn0
        '
        Me.optKbKeieiShirabeKessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbKeieiShirabeKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKbKeieiShirabeKessanShiwakeKbn0.Name = "optKbKeieiShirabeKessanShiwakeKbn0"
        Me.optKbKeieiShirabeKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKbKeieiShirabeKessanShiwakeKbn0.TabIndex = 1
        Me.optKbKeieiShirabeKessanShiwakeKbn0.Text = "含まない"
        '
        'optKbKeieiShirabeKessanShiwakeKbn1
        '
        Me.optKbKeieiShirabeKessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbKeieiShirabeKessanShiwakeKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optKbKeieiShirabeKessanShiwakeKbn1.Name = "optKbKeieiShirabeKessanShiwakeKbn1"
        Me.optKbKeieiShirabeKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKbKeieiShirabeKessanShiwakeKbn1.TabIndex = 0
        Me.optKbKeieiShirabeKessanShiwakeKbn1.Text = "含む"
        '
        'pnlKbKeieiShirabeRiekiMokuhyoOutput
        '
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.Controls.Add(Me.optKbKeieiShirabeRiekiMokuhyoOutput1)
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.Controls.Add(Me.optKbKeieiShirabeRiekiMokuhyoOutput0)
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.Location = New System.Drawing.Point(264, 48)
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.Name = "pnlKbKeieiShirabeRiekiMokuhyoOutput"
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.Size = New System.Drawing.Size(200, 20)
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.TabIndex = 1
        '
        'optKbKeieiShirabeRiekiMokuhyoOutput1
        '
        Me.optKbKeieiShirabeRiekiMokuhyoOutput1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbKeieiShirabeRiekiMokuhyoOutput1.Location = New System.Drawing.Point(104, 0)
        Me.optKbKeieiShirabeRiekiMokuhyoOutput1.Name = "optKbKeieiShirabeRiekiMokuhyoOutput1"
        Me.optKbKeieiShirabeRiekiMokuhyoOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optKbKeieiShirabeRiekiMokuhyoOutput1.TabIndex = 1
        Me.optKbKeieiShirabeRiekiMokuhyoOutput1.Text = "出力しない"
        '
        'optKbKeieiShirabeRiekiMokuhyoOutput0
        '
        Me.optKbKeieiShirabeRiekiMokuhyoOutput0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbKeieiShirabeRiekiMokuhyoOutput0.Location = New System.Drawing.Point(0, 0)
        Me.optKbKeieiShirabeRiekiMokuhyoOutput0.Name = "optKbKeieiShirabeRiekiMokuhyoOutput0"
        Me.optKbKeieiShirabeRiekiMokuhyoOutput0.Size = New System.Drawing.Size(80, 20)
        Me.optKbKeieiShirabeRiekiMokuhyoOutput0.TabIndex = 0
        Me.optKbKeieiShirabeRiekiMokuhyoOutput0.Text = "出力する"
        '
        'uclKbKeieiShirabeRiekiMokuhyoOutput
        '
        Me.uclKbKeieiShirabeRiekiMokuhyoOutput.Location = New System.Drawing.Point(16, 48)
        Me.uclKbKeieiShirabeRiekiMokuhyoOutput.Name = "uclKbKeieiShirabeRiekiMokuhyoOutput"
        Me.uclKbKeieiShirabeRiekiMokuhyoOutput.Size = New System.Drawing.Size(240, 20)
        Me.uclKbKeieiShirabeRiekiMokuhyoOutput.TabIndex = 6
        Me.uclKbKeieiShirabeRiekiMokuhyoOutput.TabStop = False
        Me.uclKbKeieiShirabeRiekiMokuhyoOutput.Text = "利益目標と必要売上高・損益分岐点欄"
        '
        'uclKbKeieiShirabeKessanShiwakeKbn
        '
        Me.uclKbKeieiShirabeKessanShiwakeKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclKbKeieiShirabeKessanShiwakeKbn.Name = "uclKbKeieiShirabeKessanShiwakeKbn"
        Me.uclKbKeieiShirabeKessanShiwakeKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclKbKeieiShirabeKessanShiwakeKbn.TabIndex = 5
        Me.uclKbKeieiShirabeKessanShiwakeKbn.TabStop = False
        Me.uclKbKeieiShirabeKessanShiwakeKbn.Text = "決算仕訳"
        '
        'lblGyoshuKbn
        '
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblGyoshuKbn.Appearance = Appearance3
        Me.lblGyoshuKbn.Location = New System.Drawing.Point(136, 72)
        Me.lblGyoshuKbn.Name = "lblGyoshuKbn"
        Me.lblGyoshuKbn.Size = New System.Drawing.Size(72, 20)
        Me.lblGyoshuKbn.TabIndex = 3
        '
        'uclGyoshuKbn
        '
        Me.uclGyoshuKbn.Location = New System.Drawing.Point(16, 72)
        Me.uclGyoshuKbn.Name = "uclGyoshuKbn"
        Me.uclGyoshuKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclGyoshuKbn.TabIndex = 1
        Me.uclGyoshuKbn.TabStop = False
        Me.uclGyoshuKbn.Text = "分析表の種類"
        '
        'chkKbKeieiShirabeOutputKbn
        '
        Me.chkKbKeieiShirabeOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbKeieiShirabeOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbKeieiShirabeOutputKbn.Name = "chkKbKeieiShirabeOutputKbn"
        Me.chkKbKeieiShirabeOutputKbn.Size = New System.Drawing.Size(176, 20)
        Me.chkKbKeieiShirabeOutputKbn.TabIndex = 0
        Me.chkKbKeieiShirabeOutputKbn.Text = "経営分析資料出力する"
        '
        'frmZaiFw2KeieiNaiyoShirabeYoshikiSettei
        '
        Me.Controls.Add(Me.gpbKeieiNaiyoShirabe)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2KeieiNaiyoShirabeYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKeieiNaiyoShirabe, 0)
        CType(Me.gpbKeieiNaiyoShirabe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeieiNaiyoShirabe.ResumeLayout(False)
        Me.pnlKbKeieiShirabeKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlKbKeieiShirabeRiekiMokuhyoOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
