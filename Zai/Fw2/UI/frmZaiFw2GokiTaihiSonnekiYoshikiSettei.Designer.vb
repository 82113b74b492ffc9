Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2GokiTaihiSonnekiYoshikiSettei
    Inherits TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2GokiTaihiSonnekiYoshikiSettei))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.gpbGokiPLSuseiKijunNen = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optGokiPLSuseiKijunNen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiPLSuseiKijunNen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiPLSuseiKijunNen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiPLSuseiKijunNen0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbGokiPLZennnenOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optGokiPLZennnenOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiPLZennnenOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbGokiPLTanniKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optGokiPLTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiPLTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbGokiPLKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optGokiPLKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiPLKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.gpbGokiPLSuseiKijunNen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiPLSuseiKijunNen.SuspendLayout()
        CType(Me.gpbGokiPLZennnenOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiPLZennnenOutput.SuspendLayout()
        CType(Me.gpbGokiPLTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiPLTanniKbn.SuspendLayout()
        CType(Me.gpbGokiPLKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiPLKessanShiwakeKbn.SuspendLayout()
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
        Me.lblTitle.Size = New System.Drawing.Size(280, 20)
        Me.lblTitle.TabIndex = 62
        Me.lblTitle.Text = "五期対比損益計算書出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 64
        Me.uclFixGuide.TabStop = False
        '
        'gpbGokiPLSuseiKijunNen
        '
        Me.gpbGokiPLSuseiKijunNen.Controls.Add(Me.optGokiPLSuseiKijunNen3)
        Me.gpbGokiPLSuseiKijunNen.Controls.Add(Me.optGokiPLSuseiKijunNen2)
        Me.gpbGokiPLSuseiKijunNen.Controls.Add(Me.optGokiPLSuseiKijunNen1)
        Me.gpbGokiPLSuseiKijunNen.Controls.Add(Me.optGokiPLSuseiKijunNen0)
        Me.gpbGokiPLSuseiKijunNen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiPLSuseiKijunNen.HeaderAppearance = Appearance2
        Me.gpbGokiPLSuseiKijunNen.Location = New System.Drawing.Point(24, 248)
        Me.gpbGokiPLSuseiKijunNen.Name = "gpbGokiPLSuseiKijunNen"
        Me.gpbGokiPLSuseiKijunNen.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiPLSuseiKijunNen.TabIndex = 3
        Me.gpbGokiPLSuseiKijunNen.Text = "すう勢基準"
        '
        'optGokiPLSuseiKijunNen3
        '
        Me.optGokiPLSuseiKijunNen3.Location = New System.Drawing.Point(232, 24)
        Me.optGokiPLSuseiKijunNen3.Name = "optGokiPLSuseiKijunNen3"
        Me.optGokiPLSuseiKijunNen3.Size = New System.Drawing.Size(72, 20)
        Me.optGokiPLSuseiKijunNen3.TabIndex = 10
        Me.optGokiPLSuseiKijunNen3.Text = "４期前"
        '
        'optGokiPLSuseiKijunNen2
        '
        Me.optGokiPLSuseiKijunNen2.Location = New System.Drawing.Point(160, 24)
        Me.optGokiPLSuseiKijunNen2.Name = "optGokiPLSuseiKijunNen2"
        Me.optGokiPLSuseiKijunNen2.Size = New System.Drawing.Size(72, 20)
        Me.optGokiPLSuseiKijunNen2.TabIndex = 9
        Me.optGokiPLSuseiKijunNen2.Text = "３期前"
        '
        'optGokiPLSuseiKijunNen1
        '
        Me.optGokiPLSuseiKijunNen1.Location = New System.Drawing.Point(80, 24)
        Me.optGokiPLSuseiKijunNen1.Name = "optGokiPLSuseiKijunNen1"
        Me.optGokiPLSuseiKijunNen1.Size = New System.Drawing.Size(72, 20)
        Me.optGokiPLSuseiKijunNen1.TabIndex = 8
        Me.optGokiPLSuseiKijunNen1.Text = "前々期"
        '
        'optGokiPLSuseiKijunNen0
        '
        Me.optGokiPLSuseiKijunNen0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiPLSuseiKijunNen0.Name = "optGokiPLSuseiKijunNen0"
        Me.optGokiPLSuseiKijunNen0.Size = New System.Drawing.Size(56, 20)
        Me.optGokiPLSuseiKijunNen0.TabIndex = 7
        Me.optGokiPLSuseiKijunNen0.Text = "前期"
        '
        'gpbGokiPLZennnenOutput
        '
        Me.gpbGokiPLZennnenOutput.Controls.Add(Me.optGokiPLZennnenOutput1)
        Me.gpbGokiPLZennnenOutput.Controls.Add(Me.optGokiPLZennnenOutput0)
        Me.gpbGokiPLZennnenOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiPLZennnenOutput.HeaderAppearance = Appearance3
        Me.gpbGokiPLZennnenOutput.Location = New System.Drawing.Point(24, 176)
        Me.gpbGokiPLZennnenOutput.Name = "gpbGokiPLZennnenOutput"
        Me.gpbGokiPLZennnenOutput.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiPLZennnenOutput.TabIndex = 2
        Me.gpbGokiPLZennnenOutput.Text = "前期以前金額"
        '
        'optGokiPLZennnenOutput1
        '
        Me.optGokiPLZennnenOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optGokiPLZennnenOutput1.Name = "optGokiPLZennnenOutput1"
        Me.optGokiPLZennnenOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optGokiPLZennnenOutput1.TabIndex = 6
        Me.optGokiPLZennnenOutput1.Text = "各期同月残高"
        '
        'optGokiPLZennnenOutput0
        '
        Me.optGokiPLZennnenOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiPLZennnenOutput0.Name = "optGokiPLZennnenOutput0"
        Me.optGokiPLZennnenOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optGokiPLZennnenOutput0.TabIndex = 5
        Me.optGokiPLZennnenOutput0.Text = "各期末残高"
        '
        'gpbGokiPLTanniKbn
        '
        Me.gpbGokiPLTanniKbn.Controls.Add(Me.optGokiPLTanniKbn1)
        Me.gpbGokiPLTanniKbn.Controls.Add(Me.optGokiPLTanniKbn0)
        Me.gpbGokiPLTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiPLTanniKbn.HeaderAppearance = Appearance4
        Me.gpbGokiPLTanniKbn.Location = New System.Drawing.Point(24, 104)
        Me.gpbGokiPLTanniKbn.Name = "gpbGokiPLTanniKbn"
        Me.gpbGokiPLTanniKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiPLTanniKbn.TabIndex = 1
        Me.gpbGokiPLTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optGokiPLTanniKbn1
        '
        Me.optGokiPLTanniKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optGokiPLTanniKbn1.Name = "optGokiPLTanniKbn1"
        Me.optGokiPLTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optGokiPLTanniKbn1.TabIndex = 4
        Me.optGokiPLTanniKbn1.Text = "千円"
        '
        'optGokiPLTanniKbn0
        '
        Me.optGokiPLTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiPLTanniKbn0.Name = "optGokiPLTanniKbn0"
        Me.optGokiPLTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optGokiPLTanniKbn0.TabIndex = 3
        Me.optGokiPLTanniKbn0.Text = "円"
        '
        'gpbGokiPLKessanShiwakeKbn
        '
        Me.gpbGokiPLKessanShiwakeKbn.Controls.Add(Me.optGokiPLKessanShiwakeKbn1)
        Me.gpbGokiPLKessanShiwakeKbn.Controls.Add(Me.optGokiPLKessanShiwakeKbn0)
        Me.gpbGokiPLKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiPLKessanShiwakeKbn.HeaderAppearance = Appearance5
        Me.gpbGokiPLKessanShiwakeKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbGokiPLKessanShiwakeKbn.Name = "gpbGokiPLKessanShiwakeKbn"
        Me.gpbGokiPLKessanShiwakeKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbGokiPLKessanShiwakeKbn.TabIndex = 0
        Me.gpbGokiPLKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optGokiPLKessanShiwakeKbn1
        '
        Me.optGokiPLKessanShiwakeKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optGokiPLKessanShiwakeKbn1.Name = "optGokiPLKessanShiwakeKbn1"
        Me.optGokiPLKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optGokiPLKessanShiwakeKbn1.TabIndex = 1
        Me.optGokiPLKessanShiwakeKbn1.Text = "含まない"
        '
        'optGokiPLKessanShiwakeKbn0
        '
        Me.optGokiPLKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiPLKessanShiwakeKbn0.Name = "optGokiPLKessanShiwakeKbn0"
        Me.optGokiPLKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optGokiPLKessanShiwakeKbn0.TabIndex = 0
        Me.optGokiPLKessanShiwakeKbn0.Text = "含む"
        '
        'frmZaiFw2GokiTaihiSonnekiYoshikiSettei
        '
        Me.Controls.Add(Me.gpbGokiPLSuseiKijunNen)
        Me.Controls.Add(Me.gpbGokiPLZennnenOutput)
        Me.Controls.Add(Me.gpbGokiPLTanniKbn)
        Me.Controls.Add(Me.gpbGokiPLKessanShiwakeKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2GokiTaihiSonnekiYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiPLKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiPLTanniKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiPLZennnenOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiPLSuseiKijunNen, 0)
        CType(Me.gpbGokiPLSuseiKijunNen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiPLSuseiKijunNen.ResumeLayout(False)
        CType(Me.gpbGokiPLZennnenOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiPLZennnenOutput.ResumeLayout(False)
        CType(Me.gpbGokiPLTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiPLTanniKbn.ResumeLayout(False)
        CType(Me.gpbGokiPLKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiPLKessanShiwakeKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As FrameWork.UI.JalnorexLabel
    Friend WithEvents gpbGokiPLKessanShiwakeKbn As FrameWork.UI.JalnorexGroupBox
    Friend WithEvents optGokiPLKessanShiwakeKbn0 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents gpbGokiPLTanniKbn As FrameWork.UI.JalnorexGroupBox
    Friend WithEvents optGokiPLTanniKbn0 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents optGokiPLTanniKbn1 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents gpbGokiPLZennnenOutput As FrameWork.UI.JalnorexGroupBox
    Friend WithEvents optGokiPLZennnenOutput0 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents optGokiPLZennnenOutput1 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents gpbGokiPLSuseiKijunNen As FrameWork.UI.JalnorexGroupBox
    Friend WithEvents optGokiPLSuseiKijunNen0 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents optGokiPLSuseiKijunNen1 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents optGokiPLSuseiKijunNen2 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents optGokiPLSuseiKijunNen3 As FrameWork.UI.JalnorexRadioButton
    Friend WithEvents uclFixGuide As FrameWork.UI.JalnorexFixGuide
    Friend WithEvents optGokiPLKessanShiwakeKbn1 As FrameWork.UI.JalnorexRadioButton
End Class
