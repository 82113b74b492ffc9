Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Utility
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.TreeView
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiKsHikakuShihonJoyokin
    Inherits Framework.UI.TreePageBase2

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.pnlZenkiKingaku = New Framework.UI.JalnorexPanel()
        Me.optZenkidogetsu = New Framework.UI.JalnorexRadioButton()
        Me.optZenkimatsu = New Framework.UI.JalnorexRadioButton()
        Me.uclZenkiKingaku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.pnlHyoshi = New Framework.UI.JalnorexPanel()
        Me.lblSetsumei = New Framework.UI.JalnorexLabel()
        Me.txtSonotaJikiKurikoshiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaJikiKurikoshiZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaJikiKurikoshiSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiJikiKurikoshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiJikiKurikoshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaSonotaNiniTsumitateZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaSonotaNiniTsumitateSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaSonotaNiniTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaBettoTsumitateZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaBettoTsumitateSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiBettoTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiBettoTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaBettoTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaTaishokuKyufuZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTaishokuKyufuSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiTaishokuKyufuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiTaishokuKyufuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTaishokuKyufuName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaHaitoJunbiZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaHaitoJunbiSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiHaitoJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiHaitoJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaHaitoJunbiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaAsshukuKanjoZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaAsshukuKanjoSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiAsshukuKanjoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiAsshukuKanjoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaAsshukuKanjoName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaKaikaeShisanZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKaikaeShisanSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiKaikaeShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiKaikaeShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKaikaeShisanName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaKoteiShisanZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKoteiShisanSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiKoteiShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiKoteiShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKoteiShisanName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaTokuShokyakuZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokuShokyakuSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiTokuShokyakuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiTokuShokyakuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokuShokyakuName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaKaigaiToshiZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKaigaiToshiSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiKaigaiToshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiKaigaiToshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKaigaiToshiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaNiniTsumitateZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaNiniTsumitateSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaNiniTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaYakuinShoyoZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaYakuinShoyoSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiYakuinShoyoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiYakuinShoyoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaYakuinShoyoName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaRiekiJunbiZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaRiekiJunbiSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiRiekiJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiRiekiJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaRiekiJunbiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaBunshoNaiyo = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaShihonJoyokinZenkihi = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaShihonJoyokinSagaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaZenkiShihonJoyokinKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokiShihonJoyokinKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaShihonJoyokinName = New Framework.UI.JalnorexTextEditor()
        Me.lblZenkihi2 = New Framework.UI.JalnorexLabel()
        Me.lblZenkihi1 = New Framework.UI.JalnorexLabel()
        Me.lblZenkihiZogengaku = New Framework.UI.JalnorexLabel()
        Me.lblZenkiKingaku = New Framework.UI.JalnorexLabel()
        Me.lblTokiKingaku = New Framework.UI.JalnorexLabel()
        Me.lblKamoku = New Framework.UI.JalnorexLabel()
        Me.line07 = New Framework.UI.JalnorexLine()
        Me.line06 = New Framework.UI.JalnorexLine()
        Me.line10 = New Framework.UI.JalnorexLine()
        Me.line09 = New Framework.UI.JalnorexLine()
        Me.line08 = New Framework.UI.JalnorexLine()
        Me.line04 = New Framework.UI.JalnorexLine()
        Me.line02 = New Framework.UI.JalnorexLine()
        Me.line01 = New Framework.UI.JalnorexLine()
        Me.pnlZenkiKingaku.SuspendLayout()
        Me.pnlHyoshi.SuspendLayout()
        CType(Me.txtSonotaJikiKurikoshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaJikiKurikoshiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaJikiKurikoshiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaSonotaNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaSonotaNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaBettoTsumitateZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaBettoTsumitateSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaBettoTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTaishokuKyufuZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTaishokuKyufuSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTaishokuKyufuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaHaitoJunbiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaHaitoJunbiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaHaitoJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaAsshukuKanjoZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaAsshukuKanjoSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaAsshukuKanjoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaikaeShisanZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaikaeShisanSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaikaeShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKoteiShisanZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKoteiShisanSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKoteiShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokuShokyakuZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokuShokyakuSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokuShokyakuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaigaiToshiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaigaiToshiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaigaiToshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaYakuinShoyoZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaYakuinShoyoSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaYakuinShoyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaRiekiJunbiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaRiekiJunbiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaRiekiJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaBunshoNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaShihonJoyokinZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaShihonJoyokinSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaZenkiShihonJoyokinKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokiShihonJoyokinKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaShihonJoyokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 3
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "その他資本剰余金の処分"
        '
        'pnlZenkiKingaku
        '
        Me.pnlZenkiKingaku.Controls.Add(Me.optZenkidogetsu)
        Me.pnlZenkiKingaku.Controls.Add(Me.optZenkimatsu)
        Me.pnlZenkiKingaku.Controls.Add(Me.uclZenkiKingaku)
        Me.pnlZenkiKingaku.Location = New System.Drawing.Point(545, 22)
        Me.pnlZenkiKingaku.Name = "pnlZenkiKingaku"
        Me.pnlZenkiKingaku.Size = New System.Drawing.Size(288, 24)
        Me.pnlZenkiKingaku.TabIndex = 1
        '
        'optZenkidogetsu
        '
        Me.optZenkidogetsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZenkidogetsu.Location = New System.Drawing.Point(184, 0)
        Me.optZenkidogetsu.Name = "optZenkidogetsu"
        Me.optZenkidogetsu.Size = New System.Drawing.Size(88, 24)
        Me.optZenkidogetsu.TabIndex = 2
        Me.optZenkidogetsu.Text = "前期同月"
        '
        'optZenkimatsu
        '
        Me.optZenkimatsu.Checked = True
        Me.optZenkimatsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZenkimatsu.Location = New System.Drawing.Point(104, 0)
        Me.optZenkimatsu.Name = "optZenkimatsu"
        Me.optZenkimatsu.Size = New System.Drawing.Size(80, 24)
        Me.optZenkimatsu.TabIndex = 1
        Me.optZenkimatsu.TabStop = True
        Me.optZenkimatsu.Text = "前期末"
        '
        'uclZenkiKingaku
        '
        Me.uclZenkiKingaku.Location = New System.Drawing.Point(0, 0)
        Me.uclZenkiKingaku.Name = "uclZenkiKingaku"
        Me.uclZenkiKingaku.Size = New System.Drawing.Size(96, 24)
        Me.uclZenkiKingaku.TabIndex = 0
        Me.uclZenkiKingaku.TabStop = False
        Me.uclZenkiKingaku.Text = "前期の金額"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 4
        Me.uclFixGuide.TabStop = False
        '
        'pnlHyoshi
        '
        Me.pnlHyoshi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoshi.Controls.Add(Me.lblSetsumei)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaJikiKurikoshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaJikiKurikoshiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaJikiKurikoshiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiJikiKurikoshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiJikiKurikoshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaSonotaNiniTsumitateZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaSonotaNiniTsumitateSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiSonotaNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiSonotaNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaSonotaNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaBettoTsumitateZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaBettoTsumitateSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiBettoTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiBettoTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaBettoTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTaishokuKyufuZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTaishokuKyufuSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiTaishokuKyufuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiTaishokuKyufuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTaishokuKyufuName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaHaitoJunbiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaHaitoJunbiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiHaitoJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiHaitoJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaHaitoJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaAsshukuKanjoZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaAsshukuKanjoSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiAsshukuKanjoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiAsshukuKanjoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaAsshukuKanjoName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaikaeShisanZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaikaeShisanSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiKaikaeShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiKaikaeShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaikaeShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKoteiShisanZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKoteiShisanSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiKoteiShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiKoteiShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKoteiShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokuShokyakuZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokuShokyakuSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiTokuShokyakuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiTokuShokyakuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokuShokyakuName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaigaiToshiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaigaiToshiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiKaigaiToshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiKaigaiToshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaigaiToshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaNiniTsumitateZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaNiniTsumitateSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaYakuinShoyoZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaYakuinShoyoSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiYakuinShoyoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiYakuinShoyoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaYakuinShoyoName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaRiekiJunbiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaRiekiJunbiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiRiekiJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiRiekiJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaRiekiJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaBunshoNaiyo)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaShihonJoyokinZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaShihonJoyokinSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaZenkiShihonJoyokinKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokiShihonJoyokinKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaShihonJoyokinName)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkihi2)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkihi1)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkihiZogengaku)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.lblTokiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.lblKamoku)
        Me.pnlHyoshi.Controls.Add(Me.line07)
        Me.pnlHyoshi.Controls.Add(Me.line06)
        Me.pnlHyoshi.Controls.Add(Me.line10)
        Me.pnlHyoshi.Controls.Add(Me.line09)
        Me.pnlHyoshi.Controls.Add(Me.line08)
        Me.pnlHyoshi.Controls.Add(Me.line04)
        Me.pnlHyoshi.Controls.Add(Me.line02)
        Me.pnlHyoshi.Controls.Add(Me.line01)
        Me.pnlHyoshi.Location = New System.Drawing.Point(24, 44)
        Me.pnlHyoshi.Name = "pnlHyoshi"
        Me.pnlHyoshi.Size = New System.Drawing.Size(810, 460)
        Me.pnlHyoshi.TabIndex = 2
        '
        'lblSetsumei
        '
        Me.lblSetsumei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSetsumei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblSetsumei.JustifyFull = True
        Me.lblSetsumei.Location = New System.Drawing.Point(12, 436)
        Me.lblSetsumei.Name = "lblSetsumei"
        Me.lblSetsumei.Size = New System.Drawing.Size(466, 21)
        Me.lblSetsumei.TabIndex = 71
        Me.lblSetsumei.Text = "※本画面の内容は、その他資本剰余金に金額がある場合に出力されます。"
        '
        'txtSonotaJikiKurikoshiName
        '
        Me.txtSonotaJikiKurikoshiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJikiKurikoshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaJikiKurikoshiName.Location = New System.Drawing.Point(14, 400)
        Me.txtSonotaJikiKurikoshiName.MaxLength = 28
        Me.txtSonotaJikiKurikoshiName.Name = "txtSonotaJikiKurikoshiName"
        Me.txtSonotaJikiKurikoshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaJikiKurikoshiName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaJikiKurikoshiName.TabIndex = 66
        Me.txtSonotaJikiKurikoshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtSonotaJikiKurikoshiZenkihi
        '
        Me.txtSonotaJikiKurikoshiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaJikiKurikoshiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaJikiKurikoshiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSonotaJikiKurikoshiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaJikiKurikoshiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJikiKurikoshiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaJikiKurikoshiZenkihi.Location = New System.Drawing.Point(712, 400)
        Me.txtSonotaJikiKurikoshiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaJikiKurikoshiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaJikiKurikoshiZenkihi.Name = "txtSonotaJikiKurikoshiZenkihi"
        Me.txtSonotaJikiKurikoshiZenkihi.ReadOnly = True
        Me.txtSonotaJikiKurikoshiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaJikiKurikoshiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaJikiKurikoshiZenkihi.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Inside], 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiZenkihi.TabIndex = 70
        Me.txtSonotaJikiKurikoshiZenkihi.TabStop = False
        Me.txtSonotaJikiKurikoshiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaJikiKurikoshiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaJikiKurikoshiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaJikiKurikoshiSagaku
        '
        Me.txtSonotaJikiKurikoshiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaJikiKurikoshiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaJikiKurikoshiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSonotaJikiKurikoshiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaJikiKurikoshiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJikiKurikoshiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaJikiKurikoshiSagaku.Location = New System.Drawing.Point(557, 400)
        Me.txtSonotaJikiKurikoshiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaJikiKurikoshiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaJikiKurikoshiSagaku.Name = "txtSonotaJikiKurikoshiSagaku"
        Me.txtSonotaJikiKurikoshiSagaku.ReadOnly = True
        Me.txtSonotaJikiKurikoshiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaJikiKurikoshiSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaJikiKurikoshiSagaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Inside], 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiSagaku.TabIndex = 69
        Me.txtSonotaJikiKurikoshiSagaku.TabStop = False
        Me.txtSonotaJikiKurikoshiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaJikiKurikoshiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaJikiKurikoshiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiJikiKurikoshiKingaku
        '
        Me.txtSonotaZenkiJikiKurikoshiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaZenkiJikiKurikoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiJikiKurikoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSonotaZenkiJikiKurikoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiJikiKurikoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Location = New System.Drawing.Point(402, 400)
        Me.txtSonotaZenkiJikiKurikoshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiJikiKurikoshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Name = "txtSonotaZenkiJikiKurikoshiKingaku"
        Me.txtSonotaZenkiJikiKurikoshiKingaku.ReadOnly = True
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Inside], 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiJikiKurikoshiKingaku.TabIndex = 68
        Me.txtSonotaZenkiJikiKurikoshiKingaku.TabStop = False
        Me.txtSonotaZenkiJikiKurikoshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZenkiJikiKurikoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZenkiJikiKurikoshiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaTokiJikiKurikoshiKingaku
        '
        Me.txtSonotaTokiJikiKurikoshiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaTokiJikiKurikoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiJikiKurikoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSonotaTokiJikiKurikoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiJikiKurikoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiJikiKurikoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiJikiKurikoshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiJikiKurikoshiKingaku.Location = New System.Drawing.Point(247, 400)
        Me.txtSonotaTokiJikiKurikoshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiJikiKurikoshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiJikiKurikoshiKingaku.Name = "txtSonotaTokiJikiKurikoshiKingaku"
        Me.txtSonotaTokiJikiKurikoshiKingaku.ReadOnly = True
        Me.txtSonotaTokiJikiKurikoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokiJikiKurikoshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiJikiKurikoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Inside], 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiJikiKurikoshiKingaku.TabIndex = 67
        Me.txtSonotaTokiJikiKurikoshiKingaku.TabStop = False
        Me.txtSonotaTokiJikiKurikoshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokiJikiKurikoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaTokiJikiKurikoshiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaSonotaNiniTsumitateZenkihi
        '
        Me.txtSonotaSonotaNiniTsumitateZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaSonotaNiniTsumitateZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaSonotaNiniTsumitateZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSonotaSonotaNiniTsumitateZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaSonotaNiniTsumitateZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Inside], False, GrapeCity.Win.Input.Visibility.[Always], System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Location = New System.Drawing.Point(712, 371)
        Me.txtSonotaSonotaNiniTsumitateZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaSonotaNiniTsumitateZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaSonotaNiniTsumitateZenkihi.Name = "txtSonotaSonotaNiniTsumitateZenkihi"
        Me.txtSonotaSonotaNiniTsumitateZenkihi.ReadOnly = True

        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
    End Sub

End Class
