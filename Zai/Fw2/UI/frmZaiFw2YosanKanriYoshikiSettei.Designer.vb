Partial Class frmZaiFw2YosanKanriYoshikiSettei

#Region "Disposeメソッド"

    '******************************************************************************
    '機能　：リソースをクリーンアップする
    '
    '引数　：disposing 
    '　　(Input)　管理されたリソースを破棄する場合は True、管理されたリソースと
    '　　非管理 リソースを破棄する場合は False
    '　(Output)　なし
    '　(InOut)　なし
    '
    '戻り値:なし
    '******************************************************************************
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


#End Region

#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbYosanKanri As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlYosanKanriHyoPaperKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optYosanKanriHyoPaperKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYosanKanriHyoPaperKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlYosanKanriHyoKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlYosanKanriHyoSeizoOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optYosanKanriHyoSeizoOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYosanKanriHyoSeizoOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlYosanKanriHyoSonnekiOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optYosanKanriHyoSonnekiOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYosanKanriHyoSonnekiOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclYosanKanriHyoKessanShiwakeKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclYosanKanriHyoSeizoOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclYosanKanriHyoTanniKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclYosanKanriHyoSonnekiOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlYosanKanriHyoTanniKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optYosanKanriHyoTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYosanKanriHyoTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclYosanKanriHyoPaperKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optYosanKanriHyoKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYosanKanriHyoKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim LabelAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim GroupBoxAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.pnlYosanKanriHyoPaperKbn = New Framework.UI.JalnorexPanel
        Me.optYosanKanriHyoPaperKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optYosanKanriHyoPaperKbn0 = New Framework.UI.JalnorexRadioButton
        Me.gpbYosanKanri = New Framework.UI.JalnorexGroupBox
        Me.pnlYosanKanriHyoKessanShiwakeKbn = New Framework.UI.JalnorexPanel
        Me.optYosanKanriHyoKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optYosanKanriHyoKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
        Me.pnlYosanKanriHyoSeizoOutput = New Framework.UI.JalnorexPanel
        Me.optYosanKanriHyoSeizoOutput0 = New Framework.UI.JalnorexRadioButton
        Me.optYosanKanriHyoSeizoOutput1 = New Framework.UI.JalnorexRadioButton
        Me.pnlYosanKanriHyoSonnekiOutput = New Framework.UI.JalnorexPanel
        Me.optYosanKanriHyoSonnekiOutput0 = New Framework.UI.JalnorexRadioButton
        Me.optYosanKanriHyoSonnekiOutput1 = New Framework.UI.JalnorexRadioButton
        Me.uclYosanKanriHyoKessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclYosanKanriHyoSeizoOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclYosanKanriHyoTanniKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclYosanKanriHyoSonnekiOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlYosanKanriHyoTanniKbn = New Framework.UI.JalnorexPanel
        Me.optYosanKanriHyoTanniKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optYosanKanriHyoTanniKbn1 = New Framework.UI.JalnorexRadioButton
        Me.uclYosanKanriHyoPaperKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlYosanKanriHyoPaperKbn.SuspendLayout()
        CType(Me.gpbYosanKanri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYosanKanri.SuspendLayout()
        Me.pnlYosanKanriHyoKessanShiwakeKbn.SuspendLayout()
        Me.pnlYosanKanriHyoSeizoOutput.SuspendLayout()
        Me.pnlYosanKanriHyoSonnekiOutput.SuspendLayout()
        Me.pnlYosanKanriHyoTanniKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 3
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 63
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        LabelAppearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = LabelAppearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(184, 20)
        Me.lblTitle.TabIndex = 64
        Me.lblTitle.Text = "予算管理表出力様式設定"
        '
        'pnlYosanKanriHyoPaperKbn
        '
        Me.pnlYosanKanriHyoPaperKbn.Controls.Add(Me.optYosanKanriHyoPaperKbn1)
        Me.pnlYosanKanriHyoPaperKbn.Controls.Add(Me.optYosanKanriHyoPaperKbn0)
        Me.pnlYosanKanriHyoPaperKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlYosanKanriHyoPaperKbn.Location = New System.Drawing.Point(136, 32)
        Me.pnlYosanKanriHyoPaperKbn.Name = "pnlYosanKanriHyoPaperKbn"
        Me.pnlYosanKanriHyoPaperKbn.Size = New System.Drawing.Size(168, 20)
        Me.pnlYosanKanriHyoPaperKbn.TabIndex = 0
        '
        'optYosanKanriHyoPaperKbn1
        '
        Me.optYosanKanriHyoPaperKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optYosanKanriHyoPaperKbn1.Name = "optYosanKanriHyoPaperKbn1"
        Me.optYosanKanriHyoPaperKbn1.Size = New System.Drawing.Size(72, 20)
        Me.optYosanKanriHyoPaperKbn1.TabIndex = 1
        Me.optYosanKanriHyoPaperKbn1.Text = "フォーム"
        '
        'optYosanKanriHyoPaperKbn0
        '
        Me.optYosanKanriHyoPaperKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optYosanKanriHyoPaperKbn0.Name = "optYosanKanriHyoPaperKbn0"
        Me.optYosanKanriHyoPaperKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optYosanKanriHyoPaperKbn0.TabIndex = 0
        Me.optYosanKanriHyoPaperKbn0.Text = "白紙"
        '
        'gpbYosanKanri
        '
        Me.gpbYosanKanri.Controls.Add(Me.pnlYosanKanriHyoKessanShiwakeKbn)
        Me.gpbYosanKanri.Controls.Add(Me.pnlYosanKanriHyoSeizoOutput)
        Me.gpbYosanKanri.Controls.Add(Me.pnlYosanKanriHyoSonnekiOutput)
        Me.gpbYosanKanri.Controls.Add(Me.uclYosanKanriHyoKessanShiwakeKbn)
        Me.gpbYosanKanri.Controls.Add(Me.uclYosanKanriHyoSeizoOutput)
        Me.gpbYosanKanri.Controls.Add(Me.uclYosanKanriHyoTanniKbn)
        Me.gpbYosanKanri.Controls.Add(Me.uclYosanKanriHyoSonnekiOutput)
        Me.gpbYosanKanri.Controls.Add(Me.pnlYosanKanriHyoTanniKbn)
        Me.gpbYosanKanri.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GroupBoxAppearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbYosanKanri.HeaderAppearance = GroupBoxAppearance1
        Me.gpbYosanKanri.Location = New System.Drawing.Point(24, 64)
        Me.gpbYosanKanri.Name = "gpbYosanKanri"
        Me.gpbYosanKanri.Size = New System.Drawing.Size(344, 128)
        Me.gpbYosanKanri.SupportThemes = False
        Me.gpbYosanKanri.TabIndex = 1
        Me.gpbYosanKanri.Text = "予算管理表"
        '
        'pnlYosanKanriHyoKessanShiwakeKbn
        '
        Me.pnlYosanKanriHyoKessanShiwakeKbn.Controls.Add(Me.optYosanKanriHyoKessanShiwakeKbn1)
        Me.pnlYosanKanriHyoKessanShiwakeKbn.Controls.Add(Me.optYosanKanriHyoKessanShiwakeKbn0)
        Me.pnlYosanKanriHyoKessanShiwakeKbn.Location = New System.Drawing.Point(144, 72)
        Me.pnlYosanKanriHyoKessanShiwakeKbn.Name = "pnlYosanKanriHyoKessanShiwakeKbn"
        Me.pnlYosanKanriHyoKessanShiwakeKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlYosanKanriHyoKessanShiwakeKbn.TabIndex = 3
        '
        'optYosanKanriHyoKessanShiwakeKbn1
        '
        Me.optYosanKanriHyoKessanShiwakeKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optYosanKanriHyoKessanShiwakeKbn1.Name = "optYosanKanriHyoKessanShiwakeKbn1"
        Me.optYosanKanriHyoKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optYosanKanriHyoKessanShiwakeKbn1.TabIndex = 1
        Me.optYosanKanriHyoKessanShiwakeKbn1.Text = "含む"
        '
        'optYosanKanriHyoKessanShiwakeKbn0
        '
        Me.optYosanKanriHyoKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optYosanKanriHyoKessanShiwakeKbn0.Name = "optYosanKanriHyoKessanShiwakeKbn0"
        Me.optYosanKanriHyoKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optYosanKanriHyoKessanShiwakeKbn0.TabIndex = 0
        Me.optYosanKanriHyoKessanShiwakeKbn0.Text = "含まない"
        '
        'pnlYosanKanriHyoSeizoOutput
        '
        Me.pnlYosanKanriHyoSeizoOutput.Controls.Add(Me.optYosanKanriHyoSeizoOutput0)
        Me.pnlYosanKanriHyoSeizoOutput.Controls.Add(Me.optYosanKanriHyoSeizoOutput1)
        Me.pnlYosanKanriHyoSeizoOutput.Location = New System.Drawing.Point(144, 48)
        Me.pnlYosanKanriHyoSeizoOutput.Name = "pnlYosanKanriHyoSeizoOutput"
        Me.pnlYosanKanriHyoSeizoOutput.Size = New System.Drawing.Size(192, 20)
        Me.pnlYosanKanriHyoSeizoOutput.TabIndex = 1
        '
        'optYosanKanriHyoSeizoOutput0
        '
        Me.optYosanKanriHyoSeizoOutput0.Location = New System.Drawing.Point(0, 0)
        Me.optYosanKanriHyoSeizoOutput0.Name = "optYosanKanriHyoSeizoOutput0"
        Me.optYosanKanriHyoSeizoOutput0.Size = New System.Drawing.Size(80, 20)
        Me.optYosanKanriHyoSeizoOutput0.TabIndex = 0
        Me.optYosanKanriHyoSeizoOutput0.Text = "出力する"
        '
        'optYosanKanriHyoSeizoOutput1
        '
        Me.optYosanKanriHyoSeizoOutput1.Location = New System.Drawing.Point(88, 0)
        Me.optYosanKanriHyoSeizoOutput1.Name = "optYosanKanriHyoSeizoOutput1"
        Me.optYosanKanriHyoSeizoOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optYosanKanriHyoSeizoOutput1.TabIndex = 1
        Me.optYosanKanriHyoSeizoOutput1.Text = "出力しない"
        '
        'pnlYosanKanriHyoSonnekiOutput
        '
        Me.pnlYosanKanriHyoSonnekiOutput.Controls.Add(Me.optYosanKanriHyoSonnekiOutput0)
        Me.pnlYosanKanriHyoSonnekiOutput.Controls.Add(Me.optYosanKanriHyoSonnekiOutput1)
        Me.pnlYosanKanriHyoSonnekiOutput.Location = New System.Drawing.Point(144, 24)
        Me.pnlYosanKanriHyoSonnekiOutput.Name = "pnlYosanKanriHyoSonnekiOutput"
        Me.pnlYosanKanriHyoSonnekiOutput.Size = New System.Drawing.Size(192, 20)
        Me.pnlYosanKanriHyoSonnekiOutput.TabIndex = 0
        '
        'optYosanKanriHyoSonnekiOutput0
        '
        Me.optYosanKanriHyoSonnekiOutput0.Location = New System.Drawing.Point(0, 0)
        Me.optYosanKanriHyoSonnekiOutput0.Name = "optYosanKanriHyoSonnekiOutput0"
        Me.optYosanKanriHyoSonnekiOutput0.Size = New System.Drawing.Size(80, 20)
        Me.optYosanKanriHyoSonnekiOutput0.TabIndex = 0
        Me.optYosanKanriHyoSonnekiOutput0.Text = "出力する"
        '
        'optYosanKanriHyoSonnekiOutput1
        '
        Me.optYosanKanriHyoSonnekiOutput1.Location = New System.Drawing.Point(88, 0)
        Me.optYosanKanriHyoSonnekiOutput1.Name = "optYosanKanriHyoSonnekiOutput1"
        Me.optYosanKanriHyoSonnekiOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optYosanKanriHyoSonnekiOutput1.TabIndex = 1
        Me.optYosanKanriHyoSonnekiOutput1.Text = "出力しない"
        '
        'uclYosanKanriHyoKessanShiwakeKbn
        '
        Me.uclYosanKanriHyoKessanShiwakeKbn.Location = New System.Drawing.Point(16, 72)
        Me.uclYosanKanriHyoKessanShiwakeKbn.Name = "uclYosanKanriHyoKessanShiwakeKbn"
        Me.uclYosanKanriHyoKessanShiwakeKbn.Size = New System.Drawing.Size(120, 20)
        Me.uclYosanKanriHyoKessanShiwakeKbn.TabIndex = 7
        Me.uclYosanKanriHyoKessanShiwakeKbn.TabStop = False
        Me.uclYosanKanriHyoKessanShiwakeKbn.Text = "決算仕訳"
        '
        'uclYosanKanriHyoSeizoOutput
        '
        Me.uclYosanKanriHyoSeizoOutput.Location = New System.Drawing.Point(16, 48)
        Me.uclYosanKanriHyoSeizoOutput.Name = "uclYosanKanriHyoSeizoOutput"
        Me.uclYosanKanriHyoSeizoOutput.Size = New System.Drawing.Size(120, 20)
        Me.uclYosanKanriHyoSeizoOutput.TabIndex = 5
        Me.uclYosanKanriHyoSeizoOutput.TabStop = False
        Me.uclYosanKanriHyoSeizoOutput.Text = "製造原価報告書"
        '
        'uclYosanKanriHyoTanniKbn
        '
        Me.uclYosanKanriHyoTanniKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclYosanKanriHyoTanniKbn.Name = "uclYosanKanriHyoTanniKbn"
        Me.uclYosanKanriHyoTanniKbn.Size = New System.Drawing.Size(120, 20)
        Me.uclYosanKanriHyoTanniKbn.TabIndex = 3
        Me.uclYosanKanriHyoTanniKbn.TabStop = False
        Me.uclYosanKanriHyoTanniKbn.Text = "金額単位"
        '
        'uclYosanKanriHyoSonnekiOutput
        '
        Me.uclYosanKanriHyoSonnekiOutput.Location = New System.Drawing.Point(16, 24)
        Me.uclYosanKanriHyoSonnekiOutput.Name = "uclYosanKanriHyoSonnekiOutput"
        Me.uclYosanKanriHyoSonnekiOutput.Size = New System.Drawing.Size(120, 20)
        Me.uclYosanKanriHyoSonnekiOutput.TabIndex = 0
        Me.uclYosanKanriHyoSonnekiOutput.TabStop = False
        Me.uclYosanKanriHyoSonnekiOutput.Text = "損益計算書"
        '
        'pnlYosanKanriHyoTanniKbn
        '
        Me.pnlYosanKanriHyoTanniKbn.Controls.Add(Me.optYosanKanriHyoTanniKbn0)
        Me.pnlYosanKanriHyoTanniKbn.Controls.Add(Me.optYosanKanriHyoTanniKbn1)
        Me.pnlYosanKanriHyoTanniKbn.Location = New System.Drawing.Point(144, 96)
        Me.pnlYosanKanriHyoTanniKbn.Name = "pnlYosanKanriHyoTanniKbn"
        Me.pnlYosanKanriHyoTanniKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlYosanKanriHyoTanniKbn.TabIndex = 4
        '
        'optYosanKanriHyoTanniKbn0
        '
        Me.optYosanKanriHyoTanniKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optYosanKanriHyoTanniKbn0.Name = "optYosanKanriHyoTanniKbn0"
        Me.optYosanKanriHyoTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optYosanKanriHyoTanniKbn0.TabIndex = 0
        Me.optYosanKanriHyoTanniKbn0.Text = "円"
        '
        'optYosanKanriHyoTanniKbn1
        '
        Me.optYosanKanriHyoTanniKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optYosanKanriHyoTanniKbn1.Name = "optYosanKanriHyoTanniKbn1"
        Me.optYosanKanriHyoTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optYosanKanriHyoTanniKbn1.TabIndex = 1
        Me.optYosanKanriHyoTanniKbn1.Text = "千円"
        '
        'uclYosanKanriHyoPaperKbn
        '
        Me.uclYosanKanriHyoPaperKbn.Location = New System.Drawing.Point(24, 32)
        Me.uclYosanKanriHyoPaperKbn.Name = "uclYosanKanriHyoPaperKbn"
        Me.uclYosanKanriHyoPaperKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclYosanKanriHyoPaperKbn.TabIndex = 65
        Me.uclYosanKanriHyoPaperKbn.TabStop = False
        Me.uclYosanKanriHyoPaperKbn.Text = "用紙の種類"
        '
        'frmZaiFw2YosanKanriYoshikiSettei
        '
        Me.Controls.Add(Me.uclYosanKanriHyoPaperKbn)
        Me.Controls.Add(Me.gpbYosanKanri)
        Me.Controls.Add(Me.pnlYosanKanriHyoPaperKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2YosanKanriYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlYosanKanriHyoPaperKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbYosanKanri, 0)
        Me.Controls.SetChildIndex(Me.uclYosanKanriHyoPaperKbn, 0)
        Me.pnlYosanKanriHyoPaperKbn.ResumeLayout(False)
        CType(Me.gpbYosanKanri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYosanKanri.ResumeLayout(False)
        Me.pnlYosanKanriHyoKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlYosanKanriHyoSeizoOutput.ResumeLayout(False)
        Me.pnlYosanKanriHyoSonnekiOutput.ResumeLayout(False)
        Me.pnlYosanKanriHyoTanniKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
