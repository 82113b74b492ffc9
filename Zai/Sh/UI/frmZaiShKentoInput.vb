' Declares the controls, constants and screen-level state of the 検討入力 consumption-tax review input
' form, a partial class derived from FormBase. Every control is a Friend WithEvents field, so any
' method in this class can bind to its events with a Handles clause, and renaming a field breaks
' that binding. Many editors share a numeric suffix from 1 to 4, matching the four Integer
' counters Kisu1 to Kisu4. Three string codes, "0", "1" and "2", stand for the exempt, simplified
' and standard taxation cases named in the class's own comments. Two exclusion parameter fields
' are Protected, so derived forms can read and set them.
Imports Framework.Library.Attribute.BaseFormClass.BaseGrid
Imports Framework.Library.Attribute.BaseGridClass
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Fw2.UI

''' <summary>
''' 【Screen】ZaiShKentoInput - 検討入力
''' </summary>
Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexFunctionControl1 As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl                              '機能コントロール
    Friend WithEvents JalnorexStatusBar1 As Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar                                          'ステータスバー
    Friend WithEvents JalnorexHeaderControl1 As Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl                                  'ヘッダー
    ''' <summary>
    ''' The guide group box and its label are separate fields, so changing the guide text means
    ''' setting lblKoteiGuide rather than the box.
    ''' </summary>
    Friend WithEvents gpbKoteiGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every control here it is WithEvents, so a Click handler attaches through Handles
    ''' btnAffirmation.Click and stops firing if the field is renamed.
    ''' </summary>
    Friend WithEvents btnAffirmation As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    ''' <summary>
    ''' Spreadsheet-style grid from the imported GrapeCity ElTabelle library, the only WorkBook
    ''' field declared in this class.
    ''' </summary>
    Friend WithEvents WorkBook2 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexDateTimeEditor1 As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor
    ''' <summary>
    ''' These generically numbered labels and lines give no hint of their purpose, so identify one
    ''' by its place on the form before reusing or renaming it.
    ''' </summary>
    Friend WithEvents JalnorexLabel19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel74 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Numbered panels, like the numbered labels, carry no meaning in their names.
    ''' </summary>
    Friend WithEvents JalnorexPanel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel3 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel4 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel5 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLabel54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel67 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel75 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel76 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel77 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel78 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel79 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel80 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel6 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Label and panel pair whose names share the KentouInfo part, unlike the generically numbered
    ''' panels above.
    ''' </summary>
    Friend WithEvents lblKentouInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKentouInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The Kani and Honsoku tax amount editors each run from suffix 1 to 4, the same suffixes used
    ''' by txtKi and txtTokkiJiko.
    ''' </summary>
    Friend WithEvents txtZeigakuKani1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSetsubiToshi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Multi-line text editor, unlike the numeric editors around it, so its value is text rather
    ''' than a number.
    ''' </summary>
    Friend WithEvents txtTokkiJiko1 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    ''' <summary>
    ''' Declared from 4 down to 1; declaration order has no effect on tab order, which Windows Forms
    ''' takes from each control's TabIndex.
    ''' </summary>
    Friend WithEvents txtKi4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKi3 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaribaraiShz1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSetsubiToshi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShire1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariukeShz1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriage1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Five check editors, all with suffix 1, numbered from Dai1shu to Dai5shu by the middle of
    ''' their names.
    ''' </summary>
    Friend WithEvents chkDai5shu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai4shu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai3shu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai2shu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai1shu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblZeigakuKani As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokunen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTonen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZennen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenzennen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokkiJiko As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuHonsoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariBaraiShz As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariukeShz As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriage As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGyoshuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblItaru As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblJi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Three radio buttons with suffix 1, named Kani, Menzei and Honsoku like the three taxation
    ''' code constants declared below.
    ''' </summary>
    Friend WithEvents optKani1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMenzei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHonsoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKazeiShire As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHanteiInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Heading labels for the current-year and judgement sections of the screen.
    ''' </summary>
    Friend WithEvents lblHonnendoInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtZeigakuKani4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuKani3 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku3 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuKani2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokkiJiko3 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtTokkiJiko4 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtTokkiJiko2 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKaribaraiShz4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

    '3.2 定数

    Private Const ShzKazeiJigyoshaSentakuTodokedesho As String = "消費税課税事業者選択届出書"
    ''' <summary>
    ''' Japanese titles of the consumption tax election notifications; each Hutekiyo constant is its
    ''' partner's title with 不適用 inserted before 届出書.
    ''' </summary>
    Private Const ShzKazeiJigyoshaSentakuHutekiyoTodokedesho As String = "消費税課税事業者選択不適用届出書"
    Private Const ShzKaniKazeiSeidoSentakuTodokedesho As String = "消費税簡易課税制度選択届出書"
    Private Const ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho As String = "消費税簡易課税制度選択不適用届出書"
    ''' <summary>
    ''' 適用 is a substring of 不適用, so a check such as text.Contains(Tekiyo) is true for both
    ''' constants; compare for equality when the two must be told apart.
    ''' </summary>
    Private Const Tekiyo As String = "適用"
    Private Const Hutekiyo As String = "不適用"
    ''' <summary>
    ''' Identifier string for a message, not the text shown to the user.
    ''' </summary>
    Private Const ShzCfmMsgID As String = "Shz_Con_DataUpdate"
    ''' <summary>
    ''' Caption for the F9 key, written in half-width katakana; a full-width spelling would be a
    ''' different string and would not compare equal.
    ''' </summary>
    Private Const F9KeyString As String = "ﾃﾞｰﾀ引用"

    '2015.12.08 2-11-05_詳細連携 start

    '免税事業者
    Private Const Menzei As String = "0"

    '簡易課税
    Private Const KaniKazei As String = "1"

    '本則課税
    Private Const HonzokuKazei As String = "2"

    '2015.12.08 2-11(2-11-05)_詳細連携 end

    '3.3 変数

    '課税期間数
    Private Kisu1 As Integer
    ''' <summary>
    ''' Kisu1 to Kisu4 are Integer fields, so each reads 0 until assigned, one counter for each of
    ''' the suffixes 1 to 4.
    ''' </summary>
    Private Kisu2 As Integer
    Private Kisu3 As Integer
    Private Kisu4 As Integer

    '消費税システムの稼動の有無
    Private IsUseShzSystem As Boolean
#Region "排他管理関連"

    '排他フラグ

    ''' <summary>排他パラメータ</summary>
    ''' <value>排他パラメータ</value>
    ''' <returns>排他パラメータ</returns>
    ''' <remarks> by 候補番号510  
    ''' </remarks>
    Protected exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>消費税排他パラメータ</summary>
    ''' <value>排他パラメータ</value>
    ''' <returns>排他パラメータ</returns>
    ''' <remarks> by 候補番号510  
    ''' </remarks>
    Protected exShzParam As ExclusionResultData.ExclusionParameters
#End Region

End Class
