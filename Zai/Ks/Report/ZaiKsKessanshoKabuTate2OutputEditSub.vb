' Declares the controls of one GrapeCity ActiveReports section-report page, a result-data field
' and a set of layout constants, as a Partial class that derives from ZaiFwAREditBase. There are
' no methods here. The fields are bare references, none created with New, so each is Nothing until
' something assigns it, and any code that sets a Text, Font or position must run after that
' assignment. The controls are one Detail section, Label headings, a few stand-alone TextBox
' fields, 128 lettered and numbered Kingaku boxes with two RowName boxes, and Line controls.
' Everything is Private, so only members of this class, in any of its partial files, can reach
' these fields.
Partial Public Class ZaiKsKessanshoKabuTate2OutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

#Region "デザイナによって宣言されたコントロール"
	''' <summary>
	''' These fields are the page's layout controls, declared by the designer. If you hand-edit a
	''' name or type here, update every place the layout refers to that control to match. Detail is
	''' declared WithEvents so that a Handles clause anywhere in this partial class can bind to the
	''' section's events; removing WithEvents turns any such clause into a compile error.
	''' </summary>
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	''' <summary>
	''' Controls with the lbl prefix are Labels that hold headings and row captions. The amounts are
	''' shown in the Kingaku text boxes instead.
	''' </summary>
	Private lblTokiHendogaku As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' FromJigyoNendo is a TextBox, not a Label, so it has the TextBox members rather than the
	''' Label ones. Its companion ToJigyoNendo is declared near the end of this region, far from
	''' here, so search by name when changing the two together.
	''' </summary>
	Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' KomonsakiName holds only a reference and starts as Nothing. Setting its Text before the
	''' control is assigned throws a NullReferenceException rather than leaving the box blank.
	''' </summary>
	Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' There are 34 Line controls, named Line and Line1 to Line33. They are declared out of numeric
	''' order (Line7 comes before Line2), so find a line by its name rather than by its place in
	''' this list.
	''' </summary>
	Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
	''' <summary>
	''' This is the first Label in the list that is interleaved with the Line fields. The lbl fields
	''' are scattered among the Lines rather than grouped, so their place in this list says nothing
	''' about where they sit on the page.
	''' </summary>
	Private lblKabunushiShihon As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
	''' <summary>
	''' lblShihonJoyokin, lblSonotaShihonJoyokin and lblShihonkin share a common stem but are three
	''' independent fields. Renaming one does not rename the others, and each reference must match
	''' its exact name.
	''' </summary>
	Private lblShihonJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblSonotaShihonJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblShihonkin As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
	''' <summary>
	''' The field is spelled lblShohonJunbikin, with Shohon, while neighbouring fields use Shihon. A
	''' reference typed with Shihon here names no field and will not compile.
	''' </summary>
	Private lblShohonJunbikin As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblShihonJoyoTotal As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblRiekiJunbikin As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblRiekiJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblSonotaRiekiJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblKurikoshiRieki As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblRiekiJoyoTotal As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' lblJikoKabushiki has no suffix, and lblJikoKabushiki1 and lblJikoKabushiki2 are declared
	''' further down. That makes three distinct Labels, and any change that is meant to apply to all
	''' three has to touch each one.
	''' </summary>
	Private lblJikoKabushiki As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblKabunushiShihonTotal As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblHyokaKansanSagaku As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' lblSonotaYuken1 and lblSonotaYuken2 come only in numbered form. No field is named
	''' lblSonotaYuken without a digit.
	''' </summary>
	Private lblSonotaYuken1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblSonotaYuken2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblKurinobeHejjiSoneki As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblHyokaTotal As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblShinkabuYoyakuken As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' lblJun is kept under its short name as it stands. Like every Label here, it starts as
	''' Nothing until assigned.
	''' </summary>
	Private lblJun As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblZenkimatsuZandaka As GrapeCity.ActiveReports.SectionReportModel.Label
	Private Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private lblShinkabuHakko As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblJoyokinHaito As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblJikoKabushiki1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblJikoKabushiki2 As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' lblKabunushiShihonIgai1 to lblKabunushiShihonIgai3 are three numbered Labels with no
	''' unnumbered partner. This differs from lblJikoKabushiki, which has both forms.
	''' </summary>
	Private lblKabunushiShihonIgai1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblKabunushiShihonIgai2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblKabunushiShihonIgai3 As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' This field writes Tokihendogaku with a lower-case h, while lblTokiHendogaku above uses an
	''' upper-case H. Visual Basic identifiers ignore case, so a new field named lblTokihendogaku
	''' would collide with lblTokiHendogaku and fail to compile. The Total1 and Total2 suffixes keep
	''' these two fields distinct.
	''' </summary>
	Private lblTokihendogakuTotal1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblTokimatsuZandaka As GrapeCity.ActiveReports.SectionReportModel.Label
	Private lblTokihendogakuTotal2 As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' RowName2 is declared before RowName1. They are the only two RowName boxes, and both are
	''' TextBoxes, like the Kingaku boxes they are declared next to.
	''' </summary>
	Private RowName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' The Kingaku text boxes form a complete grid with letters A to H and numbers 1 to 16, giving
	''' 8 × 16 = 128 boxes. Each letter-number pair is declared exactly once, so code that builds a
	''' control name from a letter and a number can rely on every pair existing. The declarations
	''' are not in strict order: E1 and the RowName boxes come before A1.
	''' </summary>
	Private KingakuE1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private RowName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' From row 2 onward, each number's eight boxes are declared together in letter order from A to
	''' H. For example, KingakuA5 through KingakuH5 form one block, which is the quickest place to
	''' look when checking that a row is whole.
	''' </summary>
	Private KingakuA2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuA15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' Row 16 is the last row. With eight letters per row, 16 rows give all 128 boxes. A name built
	''' for row 17, or for a letter after H, matches no field.
	''' </summary>
	Private KingakuA16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuB16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuC16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuD16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuE16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuF16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuG16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private KingakuH16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' Title is a TextBox declared after the Kingaku boxes rather than with the other stand-alone
	''' TextBoxes near the top. Like every field here, it is Nothing until assigned.
	''' </summary>
	Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' The digits and underscores in lblVersion_1_0_10 are simply part of the identifier. Renaming
	''' the field does not change what the Label shows, because that comes from its Text property,
	''' not from the field name.
	''' </summary>
	Private lblVersion_1_0_10 As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' ToJigyoNendo pairs with FromJigyoNendo, which is declared near the top of the region. Both
	''' are TextBoxes.
	''' </summary>
	Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' Tanni and TokiJunriekiName are further stand-alone TextBoxes. They are separate from the
	''' Kingaku boxes, so anything that walks the Kingaku names does not reach them.
	''' </summary>
	Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private TokiJunriekiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' The remaining Lines are declared after the text controls in the order Line2, Line32, Line33,
	''' Line3, Line30 down to Line27, Line6 down to Line4, Line8, Line9 and Line21. Line21 is
	''' separated from Line20 and Line22, which are declared with the earlier Lines.
	''' </summary>
	Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
#End Region

	''' <summary>
	''' This holds the result data for this page. As a field it keeps its type's default value until
	''' something assigns it, so any read must come after the assignment.
	''' </summary>
	Private m_CustomInfo As Jalnorex.Ixvorio.Zai.Ks.Data.ZaiKsKessanshoResultData

	''' <summary>
	''' These are Private Const values. They are fixed at compile time and visible in every partial
	''' file of this class but nowhere outside it. A change takes effect only after a rebuild.
	''' </summary>
	Private Const KintouWaritukeCount As Integer = 1
	''' <summary>
	''' KintouWaritukeCount (1) and KintouWaritukeLength (30) are Integer constants. They compare
	''' directly with Integer values such as String.Length without any conversion. For a
	''' 30-character string, Length = KintouWaritukeLength is True, and for 31 characters Length
	''' &gt; KintouWaritukeLength is True.
	''' </summary>
	Private Const KintouWaritukeLength As Integer = 30
    ''' <summary>
    ''' KintouWaritukeFontSize is 5.3 against DefaultFontSize 9.0, which is about 59 percent of the
    ''' default (5.3 / 9.0 ≈ 0.589). The F suffix makes each literal a Single, matching the declared
    ''' type.
    ''' </summary>
    Private Const KintouWaritukeFontSize As Single = 5.3F
    ''' <summary>
    ''' DefaultFontSize is 9.0, the larger of the two font-size constants. Both are exact
    ''' compile-time Single values, so switching a control from 5.3 back to DefaultFontSize restores
    ''' exactly 9.0, with no drift from arithmetic.
    ''' </summary>
    Private Const DefaultFontSize As Single = 9.0F
    ''' <summary>
    ''' MaxLength (19) and KintouWaritukeLength (30) are separate constants. Changing one does not
    ''' adjust the other.
    ''' </summary>
    Private Const MaxLength As Integer = 19

End Class
