' Declares the controls and page state for a tree page that shows a statement as rows. Each row
' has an item name beside numeric editors for a Toki amount, a Zenki amount, a Sagaku value and a
' Zenkihi value. The page also has title controls, heading labels, ruling lines and a panel with
' two radio buttons. Every control is a Friend WithEvents field, so Handles clauses in this class
' hook up whenever the field is assigned, and code elsewhere in the assembly can reach it. The
' private data members and Decimal display values start as Nothing and zero until other code of
' the class assigns them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 比較利益金処分計算書
''' </summary>
<ClassVersionAttribute("1.8.64")> _
Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to any WithEvents field here detaches its Handles-clause handlers
    ''' from the old control and attaches them to the new one. To swap a control, assign the field
    ''' rather than adding a second control beside it.
    ''' </summary>
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    ''' <summary>
    ''' lblTitle is a plain JalnorexLabel. The title value itself sits in txtTitle, a
    ''' JalnorexResultTextEditor declared further down next to uclTitle.
    ''' </summary>
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHyoshi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' This MishobunRieki row has no JalnorexTextEditor name field; its name sits in
    ''' txtRiekiTokiMishobunRiekiName. Its prior amount, difference and ratio fields are
    ''' declared further down (txtRiekiZenkiMishobunRiekiKingaku, txtRiekiMishobunRiekiSagaku,
    ''' txtRiekiMishobunRiekiZenkihi).
    ''' </summary>
    Friend WithEvents txtRiekiTokiMishobunRiekiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The item-name editors are not declared in the same order as their Kingaku, Sagaku and
    ''' Zenkihi fields. A row's fields share the item part of their names, so pair them by that part
    ''' when adding or renaming a row.
    ''' </summary>
    Friend WithEvents txtRiekiSonotaNiniTsumitateName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiBettoTsumitateName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTaishokuKyufuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiHaitoJunbiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiAsshukuKanjoName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaikaeShisanName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKoteiShisanName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTokuShokyakuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaigaiToshiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiNiniTsumitateName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiYakuinShoyoName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiRiekiJunbiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Each item from BettoTsumitate to KaigaiToshi above also has a Torikuzushi row with its own
    ''' name editor. The same item therefore appears in two rows whose fields differ only by the
    ''' Torikuzushi part of the name.
    ''' </summary>
    Friend WithEvents txtRiekiBettoTsumitateTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTaishokuKyufuTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiHaitoJunbiTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiAsshukuKanjoTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaikaeShisanTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKoteiShisanTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTokuShokyakuTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaigaiToshiTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' txtRiekiTotalName sits among the Torikuzushi names, and the NiniTsumitate Torikuzushi name
    ''' editor follows it. This list is not grouped strictly by kind.
    ''' </summary>
    Friend WithEvents txtRiekiTotalName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiNiniTsumitateTorikuzushiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' txtRiekiBunshoNaiyo is a JalnorexTextEditor with no Kingaku, Sagaku or Zenkihi field sharing
    ''' its name part among these declarations. It stands apart from the numeric rows.
    ''' </summary>
    Friend WithEvents txtRiekiBunshoNaiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' This item-name field and txtRiekiKurikoshiName are JalnorexResultTextEditor controls,
    ''' not JalnorexTextEditor like the other names. These two rows are also the only ones with
    ''' Decimal display fields in the member region (tokiMishobunRieki, zenkiMishobunRieki,
    ''' tokiKurikoshi, zenkiKurikoshi). Changing the control type changes what any code reading
    ''' this field can rely on.
    ''' </summary>
    Friend WithEvents txtRiekiTokiMishobunRiekiName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' uclTitle and uclZenkiKingaku are both ZaiFwEqualLayoutWithColon controls. The first sits
    ''' with the title controls and the second with the Zenki panel and label.
    ''' </summary>
    Friend WithEvents uclTitle As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclZenkiKingaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' pnlZenkiKingaku contains optZenkimatsu and optZenkidogetsu, the only radio buttons declared
    ''' here. It sits beside uclZenkiKingaku and lblZenkiKingaku, which share its Zenki name part.
    ''' </summary>
    Friend WithEvents pnlZenkiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optZenkimatsu As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optZenkidogetsu As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' The Zenkihi fields are JalnorexNumericEditor controls like the amount fields. They are
    ''' declared in no fixed order relative to their rows, so rows should be matched by name,
    ''' not by position in this list.
    ''' </summary>
    Friend WithEvents txtRiekiMishobunRiekiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblZenkihi1, lblZenkihi2, lblZenkihiZogengaku, lblZenkiKingaku and lblTokiKingaku are plain
    ''' labels. They share the Zenkihi, Zenki and Toki name parts used by the numeric fields.
    ''' </summary>
    Friend WithEvents lblZenkihi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkihi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkihiZogengaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The ten JalnorexLine fields, line01 to line10, are spread through this list out of numeric
    ''' order. Nothing in these declarations ties a number to a row, so find a line by its name
    ''' rather than its place.
    ''' </summary>
    Friend WithEvents line10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line09 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line08 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtRiekiMishobunRiekiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiZenkiMishobunRiekiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents line03 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblTokiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents line04 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line02 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line05 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line06 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line01 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line07 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Zenkihi fields are declared for the total row and for each Torikuzushi row from
    ''' BettoTsumitate to KaigaiToshi. They are interleaved with the Kingaku and Sagaku fields
    ''' rather than grouped by row.
    ''' </summary>
    Friend WithEvents txtRiekiTotalZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiBettoTsumitateTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTaishokuKyufuTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiHaitoJunbiTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiAsshukuKanjoTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKaikaeShisanTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKoteiShisanTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTokuShokyakuTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKaigaiToshiTorikuzushiZenkihi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtRiekiZenkiTotalKingaku and txtRiekiTokiTotalKingaku are the total row's Zenki and Toki
    ''' amount editors. They pair with txtRiekiTotalName and txtRiekiTotalZenkihi through the shared
    ''' Total name part.
    ''' </summary>
    Friend WithEvents txtRiekiZenkiTotalKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTokiTotalKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Sagaku fields in this run cover the Torikuzushi rows from TaishokuKyufu to KaigaiToshi,
    ''' in the same order as their Zenkihi fields above.
    ''' </summary>
    Friend WithEvents txtRiekiTaishokuKyufuTorikuzushiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiHaitoJunbiTorikuzushiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiAsshukuKanjoTorikuzushiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKaikaeShisanTorikuzushiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKoteiShisanTorikuzushiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTokuShokyakuTorikuzushiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKaigaiToshiTorikuzushiSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Zenki Torikuzushi Kingaku fields here run from BettoTsumitate to KoteiShisan, following
    ''' the item order used by the name editors.
    ''' </summary>
    Friend WithEvents txtRiekiZenkiBettoTsumitateTorikuzushiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiZenkiHaitoJunbiTorikuzushiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiZenkiKaikaeShisanTorikuzushiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiZenkiKoteiShisanTorikuzushiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

#Region "定数定義"
    ''' <summary>当期</summary>
    Const Toki As String = "当期"
    ''' <summary>前期</summary>
    Const Zenki As String = "前期"
    ''' <summary>前々期</summary>
    Const Zenzenki As String = "前々期"
#End Region

#Region "メンバ"
    ''' <summary>利益金処分計算書データ</summary>
    Private m_RiekikinData As ZaiKessanshoRiekikinShobunData

    ''' <summary>利益金処分計算書項目データ</summary>
    Private m_RiekikinNameData As ZaiKessanshoRiekikinShobunNameData

    ''' <summary>利益金処分計算書項目データ(原本)</summary>
    Private m_RiekikinNameGenponData As ZaiKessanshoRiekikinShobunNameGenponData

    ''' <summary>決算書データ</summary>
    Private m_KessanData As ZaiKessanshoData

    ''' <summary>出力設定様式データ</summary>
    Private m_OutputStyle As ZaiOutputStyleData

    ''' <summary>期区分1</summary>
    Private kikbn1 As Integer

    ''' <summary>期区分2</summary>
    Private kikbn2 As Integer

    ''' <summary>当期未処分利益(表示用)</summary>
    Private tokiMishobunRieki As Decimal

    ''' <summary>前期未処分利益(表示用)</summary>
    Private zenkiMishobunRieki As Decimal

    ''' <summary>当期繰越金(表示用)</summary>
    Private tokiKurikoshi As Decimal

    ''' <summary>前期繰越金(表示用)</summary>
    Private zenkiKurikoshi As Decimal

#End Region

End Class
