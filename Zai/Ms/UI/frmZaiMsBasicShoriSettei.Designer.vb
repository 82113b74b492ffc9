Imports Jalnorex.Ixvorio.Framework.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsBasicShoriSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsBasicShoriSettei))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbPrintOutBoldSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkUseSystemSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlBoldKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFontNormal = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFontBold = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclBoldKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclNendoUpdateShiwakeKakuteiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclNendoUpdateDeleteShiwakeClearKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlNendoUpdateDeleteShiwakeClearKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNendoUpdateDeleteShiwakeClearKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNendoUpdateDeleteShiwakeClearKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlNendoUpdateShiwakeKakuteiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNendoUpdateShiwakeKakuteiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNendoUpdateShiwakeKakuteiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbNendoUpdate = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.gpbTokuteiKikanKazeiJigyoshaHantei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlHanteiMessageKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optHanteiMessageKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHanteiMessageKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclHanteiMessageKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamikiKyuyoShiharaiGakuShukeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamikiKazeiUriageShukeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKamikiKazeiUriageShukeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKamikiKazeiUriageShukeiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKamikiKazeiUriageShukeiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbHendoKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblShainNoteMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShainNote = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optIsCreateShainKeisansho = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbJunshisanControl = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclUchiTokiRiekiOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKabuShihonOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKabuShihonOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKabuShihonOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKabuShihonOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlUchiTokiRiekiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optUchiTokiRiekiOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUchiTokiRiekiOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optIsCreateHendoKeisansho = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optIsCreateShobunKeisansho = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.gpbPrintOutBoldSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPrintOutBoldSettei.SuspendLayout()
        CType(Me.chkUseSystemSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBoldKbn.SuspendLayout()
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.SuspendLayout()
        Me.pnlNendoUpdateShiwakeKakuteiKbn.SuspendLayout()
        CType(Me.gpbNendoUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNendoUpdate.SuspendLayout()
        CType(Me.gpbTokuteiKikanKazeiJigyoshaHantei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.SuspendLayout()
        Me.pnlHanteiMessageKbn.SuspendLayout()
        Me.pnlKamikiKazeiUriageShukeiKbn.SuspendLayout()
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.SuspendLayout()
        CType(Me.gpbHendoKeisan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHendoKeisan.SuspendLayout()
        CType(Me.gpbJunshisanControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJunshisanControl.SuspendLayout()
        Me.pnlKabuShihonOutput.SuspendLayout()
        Me.pnlUchiTokiRiekiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 5
        '
        'gpbPrintOutBoldSettei
        '
        Me.gpbPrintOutBoldSettei.Controls.Add(Me.chkUseSystemSettei)
        Me.gpbPrintOutBoldSettei.Controls.Add(Me.pnlBoldKbn)
        Me.gpbPrintOutBoldSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbPrintOutBoldSettei.HeaderAppearance = Appearance1
        Me.gpbPrintOutBoldSettei.Location = New System.Drawing.Point(484, 32)
        Me.gpbPrintOutBoldSettei.Name = "gpbPrintOutBoldSettei"
        Me.gpbPrintOutBoldSettei.Size = New System.Drawing.Size(344, 98)
        Me.gpbPrintOutBoldSettei.TabIndex = 3
        Me.gpbPrintOutBoldSettei.Text = "帳表印刷時の金額等太字設定"
        '
        'chkUseSystemSettei
        '
        Me.chkUseSystemSettei.Location = New System.Drawing.Point(20, 32)
        Me.chkUseSystemSettei.Name = "chkUseSystemSettei"
        Me.chkUseSystemSettei.Size = New System.Drawing.Size(156, 20)
        Me.chkUseSystemSettei.TabIndex = 0
        Me.chkUseSystemSettei.Text = "システム設定に従う"
        '
        'pnlBoldKbn
        '
        Me.pnlBoldKbn.Controls.Add(Me.optFontNormal)
        Me.pnlBoldKbn.Controls.Add(Me.optFontBold)
        Me.pnlBoldKbn.Controls.Add(Me.uclBoldKbn)
        Me.pnlBoldKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBoldKbn.Location = New System.Drawing.Point(64, 64)
        Me.pnlBoldKbn.Name = "pnlBoldKbn"
        Me.pnlBoldKbn.Size = New System.Drawing.Size(252, 24)
        Me.pnlBoldKbn.TabIndex = 2
        '
        'optFontNormal
        '
        Me.optFontNormal.Location = New System.Drawing.Point(104, 0)
        Me.optFontNormal.Name = "optFontNormal"
        Me.optFontNormal.Size = New System.Drawing.Size(60, 20)
        Me.optFontNormal.TabIndex = 0
        Me.optFontNormal.Text = "標準"
        '
        'optFontBold
        '
        Me.optFontBold.Location = New System.Drawing.Point(180, 0)
        Me.optFontBold.Name = "optFontBold"
        Me.optFontBold.Size = New System.Drawing.Size(60, 20)
        Me.optFontBold.TabIndex = 1
        Me.optFontBold.Text = "太字"
        '
        'uclBoldKbn
        '
        Me.uclBoldKbn.Location = New System.Drawing.Point(4, 0)
        Me.uclBoldKbn.Name = "uclBoldKbn"
        Me.uclBoldKbn.Size = New System.Drawing.Size(92, 20)
        Me.uclBoldKbn.TabIndex = 1
        Me.uclBoldKbn.TabStop = False
        Me.uclBoldKbn.Text = "太字設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 62
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance2
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyFull = True
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(70, 20)
        Me.lblTitle.TabIndex = 63
        Me.lblTitle.Text = "処理設定"
        '
        'uclNendoUpdateShiwakeKakuteiKbn
        '
        Me.uclNendoUpdateShiwakeKakuteiKbn.Location = New System.Drawing.Point(16, 60)
        Me.uclNendoUpdateShiwakeKakuteiKbn.Name = "uclNendoUpdateShiwakeKakuteiKbn"
        Me.uclNendoUpdateShiwakeKakuteiKbn.Size = New System.Drawing.Size(140, 20)
        Me.uclNendoUpdateShiwakeKakuteiKbn.TabIndex = 1
        Me.uclNendoUpdateShiwakeKakuteiKbn.TabStop = False
        Me.uclNendoUpdateShiwakeKakuteiKbn.Text = "仕訳確定月の設定"
        '
        'uclNendoUpdateDeleteShiwakeClearKbn
        '
        Me.uclNendoUpdateDeleteShiwakeClearKbn.Location = New System.Drawing.Point(16, 32)
        Me.uclNendoUpdateDeleteShiwakeClearKbn.Name = "uclNendoUpdateDeleteShiwakeClearKbn"
        Me.uclNendoUpdateDeleteShiwakeClearKbn.Size = New System.Drawing.Size(140, 20)
        Me.uclNendoUpdateDeleteShiwakeClearKbn.TabIndex = 0
        Me.uclNendoUpdateDeleteShiwakeClearKbn.TabStop = False
        Me.uclNendoUpdateDeleteShiwakeClearKbn.Text = "削除伝票"
        '
        'pnlNendoUpdateDeleteShiwakeClearKbn
        '
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.Controls.Add(Me.optNendoUpdateDeleteShiwakeClearKbn1)
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.Controls.Add(Me.optNendoUpdateDeleteShiwakeClearKbn0)
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.Location = New System.Drawing.Point(160, 32)
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.Name = "pnlNendoUpdateDeleteShiwakeClearKbn"
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.Size = New System.Drawing.Size(280, 24)
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.TabIndex = 0
        '
        'optNendoUpdateDeleteShiwakeClearKbn1
        '
        Me.optNendoUpdateDeleteShiwakeClearKbn1.Location = New System.Drawing.Point(112, 0)
        Me.optNendoUpdateDeleteShiwakeClearKbn1.Name = "optNendoUpdateDeleteShiwakeClearKbn1"
        Me.optNendoUpdateDeleteShiwakeClearKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optNendoUpdateDeleteShiwakeClearKbn1.TabIndex = 1
        Me.optNendoUpdateDeleteShiwakeClearKbn1.Text = "消去する"
        '
        'optNendoUpdateDeleteShiwakeClearKbn0
        '
        Me.optNendoUpdateDeleteShiwakeClearKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNendoUpdateDeleteShiwakeClearKbn0.Name = "optNendoUpdateDeleteShiwakeClearKbn0"
        Me.optNendoUpdateDeleteShiwakeClearKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optNendoUpdateDeleteShiwakeClearKbn0.TabIndex = 0
        Me.optNendoUpdateDeleteShiwakeClearKbn0.Text = "消去しない"
        '
        'pnlNendoUpdateShiwakeKakuteiKbn
        '
        Me.pnlNendoUpdateShiwakeKakuteiKbn.Controls.Add(Me.optNendoUpdateShiwakeKakuteiKbn1)
        Me.pnlNendoUpdateShiwakeKakuteiKbn.Controls.Add(Me.optNendoUpdateShiwakeKakuteiKbn0)
        Me.pnlNendoUpdateShiwakeKakuteiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlNendoUpdateShiwakeKakuteiKbn.Location = New System.Drawing.Point(160, 60)
        Me.pnlNendoUpdateShiwakeKakuteiKbn.Name = "pnlNendoUpdateShiwakeKakuteiKbn"
        Me.pnlNendoUpdateShiwakeKakuteiKbn.Size = New System.Drawing.Size(280, 24)
        Me.pnlNendoUpdateShiwakeKakuteiKbn.TabIndex = 1
        '
        'optNendoUpdateShiwakeKakuteiKbn1
        '
        Me.optNendoUpdateShiwakeKakuteiKbn1.Location = New System.Drawing.Point(112, 0)
        Me.optNendoUpdateShiwakeKakuteiKbn1.Name = "optNendoUpdateShiwakeKakuteiKbn1"
        Me.optNendoUpdateShiwakeKakuteiKbn1.Size = New System.Drawing.Size(160, 20)
        Me.optNendoUpdateShiwakeKakuteiKbn1.TabIndex = 1
        Me.optNendoUpdateShiwakeKakuteiKbn1.Text = "全月確定に変更する"
        '
        'optNendoUpdateShiwakeKakuteiKbn0
        '
        Me.optNendoUpdateShiwakeKakuteiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNendoUpdateShiwakeKakuteiKbn0.Name = "optNendoUpdateShiwakeKakuteiKbn0"
        Me.optNendoUpdateShiwakeKakuteiKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optNendoUpdateShiwakeKakuteiKbn0.TabIndex = 0
        Me.optNendoUpdateShiwakeKakuteiKbn0.Text = "変更しない"
        '
        'gpbNendoUpdate
        '
        Me.gpbNendoUpdate.Controls.Add(Me.uclNendoUpdateShiwakeKakuteiKbn)
        Me.gpbNendoUpdate.Controls.Add(Me.uclNendoUpdateDeleteShiwakeClearKbn)
        Me.gpbNendoUpdate.Controls.Add(Me.pnlNendoUpdateDeleteShiwakeClearKbn)
        Me.gpbNendoUpdate.Controls.Add(Me.pnlNendoUpdateShiwakeKakuteiKbn)
        Me.gpbNendoUpdate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbNendoUpdate.HeaderAppearance = Appearance3
        Me.gpbNendoUpdate.Location = New System.Drawing.Point(24, 32)
        Me.gpbNendoUpdate.Name = "gpbNendoUpdate"
        Me.gpbNendoUpdate.Size = New System.Drawing.Size(448, 92)
        Me.gpbNendoUpdate.TabIndex = 0
        Me.gpbNendoUpdate.Text = "処理年度更新時の設定"
        '
        'gpbTokuteiKikanKazeiJigyoshaHantei
        '
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Controls.Add(Me.pnlHanteiMessageKbn)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Controls.Add(Me.uclHanteiMessageKbn)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Controls.Add(Me.uclKamikiKyuyoShiharaiGakuShukeiKbn)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Controls.Add(Me.uclKamikiKazeiUriageShukeiKbn)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Controls.Add(Me.pnlKamikiKazeiUriageShukeiKbn)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Controls.Add(Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.HeaderAppearance = Appearance4
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Location = New System.Drawing.Point(24, 140)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Name = "gpbTokuteiKikanKazeiJigyoshaHantei"
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Size = New System.Drawing.Size(448, 124)
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.TabIndex = 1
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.Text = "特定期間の課税事業者判定金額の計算"
        '
        'pnlHanteiMessageKbn
        '
        Me.pnlHanteiMessageKbn.Controls.Add(Me.optHanteiMessageKbn1)
        Me.pnlHanteiMessageKbn.Controls.Add(Me.optHanteiMessageKbn0)
        Me.pnlHanteiMessageKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHanteiMessageKbn.Location = New System.Drawing.Point(160, 88)
        Me.pnlHanteiMessageKbn.Name = "pnlHanteiMessageKbn"
        Me.pnlHanteiMessageKbn.Size = New System.Drawing.Size(280, 24)
        Me.pnlHanteiMessageKbn.TabIndex = 7
        '
        'optHanteiMessageKbn1
        '
        Me.optHanteiMessageKbn1.Location = New System.Drawing.Point(112, 0)
        Me.optHanteiMessageKbn1.Name = "optHanteiMessageKbn1"
        Me.optHanteiMessageKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optHanteiMessageKbn1.TabIndex = 1
        Me.optHanteiMessageKbn1.Text = "表示しない"
        '
        'optHanteiMessageKbn0
        '
        Me.optHanteiMessageKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optHanteiMessageKbn0.Name = "optHanteiMessageKbn0"
        Me.optHanteiMessageKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optHanteiMessageKbn0.TabIndex = 0
        Me.optHanteiMessageKbn0.Text = "表示する"
        '
        'uclHanteiMessageKbn
        '
        Me.uclHanteiMessageKbn.Location = New System.Drawing.Point(16, 88)
        Me.uclHanteiMessageKbn.Name = "uclHanteiMessageKbn"
        Me.uclHanteiMessageKbn.Size = New System.Drawing.Size(140, 20)
        Me.uclHanteiMessageKbn.TabIndex = 6
        Me.uclHanteiMessageKbn.TabStop = False
        Me.uclHanteiMessageKbn.Text = "判定メッセージ"
        '
        'uclKamikiKyuyoShiharaiGakuShukeiKbn
        '
        Me.uclKamikiKyuyoShiharaiGakuShukeiKbn.Location = New System.Drawing.Point(16, 60)
        Me.uclKamikiKyuyoShiharaiGakuShukeiKbn.Name = "uclKamikiKyuyoShiharaiGakuShukeiKbn"
        Me.uclKamikiKyuyoShiharaiGakuShukeiKbn.Size = New System.Drawing.Size(140, 20)
        Me.uclKamikiKyuyoShiharaiGakuShukeiKbn.TabIndex = 5
        Me.uclKamikiKyuyoShiharaiGakuShukeiKbn.TabStop = False
        Me.uclKamikiKyuyoShiharaiGakuShukeiKbn.Text = "上期給与等支払額"
        '
        'uclKamikiKazeiUriageShukeiKbn
        '
        Me.uclKamikiKazeiUriageShukeiKbn.Location = New System.Drawing.Point(16, 32)
        Me.uclKamikiKazeiUriageShukeiKbn.Name = "uclKamikiKazeiUriageShukeiKbn"
        Me.uclKamikiKazeiUriageShukeiKbn.Size = New System.Drawing.Size(140, 20)
        Me.uclKamikiKazeiUriageShukeiKbn.TabIndex = 3
        Me.uclKamikiKazeiUriageShukeiKbn.TabStop = False
        Me.uclKamikiKazeiUriageShukeiKbn.Text = "上期課税売上高"
        '
        'pnlKamikiKazeiUriageShukeiKbn
        '
        Me.pnlKamikiKazeiUriageShukeiKbn.Controls.Add(Me.optKamikiKazeiUriageShukeiKbn1)
        Me.pnlKamikiKazeiUriageShukeiKbn.Controls.Add(Me.optKamikiKazeiUriageShukeiKbn0)
        Me.pnlKamikiKazeiUriageShukeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKamikiKazeiUriageShukeiKbn.Location = New System.Drawing.Point(160, 32)
        Me.pnlKamikiKazeiUriageShukeiKbn.Name = "pnlKamikiKazeiUriageShukeiKbn"
        Me.pnlKamikiKazeiUriageShukeiKbn.Size = New System.Drawing.Size(280, 24)
        Me.pnlKamikiKazeiUriageShukeiKbn.TabIndex = 0
        '
        'optKamikiKazeiUriageShukeiKbn1
        '
        Me.optKamikiKazeiUriageShukeiKbn1.Location = New System.Drawing.Point(112, 0)
        Me.optKamikiKazeiUriageShukeiKbn1.Name = "optKamikiKazeiUriageShukeiKbn1"
        Me.optKamikiKazeiUriageShukeiKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optKamikiKazeiUriageShukeiKbn1.TabIndex = 1
        Me.optKamikiKazeiUriageShukeiKbn1.Text = "集計しない"
        '
        'optKamikiKazeiUriageShukeiKbn0
        '
        Me.optKamikiKazeiUriageShukeiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKamikiKazeiUriageShukeiKbn0.Name = "optKamikiKazeiUriageShukeiKbn0"
        Me.optKamikiKazeiUriageShukeiKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optKamikiKazeiUriageShukeiKbn0.TabIndex = 0
        Me.optKamikiKazeiUriageShukeiKbn0.Text = "集計する"
        '
        'pnlKamikiKyuyoShiharaiGakuShukeiKbn
        '
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.Controls.Add(Me.optKamikiKyuyoShiharaiGakuShukeiKbn1)
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.Controls.Add(Me.optKamikiKyuyoShiharaiGakuShukeiKbn0)
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.Location = New System.Drawing.Point(160, 60)
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.Name = "pnlKamikiKyuyoShiharaiGakuShukeiKbn"
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.Size = New System.Drawing.Size(280, 24)
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.TabIndex = 1
        '
        'optKamikiKyuyoShiharaiGakuShukeiKbn1
        '
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn1.Location = New System.Drawing.Point(112, 0)
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn1.Name = "optKamikiKyuyoShiharaiGakuShukeiKbn1"
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn1.TabIndex = 1
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn1.Text = "集計しない"
        '
        'optKamikiKyuyoShiharaiGakuShukeiKbn0
        '
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn0.Name = "optKamikiKyuyoShiharaiGakuShukeiKbn0"
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn0.TabIndex = 0
        Me.optKamikiKyuyoShiharaiGakuShukeiKbn0.Text = "集計する"
        '
        'gpbHendoKeisan
        '
        Me.gpbHendoKeisan.Controls.Add(Me.lblShainNoteMark)
        Me.gpbHendoKeisan.Controls.Add(Me.lblShainNote)
        Me.gpbHendoKeisan.Controls.Add(Me.optIsCreateShainKeisansho)
        Me.gpbHendoKeisan.Controls.Add(Me.gpbJunshisanControl)
        Me.gpbHendoKeisan.Controls.Add(Me.optIsCreateHendoKeisansho)
        Me.gpbHendoKeisan.Controls.Add(Me.optIsCreateShobunKeisansho)
        Me.gpbHendoKeisan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbHendoKeisan.HeaderAppearance = Appearance5
        Me.gpbHendoKeisan.Location = New System.Drawing.Point(24, 284)
        Me.gpbHendoKeisan.Name = "gpbHendoKeisan"
        Me.gpbHendoKeisan.Size = New System.Drawing.Size(448, 228)
        Me.gpbHendoKeisan.TabIndex = 2
        Me.gpbHendoKeisan.Text = "株主資本等変動計算書の作成"
        '
        'lblShainNoteMark
        '
        Me.lblShainNoteMark.Location = New System.Drawing.Point(281, 64)
        Me.lblShainNoteMark.Name = "lblShainNoteMark"
        Me.lblShainNoteMark.Size = New System.Drawing.Size(23, 18)
        Me.lblShainNoteMark.TabIndex = 4
        Me.lblShainNoteMark.Text = "※"
        '
        'lblShainNote
        '
        Me.lblShainNote.Location = New System.Drawing.Point(6, 206)
        Me.lblShainNote.Name = "lblShainNote"
        Me.lblShainNote.Size = New System.Drawing.Size(434, 18)
        Me.lblShainNote.TabIndex = 5
        Me.lblShainNote.Text = "※電子申告は「XBRL形式」は不可、「CSV形式」のみ可能です。"
        '
        'optIsCreateShainKeisansho
        '
        Me.optIsCreateShainKeisansho.Location = New System.Drawing.Point(16, 60)
        Me.optIsCreateShainKeisansho.Name = "optIsCreateShainKeisansho"
        Me.optIsCreateShainKeisansho.Size = New System.Drawing.Size(264, 20)
        Me.optIsCreateShainKeisansho.TabIndex = 1
        Me.optIsCreateShainKeisansho.Text = "社員資本等変動計算書を作成する"
        '
        'gpbJunshisanControl
        '
        Me.gpbJunshisanControl.Controls.Add(Me.uclUchiTokiRiekiOutput)
        Me.gpbJunshisanControl.Controls.Add(Me.uclKabuShihonOutput)
        Me.gpbJunshisanControl.Controls.Add(Me.pnlKabuShihonOutput)
        Me.gpbJunshisanControl.Controls.Add(Me.pnlUchiTokiRiekiOutput)
        Me.gpbJunshisanControl.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbJunshisanControl.HeaderAppearance = Appearance6
        Me.gpbJunshisanControl.Location = New System.Drawing.Point(36, 112)
        Me.gpbJunshisanControl.Name = "gpbJunshisanControl"
        Me.gpbJunshisanControl.Size = New System.Drawing.Size(400, 88)
        Me.gpbJunshisanControl.TabIndex = 3
        Me.gpbJunshisanControl.Text = "純資産の部の出力制御"
        '
        'uclUchiTokiRiekiOutput
        '
        Me.uclUchiTokiRiekiOutput.Location = New System.Drawing.Point(16, 56)
        Me.uclUchiTokiRiekiOutput.Name = "uclUchiTokiRiekiOutput"
        Me.uclUchiTokiRiekiOutput.Size = New System.Drawing.Size(169, 20)
        Me.uclUchiTokiRiekiOutput.TabIndex = 1
        Me.uclUchiTokiRiekiOutput.TabStop = False
        Me.uclUchiTokiRiekiOutput.Text = "うち当期純利益の出力"
        '
        'uclKabuShihonOutput
        '
        Me.uclKabuShihonOutput.Location = New System.Drawing.Point(16, 28)
        Me.uclKabuShihonOutput.Name = "uclKabuShihonOutput"
        Me.uclKabuShihonOutput.Size = New System.Drawing.Size(169, 20)
        Me.uclKabuShihonOutput.TabIndex = 0
        Me.uclKabuShihonOutput.TabStop = False
        Me.uclKabuShihonOutput.Text = "株主資本行の出力"
        '
        'pnlKabuShihonOutput
        '
        Me.pnlKabuShihonOutput.Controls.Add(Me.optKabuShihonOutputKbn1)
        Me.pnlKabuShihonOutput.Controls.Add(Me.optKabuShihonOutputKbn0)
        Me.pnlKabuShihonOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKabuShihonOutput.Location = New System.Drawing.Point(192, 28)
        Me.pnlKabuShihonOutput.Name = "pnlKabuShihonOutput"
        Me.pnlKabuShihonOutput.Size = New System.Drawing.Size(200, 24)
        Me.pnlKabuShihonOutput.TabIndex = 0
        '
        'optKabuShihonOutputKbn1
        '
        Me.optKabuShihonOutputKbn1.Location = New System.Drawing.Point(92, 0)
        Me.optKabuShihonOutputKbn1.Name = "optKabuShihonOutputKbn1"
        Me.optKabuShihonOutputKbn1.Size = New System.Drawing.Size(94, 20)
        Me.optKabuShihonOutputKbn1.TabIndex = 1
        Me.optKabuShihonOutputKbn1.Text = "出力しない"
        '
        'optKabuShihonOutputKbn0
        '
        Me.optKabuShihonOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKabuShihonOutputKbn0.Name = "optKabuShihonOutputKbn0"
        Me.optKabuShihonOutputKbn0.Size = New System.Drawing.Size(86, 20)
        Me.optKabuShihonOutputKbn0.TabIndex = 0
        Me.optKabuShihonOutputKbn0.Text = "出力する"
        '
        'pnlUchiTokiRiekiOutput
        '
        Me.pnlUchiTokiRiekiOutput.Controls.Add(Me.optUchiTokiRiekiOutputKbn1)
        Me.pnlUchiTokiRiekiOutput.Controls.Add(Me.optUchiTokiRiekiOutputKbn0)
        Me.pnlUchiTokiRiekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlUchiTokiRiekiOutput.Location = New System.Drawing.Point(192, 56)
        Me.pnlUchiTokiRiekiOutput.Name = "pnlUchiTokiRiekiOutput"
        Me.pnlUchiTokiRiekiOutput.Size = New System.Drawing.Size(200, 24)
        Me.pnlUchiTokiRiekiOutput.TabIndex = 1
        '
        'optUchiTokiRiekiOutputKbn1
        '
        Me.optUchiTokiRiekiOutputKbn1.Location = New System.Drawing.Point(92, 0)
        Me.optUchiTokiRiekiOutputKbn1.Name = "optUchiTokiRiekiOutputKbn1"
        Me.optUchiTokiRiekiOutputKbn1.Size = New System.Drawing.Size(94, 20)
        Me.optUchiTokiRiekiOutputKbn1.TabIndex = 1
        Me.optUchiTokiRiekiOutputKbn1.Text = "出力しない"
        '
        'optUchiTokiRiekiOutputKbn0
        '
        Me.optUchiTokiRiekiOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optUchiTokiRiekiOutputKbn0.Name = "optUchiTokiRiekiOutputKbn0"
        Me.optUchiTokiRiekiOutputKbn0.Size = New System.Drawing.Size(86, 20)
        Me.optUchiTokiRiekiOutputKbn0.TabIndex = 0
        Me.optUchiTokiRiekiOutputKbn0.Text = "出力する"
        '
        'optIsCreateHendoKeisansho
        '
        Me.optIsCreateHendoKeisansho.Location = New System.Drawing.Point(16, 32)
        Me.optIsCreateHendoKeisansho.Name = "optIsCreateHendoKeisansho"
        Me.optIsCreateHendoKeisansho.Size = New System.Drawing.Size(264, 20)
        Me.optIsCreateHendoKeisansho.TabIndex = 0
        Me.optIsCreateHendoKeisansho.Text = "株主資本等変動計算書を作成する"
        '
        'optIsCreateShobunKeisansho
        '
        Me.optIsCreateShobunKeisansho.Location = New System.Drawing.Point(16, 88)
        Me.optIsCreateShobunKeisansho.Name = "optIsCreateShobunKeisansho"
        Me.optIsCreateShobunKeisansho.Size = New System.Drawing.Size(264, 20)
        Me.optIsCreateShobunKeisansho.TabIndex = 2
        Me.optIsCreateShobunKeisansho.Text = "利益金処分計算書を作成する"
        '
        'frmZaiMsBasicShoriSettei
        '
        Me.Controls.Add(Me.gpbHendoKeisan)
        Me.Controls.Add(Me.gpbTokuteiKikanKazeiJigyoshaHantei)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbPrintOutBoldSettei)
        Me.Controls.Add(Me.gpbNendoUpdate)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiMsBasicShoriSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbNendoUpdate, 0)
        Me.Controls.SetChildIndex(Me.gpbPrintOutBoldSettei, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbTokuteiKikanKazeiJigyoshaHantei, 0)
        Me.Controls.SetChildIndex(Me.gpbHendoKeisan, 0)
        CType(Me.gpbPrintOutBoldSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPrintOutBoldSettei.ResumeLayout(False)
        CType(Me.chkUseSystemSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBoldKbn.ResumeLayout(False)
        Me.pnlNendoUpdateDeleteShiwakeClearKbn.ResumeLayout(False)
        Me.pnlNendoUpdateShiwakeKakuteiKbn.ResumeLayout(False)
        CType(Me.gpbNendoUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNendoUpdate.ResumeLayout(False)
        CType(Me.gpbTokuteiKikanKazeiJigyoshaHantei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokuteiKikanKazeiJigyoshaHantei.ResumeLayout(False)
        Me.pnlHanteiMessageKbn.ResumeLayout(False)
        Me.pnlKamikiKazeiUriageShukeiKbn.ResumeLayout(False)
        Me.pnlKamikiKyuyoShiharaiGakuShukeiKbn.ResumeLayout(False)
        CType(Me.gpbHendoKeisan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHendoKeisan.ResumeLayout(False)
        CType(Me.gpbJunshisanControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJunshisanControl.ResumeLayout(False)
        Me.pnlKabuShihonOutput.ResumeLayout(False)
        Me.pnlUchiTokiRiekiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclNendoUpdateShiwakeKakuteiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclNendoUpdateDeleteShiwakeClearKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlNendoUpdateDeleteShiwakeClearKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optNendoUpdateDeleteShiwakeClearKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNendoUpdateDeleteShiwakeClearKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlNendoUpdateShiwakeKakuteiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optNendoUpdateShiwakeKakuteiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNendoUpdateShiwakeKakuteiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNendoUpdate As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optFontNormal As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optFontBold As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbTokuteiKikanKazeiJigyoshaHantei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclKamikiKyuyoShiharaiGakuShukeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamikiKazeiUriageShukeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKamikiKazeiUriageShukeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKamikiKazeiUriageShukeiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKamikiKazeiUriageShukeiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKamikiKyuyoShiharaiGakuShukeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKamikiKyuyoShiharaiGakuShukeiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKamikiKyuyoShiharaiGakuShukeiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHanteiMessageKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHanteiMessageKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHanteiMessageKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlHanteiMessageKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents gpbHendoKeisan As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optIsCreateHendoKeisansho As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optIsCreateShobunKeisansho As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbJunshisanControl As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclUchiTokiRiekiOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKabuShihonOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKabuShihonOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKabuShihonOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKabuShihonOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlUchiTokiRiekiOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optUchiTokiRiekiOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUchiTokiRiekiOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents chkUseSystemSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbPrintOutBoldSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclBoldKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShainNoteMark As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShainNote As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optIsCreateShainKeisansho As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlBoldKbn As JalnorexPanel
End Class
