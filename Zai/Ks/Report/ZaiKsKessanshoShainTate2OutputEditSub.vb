' Declares the layout of a GrapeCity ActiveReports section report with a single Detail section
' holding labels, ruled lines and text boxes for a table of amounts. The Detail field is
' WithEvents, so methods of this class can handle its events through Handles clauses. The amount
' boxes form a grid addressed by column letter and row number, and a few free-standing text boxes
' carry heading values. The constants fix the text-spreading settings and font sizes used with
' those controls. Every control field is Nothing until it is assigned, so nothing may read a field
' before the layout objects are created.
Imports Framework.Report.Engine

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Imports Framework.Data
Imports Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Partial Public Class ZaiKsKessanshoShainTate2OutputEditSub
    Inherits ZaiFwAREditBase

#Region " Code Factory Fields "

    '''////////////////////////////////////////////////////////////////
    ''' <summary>
    ''' セクションの宣言
    ''' </summary>
    '''////////////////////////////////////////////////////////////////
    Private WithEvents Detail As Detail

    '''////////////////////////////////////////////////////////////////
    ''' <summary>
    ''' レイアウト コントロールの宣言
    ''' </summary>
    '''////////////////////////////////////////////////////////////////
    Private lblTokiHendogaku As Label
    ''' <summary>
    ''' FromJigyoNendo, KomonsakiName and the other TextBox fields, unlike the Label fields, can
    ''' take a DataField or have their Text set at run time. Values that change from one printout to
    ''' the next belong in TextBox fields, while fixed captions are Labels.
    ''' </summary>
    Private FromJigyoNendo As TextBox
    Private KomonsakiName As TextBox
    ''' <summary>
    ''' This field is named Line, the same as its type. Inside this class an unqualified Line in an
    ''' expression refers to this one control, not to the Line type.
    ''' </summary>
    Private Line As Line
    Private Line1 As Line
    Private Line7 As Line
    ''' <summary>
    ''' The lbl fields from here to lblTokihendogakuTotal2 are all typed Label. Text assigned to
    ''' them is shown exactly as set, with no data binding or output format applied.
    ''' </summary>
    Private lblKabunushiShihon As Label
    Private Line10 As Line
    Private Line11 As Line
    Private Line12 As Line
    Private Line13 As Line
    Private Line14 As Line
    Private lblShihonJoyokin As Label
    Private lblSonotaShihonJoyokin As Label
    Private lblShihonkin As Label
    Private Line15 As Line
    Private Line16 As Line
    Private Line17 As Line
    Private Line18 As Line
    Private Line19 As Line
    Private Line22 As Line
    Private Line23 As Line
    Private Line25 As Line
    Private Line26 As Line
    Private lblShohonJunbikin As Label
    Private lblShihonJoyoTotal As Label
    Private lblRiekiJunbikin As Label
    Private lblRiekiJoyokin As Label
    Private lblSonotaRiekiJoyokin As Label
    Private lblKurikoshiRieki As Label
    Private lblRiekiJoyoTotal As Label
    Private lblKabunushiShihonTotal As Label
    Private lblHyokaKansanSagaku As Label
    Private lblSonotaYuken1 As Label
    Private lblSonotaYuken2 As Label
    Private lblKurinobeHejjiSoneki As Label
    Private lblHyokaTotal As Label
    Private lblJun As Label
    ''' <summary>
    ''' lblZenkimatsuZandaka, lblShinkabuHakko and the labels after it through lblTokimatsuZandaka
    ''' are separate objects from the column captions above. Renaming one does not rename any amount
    ''' box it visually lines up with.
    ''' </summary>
    Private lblZenkimatsuZandaka As Label
    Private Line31 As Line
    Private lblShinkabuHakko As Label
    Private lblJoyokinHaito As Label
    Private lblJikoKabushiki1 As Label
    Private lblJikoKabushiki2 As Label
    Private lblKabunushiShihonIgai1 As Label
    Private lblKabunushiShihonIgai2 As Label
    Private lblKabunushiShihonIgai3 As Label
    Private lblTokihendogakuTotal1 As Label
    Private lblTokimatsuZandaka As Label
    ''' <summary>
    ''' Labels that share a stem and differ only by a trailing digit, such as lblJikoKabushiki1 and
    ''' 2 or lblKabunushiShihonIgai1 to 3, are independent controls. Each one must be positioned and
    ''' filled on its own.
    ''' </summary>
    Private lblTokihendogakuTotal2 As Label
    ''' <summary>
    ''' Declaration order does not decide where a box prints; each control's own position does.
    ''' RowName2 and KingakuE1 come before RowName1 and KingakuA1 with no effect on the layout.
    ''' </summary>
    Private RowName2 As TextBox
    Private KingakuE1 As TextBox
    Private RowName1 As TextBox
    ''' <summary>
    ''' Amount box names follow one pattern: a column letter from A to H, then a row number. Every
    ''' row declared here has all eight columns, A through H.
    ''' </summary>
    Private KingakuA1 As TextBox
    ''' <summary>
    ''' Any code that finds an amount box by building its name from a column letter and row number
    ''' depends on this pattern holding exactly. Renaming or dropping one box makes that lookup miss
    ''' it.
    ''' </summary>
    Private KingakuB1 As TextBox
    Private KingakuC1 As TextBox
    Private KingakuD1 As TextBox
    Private KingakuF1 As TextBox
    Private KingakuG1 As TextBox
    Private KingakuH1 As TextBox
    ''' <summary>
    ''' From row 2 onward each row is declared in column order A to H. Only row 1 differs, because
    ''' its E box is declared above RowName1.
    ''' </summary>
    Private KingakuA2 As TextBox
    Private KingakuB2 As TextBox
    Private KingakuC2 As TextBox
    Private KingakuD2 As TextBox
    Private KingakuE2 As TextBox
    Private KingakuF2 As TextBox
    Private KingakuG2 As TextBox
    Private KingakuH2 As TextBox
    Private KingakuA3 As TextBox
    Private KingakuB3 As TextBox
    Private KingakuC3 As TextBox
    Private KingakuD3 As TextBox
    Private KingakuE3 As TextBox
    Private KingakuF3 As TextBox
    Private KingakuG3 As TextBox
    Private KingakuH3 As TextBox
    Private KingakuA4 As TextBox
    Private KingakuB4 As TextBox
    Private KingakuC4 As TextBox
    Private KingakuD4 As TextBox
    Private KingakuE4 As TextBox
    Private KingakuF4 As TextBox
    Private KingakuG4 As TextBox
    Private KingakuH4 As TextBox
    Private KingakuA5 As TextBox
    Private KingakuB5 As TextBox
    Private KingakuC5 As TextBox
    Private KingakuD5 As TextBox
    Private KingakuE5 As TextBox
    Private KingakuF5 As TextBox
    Private KingakuG5 As TextBox
    Private KingakuH5 As TextBox
    Private KingakuA6 As TextBox
    Private KingakuB6 As TextBox
    Private KingakuC6 As TextBox
    Private KingakuD6 As TextBox
    Private KingakuE6 As TextBox
    Private KingakuF6 As TextBox
    Private KingakuG6 As TextBox
    Private KingakuH6 As TextBox
    Private KingakuA7 As TextBox
    Private KingakuB7 As TextBox
    Private KingakuC7 As TextBox
    Private KingakuD7 As TextBox
    Private KingakuE7 As TextBox
    Private KingakuF7 As TextBox
    Private KingakuG7 As TextBox
    Private KingakuH7 As TextBox
    Private KingakuA8 As TextBox
    Private KingakuB8 As TextBox
    Private KingakuC8 As TextBox
    Private KingakuD8 As TextBox
    Private KingakuE8 As TextBox
    Private KingakuF8 As TextBox
    Private KingakuG8 As TextBox
    Private KingakuH8 As TextBox
    Private KingakuA9 As TextBox
    Private KingakuB9 As TextBox
    Private KingakuC9 As TextBox
    Private KingakuD9 As TextBox
    Private KingakuE9 As TextBox
    Private KingakuF9 As TextBox
    Private KingakuG9 As TextBox
    Private KingakuH9 As TextBox
    ''' <summary>
    ''' Row numbers jump from 9 to 11, and later from 14 to 16. No amount box is declared for row 10
    ''' or row 15, so a name built from either of those row numbers matches no field in this class.
    ''' </summary>
    Private KingakuA11 As TextBox
    Private KingakuB11 As TextBox
    Private KingakuC11 As TextBox
    Private KingakuD11 As TextBox
    Private KingakuE11 As TextBox
    Private KingakuF11 As TextBox
    Private KingakuG11 As TextBox
    Private KingakuH11 As TextBox
    Private KingakuA12 As TextBox
    Private KingakuB12 As TextBox
    Private KingakuC12 As TextBox
    Private KingakuD12 As TextBox
    Private KingakuE12 As TextBox
    Private KingakuF12 As TextBox
    Private KingakuG12 As TextBox
    Private KingakuH12 As TextBox
    Private KingakuA13 As TextBox
    Private KingakuB13 As TextBox
    Private KingakuC13 As TextBox
    Private KingakuD13 As TextBox
    Private KingakuE13 As TextBox
    Private KingakuF13 As TextBox
    Private KingakuG13 As TextBox
    Private KingakuH13 As TextBox
    Private KingakuA14 As TextBox
    Private KingakuB14 As TextBox
    Private KingakuC14 As TextBox
    Private KingakuD14 As TextBox
    Private KingakuE14 As TextBox
    Private KingakuF14 As TextBox
    Private KingakuG14 As TextBox
    Private KingakuH14 As TextBox
    ''' <summary>
    ''' Rows 1 to 9, 11 to 14 and 16 make 9 + 4 + 1 = 14 rows. At eight columns each, that gives 112
    ''' amount boxes in all, from KingakuA1 to KingakuH16.
    ''' </summary>
    Private KingakuA16 As TextBox
    Private KingakuB16 As TextBox
    Private KingakuC16 As TextBox
    Private KingakuD16 As TextBox
    Private KingakuE16 As TextBox
    Private KingakuF16 As TextBox
    Private KingakuG16 As TextBox
    Private KingakuH16 As TextBox
    ''' <summary>
    ''' Title, ToJigyoNendo, Tanni and TokiJunriekiName are TextBoxes outside the amount grid. They
    ''' follow no letter-and-row naming, so any code must refer to them by their own names.
    ''' </summary>
    Private Title As TextBox
    Private lblVersion_1_0_0 As Label
    Private ToJigyoNendo As TextBox
    Private Tanni As TextBox
    Private TokiJunriekiName As TextBox
    ''' <summary>
    ''' These Line fields are declared after the text boxes but draw wherever their own coordinates
    ''' place them. Lines with consecutive numbers need not be adjacent on the page.
    ''' </summary>
    Private Line2 As Line
    Private Line32 As Line
    Private Line33 As Line
    Private Line3 As Line
    Private Line30 As Line
    Private Line29 As Line
    Private Line28 As Line
    Private Line27 As Line
    Private Line6 As Line
    Private Line5 As Line
    Private Line4 As Line
    Private Line8 As Line
    Private Line9 As Line
    Private Line21 As Line

#End Region

#Region " Members "

    ''' <summary>
    ''' Like every reference-type field, this starts as Nothing. It has to be set before any member
    ''' reads from it.
    ''' </summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData

    '''-----------------------------------------------------
    ''' <summary>
    ''' キントウ配付枚数は１枚固定とする
    ''' </summary>
    '''-----------------------------------------------------
    Private Const KintouWaritukeCount As Integer = 1

    '''-----------------------------------------------------
    ''' <summary>
    ''' キントウ配付文字数は30文字とする
    ''' </summary>
    '''-----------------------------------------------------
    Private Const KintouWaritukeLength As Integer = 30

    '''-----------------------------------------------------
    ''' <summary>
    ''' キントウ配付文字サイズは5.3とする
    ''' </summary>
    '''-----------------------------------------------------
    Private Const KintouWaritukeFontSize As Single = 5.3F

    '''-----------------------------------------------------
    ''' <summary>
    ''' デフォルトのフォントサイズは9とする
    ''' </summary>
    '''-----------------------------------------------------
    Private Const DefaultFontSize As Single = 9.0F

    ''' <summary>
    ''' MaxLength is a Const, so the value 19 is fixed at compile time and substituted wherever the
    ''' name is used. Alongside the constants above, the spread-text font is 5.3 / 9, about 0.59 of
    ''' the default size.
    ''' </summary>
    Private Const MaxLength As Integer = 19

#End Region

End Class
