Partial Class frmZaiFw2RengetsuSonnekihyoYoshikiSettei
    Inherits Framework.UI.TreePageBase2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents uclKbRengetsuSonnekiKessanShiwakeKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKbRengetsuSonnekiKessanShiwakeKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKbRengetsuSonnekiKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbRengetsuSonnekiKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKbRengetsuSonnekiEigyoOutput As Framework.UI.JalnorexPanel
    Friend WithEvents optKbRengetsuSonnekiEigyoOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbRengetsuSonnekiEigyoOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKbRengetsuSonnekiEigyoOutput As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKbRengetsuSonnekiKingakuShurui As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKbRengetsuSonnekiKingakuShurui As Framework.UI.JalnorexPanel
    Friend WithEvents optKbRengetsuSonnekiKingakuShurui1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbRengetsuSonnekiKingakuShurui0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKbRengetsuSonnekiSeizoOutput As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkKbRengetsuSonnekiOutputKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlKbRengetsuSonnekiSeizoOutput As Framework.UI.JalnorexPanel
    Friend WithEvents optKbRengetsuSonnekiSeizoOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbRengetsuSonnekiSeizoOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbRengetsuSonnekihyo As Framework.UI.JalnorexGroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.gpbRengetsuSonnekihyo = New Framework.UI.JalnorexGroupBox
        Me.uclKbRengetsuSonnekiKessanShiwakeKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn = New Framework.UI.JalnorexPanel
        Me.optKbRengetsuSonnekiKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optKbRengetsuSonnekiKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
        Me.pnlKbRengetsuSonnekiEigyoOutput = New Framework.UI.JalnorexPanel
        Me.optKbRengetsuSonnekiEigyoOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optKbRengetsuSonnekiEigyoOutput0 = New Framework.UI.JalnorexRadioButton
        Me.uclKbRengetsuSonnekiEigyoOutput = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKbRengetsuSonnekiKingakuShurui = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKbRengetsuSonnekiKingakuShurui = New Framework.UI.JalnorexPanel
        Me.optKbRengetsuSonnekiKingakuShurui1 = New Framework.UI.JalnorexRadioButton
        Me.optKbRengetsuSonnekiKingakuShurui0 = New Framework.UI.JalnorexRadioButton
        Me.uclKbRengetsuSonnekiSeizoOutput = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.chkKbRengetsuSonnekiOutputKbn = New Framework.UI.JalnorexCheckEditor
        Me.pnlKbRengetsuSonnekiSeizoOutput = New Framework.UI.JalnorexPanel
        Me.optKbRengetsuSonnekiSeizoOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optKbRengetsuSonnekiSeizoOutput0 = New Framework.UI.JalnorexRadioButton
        CType(Me.gpbRengetsuSonnekihyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRengetsuSonnekihyo.SuspendLayout()
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.SuspendLayout()
        Me.pnlKbRengetsuSonnekiEigyoOutput.SuspendLayout()
        Me.pnlKbRengetsuSonnekiKingakuShurui.SuspendLayout()
        Me.pnlKbRengetsuSonnekiSeizoOutput.SuspendLayout()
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
        Me.uclFixGuide.TabIndex = 77
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(184, 20)
        Me.lblTitle.TabIndex = 78
        Me.lblTitle.Text = "連月損益表出力様式設定"
        '
        'gpbRengetsuSonnekihyo
        '
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.uclKbRengetsuSonnekiKessanShiwakeKbn)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.pnlKbRengetsuSonnekiKessanShiwakeKbn)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.pnlKbRengetsuSonnekiEigyoOutput)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.uclKbRengetsuSonnekiEigyoOutput)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.uclKbRengetsuSonnekiKingakuShurui)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.pnlKbRengetsuSonnekiKingakuShurui)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.uclKbRengetsuSonnekiSeizoOutput)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.chkKbRengetsuSonnekiOutputKbn)
        Me.gpbRengetsuSonnekihyo.Controls.Add(Me.pnlKbRengetsuSonnekiSeizoOutput)
        Me.gpbRengetsuSonnekihyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbRengetsuSonnekihyo.HeaderAppearance = Appearance2
        Me.gpbRengetsuSonnekihyo.Location = New System.Drawing.Point(24, 32)
        Me.gpbRengetsuSonnekihyo.Name = "gpbRengetsuSonnekihyo"
        Me.gpbRengetsuSonnekihyo.Size = New System.Drawing.Size(360, 152)
        Me.gpbRengetsuSonnekihyo.SupportThemes = False
        Me.gpbRengetsuSonnekihyo.TabIndex = 0
        Me.gpbRengetsuSonnekihyo.Text = "連月損益表"
        '
        'uclKbRengetsuSonnekiKessanShiwakeKbn
        '
        Me.uclKbRengetsuSonnekiKessanShiwakeKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclKbRengetsuSonnekiKessanShiwakeKbn.Name = "uclKbRengetsuSonnekiKessanShiwakeKbn"
        Me.uclKbRengetsuSonnekiKessanShiwakeKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclKbRengetsuSonnekiKessanShiwakeKbn.TabIndex = 8
        Me.uclKbRengetsuSonnekiKessanShiwakeKbn.TabStop = False
        Me.uclKbRengetsuSonnekiKessanShiwakeKbn.Text = "決算仕訳"
        '
        'pnlKbRengetsuSonnekiKessanShiwakeKbn
        '
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.Controls.Add(Me.optKbRengetsuSonnekiKessanShiwakeKbn1)
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.Controls.Add(Me.optKbRengetsuSonnekiKessanShiwakeKbn0)
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.Location = New System.Drawing.Point(160, 120)
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.Name = "pnlKbRengetsuSonnekiKessanShiwakeKbn"
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.TabIndex = 7
        '
        'optKbRengetsuSonnekiKessanShiwakeKbn1
        '
        Me.optKbRengetsuSonnekiKessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiKessanShiwakeKbn1.Location = New System.Drawing.Point(96, 0)
        Me.optKbRengetsuSonnekiKessanShiwakeKbn1.Name = "optKbRengetsuSonnekiKessanShiwakeKbn1"
        Me.optKbRengetsuSonnekiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKbRengetsuSonnekiKessanShiwakeKbn1.TabIndex = 1
        Me.optKbRengetsuSonnekiKessanShiwakeKbn1.Text = "含む"
        '
        'optKbRengetsuSonnekiKessanShiwakeKbn0
        '
        Me.optKbRengetsuSonnekiKessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKbRengetsuSonnekiKessanShiwakeKbn0.Name = "optKbRengetsuSonnekiKessanShiwakeKbn0"
        Me.optKbRengetsuSonnekiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKbRengetsuSonnekiKessanShiwakeKbn0.TabIndex = 0
        Me.optKbRengetsuSonnekiKessanShiwakeKbn0.Text = "含まない"
        '
        'pnlKbRengetsuSonnekiEigyoOutput
        '
        Me.pnlKbRengetsuSonnekiEigyoOutput.Controls.Add(Me.optKbRengetsuSonnekiEigyoOutput1)
        Me.pnlKbRengetsuSonnekiEigyoOutput.Controls.Add(Me.optKbRengetsuSonnekiEigyoOutput0)
        Me.pnlKbRengetsuSonnekiEigyoOutput.Location = New System.Drawing.Point(160, 48)
        Me.pnlKbRengetsuSonnekiEigyoOutput.Name = "pnlKbRengetsuSonnekiEigyoOutput"
        Me.pnlKbRengetsuSonnekiEigyoOutput.Size = New System.Drawing.Size(192, 20)
        Me.pnlKbRengetsuSonnekiEigyoOutput.TabIndex = 1
        '
        'optKbRengetsuSonnekiEigyoOutput1
        '
        Me.optKbRengetsuSonnekiEigyoOutput1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiEigyoOutput1.Location = New System.Drawing.Point(96, 0)
        Me.optKbRengetsuSonnekiEigyoOutput1.Name = "optKbRengetsuSonnekiEigyoOutput1"
        Me.optKbRengetsuSonnekiEigyoOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optKbRengetsuSonnekiEigyoOutput1.TabIndex = 1
        Me.optKbRengetsuSonnekiEigyoOutput1.Text = "出力しない"
        '
        'optKbRengetsuSonnekiEigyoOutput0
        '
        Me.optKbRengetsuSonnekiEigyoOutput0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiEigyoOutput0.Location = New System.Drawing.Point(0, 0)
        Me.optKbRengetsuSonnekiEigyoOutput0.Name = "optKbRengetsuSonnekiEigyoOutput0"
        Me.optKbRengetsuSonnekiEigyoOutput0.Size = New System.Drawing.Size(80, 20)
        Me.optKbRengetsuSonnekiEigyoOutput0.TabIndex = 0
        Me.optKbRengetsuSonnekiEigyoOutput0.Text = "出力する"
        '
        'uclKbRengetsuSonnekiEigyoOutput
        '
        Me.uclKbRengetsuSonnekiEigyoOutput.Location = New System.Drawing.Point(16, 48)
        Me.uclKbRengetsuSonnekiEigyoOutput.Name = "uclKbRengetsuSonnekiEigyoOutput"
        Me.uclKbRengetsuSonnekiEigyoOutput.Size = New System.Drawing.Size(136, 20)
        Me.uclKbRengetsuSonnekiEigyoOutput.TabIndex = 6
        Me.uclKbRengetsuSonnekiEigyoOutput.TabStop = False
        Me.uclKbRengetsuSonnekiEigyoOutput.Text = "営業連月損益表"
        '
        'uclKbRengetsuSonnekiKingakuShurui
        '
        Me.uclKbRengetsuSonnekiKingakuShurui.Location = New System.Drawing.Point(16, 96)
        Me.uclKbRengetsuSonnekiKingakuShurui.Name = "uclKbRengetsuSonnekiKingakuShurui"
        Me.uclKbRengetsuSonnekiKingakuShurui.Size = New System.Drawing.Size(136, 20)
        Me.uclKbRengetsuSonnekiKingakuShurui.TabIndex = 5
        Me.uclKbRengetsuSonnekiKingakuShurui.TabStop = False
        Me.uclKbRengetsuSonnekiKingakuShurui.Text = "出力金額種類"
        '
        'pnlKbRengetsuSonnekiKingakuShurui
        '
        Me.pnlKbRengetsuSonnekiKingakuShurui.Controls.Add(Me.optKbRengetsuSonnekiKingakuShurui1)
        Me.pnlKbRengetsuSonnekiKingakuShurui.Controls.Add(Me.optKbRengetsuSonnekiKingakuShurui0)
        Me.pnlKbRengetsuSonnekiKingakuShurui.Location = New System.Drawing.Point(160, 96)
        Me.pnlKbRengetsuSonnekiKingakuShurui.Name = "pnlKbRengetsuSonnekiKingakuShurui"
        Me.pnlKbRengetsuSonnekiKingakuShurui.Size = New System.Drawing.Size(192, 20)
        Me.pnlKbRengetsuSonnekiKingakuShurui.TabIndex = 3
        '
        'optKbRengetsuSonnekiKingakuShurui1
        '
        Me.optKbRengetsuSonnekiKingakuShurui1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiKingakuShurui1.Location = New System.Drawing.Point(96, 0)
        Me.optKbRengetsuSonnekiKingakuShurui1.Name = "optKbRengetsuSonnekiKingakuShurui1"
        Me.optKbRengetsuSonnekiKingakuShurui1.Size = New System.Drawing.Size(56, 20)
        Me.optKbRengetsuSonnekiKingakuShurui1.TabIndex = 1
        Me.optKbRengetsuSonnekiKingakuShurui1.Text = "予算"
        '
        'optKbRengetsuSonnekiKingakuShurui0
        '
        Me.optKbRengetsuSonnekiKingakuShurui0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiKingakuShurui0.Location = New System.Drawing.Point(0, 0)
        Me.optKbRengetsuSonnekiKingakuShurui0.Name = "optKbRengetsuSonnekiKingakuShurui0"
        Me.optKbRengetsuSonnekiKingakuShurui0.Size = New System.Drawing.Size(56, 20)
        Me.optKbRengetsuSonnekiKingakuShurui0.TabIndex = 0
        Me.optKbRengetsuSonnekiKingakuShurui0.Text = "実績"
        '
        'uclKbRengetsuSonnekiSeizoOutput
        '
        Me.uclKbRengetsuSonnekiSeizoOutput.Location = New System.Drawing.Point(16, 72)
        Me.uclKbRengetsuSonnekiSeizoOutput.Name = "uclKbRengetsuSonnekiSeizoOutput"
        Me.uclKbRengetsuSonnekiSeizoOutput.Size = New System.Drawing.Size(136, 20)
        Me.uclKbRengetsuSonnekiSeizoOutput.TabIndex = 2
        Me.uclKbRengetsuSonnekiSeizoOutput.TabStop = False
        Me.uclKbRengetsuSonnekiSeizoOutput.Text = "製造連月損益表"
        '
        'chkKbRengetsuSonnekiOutputKbn
        '
        Me.chkKbRengetsuSonnekiOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbRengetsuSonnekiOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbRengetsuSonnekiOutputKbn.Name = "chkKbRengetsuSonnekiOutputKbn"
        Me.chkKbRengetsuSonnekiOutputKbn.Size = New System.Drawing.Size(176, 20)
        Me.chkKbRengetsuSonnekiOutputKbn.TabIndex = 0
        Me.chkKbRengetsuSonnekiOutputKbn.Text = "経営分析資料出力する"
        '
        'pnlKbRengetsuSonnekiSeizoOutput
        '
        Me.pnlKbRengetsuSonnekiSeizoOutput.Controls.Add(Me.optKbRengetsuSonnekiSeizoOutput1)
        Me.pnlKbRengetsuSonnekiSeizoOutput.Controls.Add(Me.optKbRengetsuSonnekiSeizoOutput0)
        Me.pnlKbRengetsuSonnekiSeizoOutput.Location = New System.Drawing.Point(160, 72)
        Me.pnlKbRengetsuSonnekiSeizoOutput.Name = "pnlKbRengetsuSonnekiSeizoOutput"
        Me.pnlKbRengetsuSonnekiSeizoOutput.Size = New System.Drawing.Size(192, 20)
        Me.pnlKbRengetsuSonnekiSeizoOutput.TabIndex = 2
        '
        'optKbRengetsuSonnekiSeizoOutput1
        '
        Me.optKbRengetsuSonnekiSeizoOutput1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiSeizoOutput1.Location = New System.Drawing.Point(96, 0)
        Me.optKbRengetsuSonnekiSeizoOutput1.Name = "optKbRengetsuSonnekiSeizoOutput1"
        Me.optKbRengetsuSonnekiSeizoOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optKbRengetsuSonnekiSeizoOutput1.TabIndex = 1
        Me.optKbRengetsuSonnekiSeizoOutput1.Text = "出力しない"
        '
        'optKbRengetsuSonnekiSeizoOutput0
        '
        Me.optKbRengetsuSonnekiSeizoOutput0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbRengetsuSonnekiSeizoOutput0.Location = New System.Drawing.Point(0, 0)
        Me.optKbRengetsuSonnekiSeizoOutput0.Name = "optKbRengetsuSonnekiSeizoOutput0"
        Me.optKbRengetsuSonnekiSeizoOutput0.Size = New System.Drawing.Size(80, 20)
        Me.optKbRengetsuSonnekiSeizoOutput0.TabIndex = 0
        Me.optKbRengetsuSonnekiSeizoOutput0.Text = "出力する"
        '
        'frmZaiFw2RengetsuSonnekihyoYoshikiSettei
        '
        Me.Controls.Add(Me.gpbRengetsuSonnekihyo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2RengetsuSonnekihyoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbRengetsuSonnekihyo, 0)
        CType(Me.gpbRengetsuSonnekihyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRengetsuSonnekihyo.ResumeLayout(False)
        Me.pnlKbRengetsuSonnekiKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlKbRengetsuSonnekiEigyoOutput.ResumeLayout(False)
        Me.pnlKbRengetsuSonnekiKingakuShurui.ResumeLayout(False)
        Me.pnlKbRengetsuSonnekiSeizoOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
