Partial Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlHyoshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.uclTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtRiekiKurikoshiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKurikoshiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiKurikoshiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiKurikoshiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKurikoshiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtRiekiSonotaNiniTsumitateZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiSonotaNiniTsumitateSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiSonotaNiniTsumitateKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiSonotaNiniTsumitateKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiSonotaNiniTsumitateName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiBettoTsumitateZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiBettoTsumitateSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiBettoTsumitateKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiBettoTsumitateKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiBettoTsumitateName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiTaishokuKyufuZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTaishokuKyufuSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiTaishokuKyufuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiTaishokuKyufuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTaishokuKyufuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiHaitoJunbiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiHaitoJunbiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiHaitoJunbiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiHaitoJunbiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiHaitoJunbiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiAsshukuKanjoZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiAsshukuKanjoSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiAsshukuKanjoKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiAsshukuKanjoKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiAsshukuKanjoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiKaikaeShisanZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaikaeShisanSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiKaikaeShisanKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiKaikaeShisanKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaikaeShisanName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiKoteiShisanZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKoteiShisanSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiKoteiShisanKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiKoteiShisanKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKoteiShisanName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiTokuShokyakuZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokuShokyakuSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiTokuShokyakuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiTokuShokyakuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokuShokyakuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiKaigaiToshiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaigaiToshiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiKaigaiToshiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiKaigaiToshiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaigaiToshiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiNiniTsumitateZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiNiniTsumitateSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiNiniTsumitateKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiNiniTsumitateKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiNiniTsumitateName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiYakuinShoyoZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiYakuinShoyoSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiYakuinShoyoKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiYakuinShoyoKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiYakuinShoyoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiRiekiJunbiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiRiekiJunbiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiRiekiJunbiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiRiekiJunbiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiRiekiJunbiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiBunshoNaiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiTotalZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTotalSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiTotalKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiTotalKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTotalName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiBettoTsumitateTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiBettoTsumitateTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiBettoTsumitateTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTaishokuKyufuTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTaishokuKyufuTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiHaitoJunbiTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiHaitoJunbiTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiHaitoJunbiTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiAsshukuKanjoTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiAsshukuKanjoTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiKaikaeShisanTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaikaeShisanTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaikaeShisanTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiKoteiShisanTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKoteiShisanTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKoteiShisanTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiTokuShokyakuTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokuShokyakuTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokuShokyakuTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiKaigaiToshiTorikuzushiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaigaiToshiTorikuzushiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiKaigaiToshiTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiNiniTsumitateTorikuzushiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtRiekiMishobunRiekiZenkihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiMishobunRiekiSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiZenkiMishobunRiekiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiMishobunRiekiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtRiekiTokiMishobunRiekiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.lblZenkihi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZenkihi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZenkihiZogengaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZenkiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.line07 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line06 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line05 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line03 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line09 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line08 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line04 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line02 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.line01 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclZenkiKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlZenkiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optZenkidogetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optZenkimatsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlHyoshi.SuspendLayout()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKurikoshiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKurikoshiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKurikoshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSonotaNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSonotaNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiYakuinShoyoZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiYakuinShoyoSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiYakuinShoyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiRiekiJunbiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiRiekiJunbiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiRiekiJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBunshoNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTotalZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTotalSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiTotalKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiTotalKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTotalName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiMishobunRiekiZenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiMishobunRiekiSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiZenkiMishobunRiekiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiMishobunRiekiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiMishobunRiekiName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZenkiKingaku.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 3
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
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "利益金処分計算書の作成"
        '
        'pnlHyoshi
        '
        Me.pnlHyoshi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHyoshi.AutoScroll = True
        Me.pnlHyoshi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoshi.Controls.Add(Me.txtTitle)
        Me.pnlHyoshi.Controls.Add(Me.uclTitle)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKurikoshiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKurikoshiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiKurikoshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiKurikoshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKurikoshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiSonotaNiniTsumitateZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiSonotaNiniTsumitateSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiSonotaNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiSonotaNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiSonotaNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiBettoTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiBettoTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiTaishokuKyufuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiTaishokuKyufuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiHaitoJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiHaitoJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiAsshukuKanjoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiAsshukuKanjoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiKaikaeShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiKaikaeShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiKoteiShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiKoteiShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiTokuShokyakuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiTokuShokyakuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiKaigaiToshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiKaigaiToshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiYakuinShoyoZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiYakuinShoyoSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiYakuinShoyoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiYakuinShoyoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiYakuinShoyoName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiRiekiJunbiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiRiekiJunbiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiRiekiJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiRiekiJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiRiekiJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBunshoNaiyo)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTotalZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTotalSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiTotalKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiTotalKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTotalName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiTorikuzushiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiTorikuzushiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiMishobunRiekiZenkihi)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiMishobunRiekiSagaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiZenkiMishobunRiekiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiMishobunRiekiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiMishobunRiekiName)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkihi2)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkihi1)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkihiZogengaku)
        Me.pnlHyoshi.Controls.Add(Me.lblZenkiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.lblTokiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.lblKamoku)
        Me.pnlHyoshi.Controls.Add(Me.line07)
        Me.pnlHyoshi.Controls.Add(Me.line06)
        Me.pnlHyoshi.Controls.Add(Me.line05)
        Me.pnlHyoshi.Controls.Add(Me.line03)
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
        'txtTitle
        '
        Me.txtTitle.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle.Location = New System.Drawing.Point(320, 6)
        Me.txtTitle.MaxLength = 26
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdvanceNextField, GrapeCity.Win.Input.KeyActions.AdvancePreviousField})
        Me.txtTitle.Size = New System.Drawing.Size(220, 24)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.Text = "比較利益金処分計算書"
        Me.txtTitle.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclTitle
        '
        Me.uclTitle.Location = New System.Drawing.Point(210, 6)
        Me.uclTitle.Name = "uclTitle"
        Me.uclTitle.Size = New System.Drawing.Size(104, 24)
        Me.uclTitle.TabIndex = 0
        Me.uclTitle.TabStop = False
        Me.uclTitle.Text = "タイトル"
        '
        'txtRiekiKurikoshiZenkihi
        '
        Me.txtRiekiKurikoshiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKurikoshiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtRiekiKurikoshiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayText
        Me.txtRiekiKurikoshiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKurikoshiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKurikoshiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKurikoshiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtRiekiKurikoshiZenkihi.Location = New System.Drawing.Point(712, 654)
        Me.txtRiekiKurikoshiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtRiekiKurikoshiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtRiekiKurikoshiZenkihi.Name = "txtRiekiKurikoshiZenkihi"
        Me.txtRiekiKurikoshiZenkihi.ReadOnly = True
        Me.txtRiekiKurikoshiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.AdvanceNextField, GrapeCity.Win.Input.KeyActions.AdvancePreviousField})
        Me.txtRiekiKurikoshiZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtRiekiKurikoshiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKurikoshiZenkihi.TabIndex = 118
        Me.txtRiekiKurikoshiZenkihi.TabStop = False
        Me.txtRiekiKurikoshiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiKurikoshiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiKurikoshiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtRiekiKurikoshiSagaku
        '
        Me.txtRiekiKurikoshiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiKurikoshiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKurikoshiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayText
        Me.txtRiekiKurikoshiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKurikoshiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKurikoshiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKurikoshiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKurikoshiSagaku.Location = New System.Drawing.Point(557, 654)
        Me.txtRiekiKurikoshiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKurikoshiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKurikoshiSagaku.Name = "txtRiekiKurikoshiSagaku"
        Me.txtRiekiKurikoshiSagaku.ReadOnly = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub
End Class
