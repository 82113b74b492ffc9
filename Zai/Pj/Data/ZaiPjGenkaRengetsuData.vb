' Defines the input and result objects of a consecutive-month project cost run. The input takes a
' start month, integer-coded closing-entry and amount-unit settings, an integer project-selection
' mode, a project code range and eight individually named project slots. The result carries a
' data-found flag, style data, a detail data set, a title, and start and end fiscal-year dates. It
' also holds a submission year, month and period, a unit label and twelve month columns, each
' split into era, year and month. Both classes only store and return values; nothing validates
' them or ties the selection mode to the range or the named slots.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 財務PJ原価（連月）処理　入力データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjGenkaRengetsuInputData

    ''' <summary>
    ''' 開始月
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromTsuki() As Integer
        Get
            Return m_FromTsuki
        End Get
        Set(ByVal value As Integer)
            m_FromTsuki = value
        End Set
    End Property
    ''' <summary>
    ''' A single Integer start month that begins at 0 and is not range-checked, so 0 or 13 is stored
    ''' as given.
    ''' </summary>
    Private m_FromTsuki As Integer

    ''' <summary>
    ''' 決算仕訳を含む
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KessanShiwake() As Integer
        Get
            Return m_KessanShiwake
        End Get
        Set(ByVal value As Integer)
            m_KessanShiwake = value
        End Set
    End Property
    ''' <summary>
    ''' Held as Integer here, whereas the same setting is Boolean in ZaiPjCommonInputData and
    ''' ZaiPjHaifugakuInputData and String in ZaiPjDaichoInputData. Under Option Strict On, copying
    ''' across needs an explicit conversion, and the conversions are not symmetric: CBool(2) gives
    ''' True but CInt(True) gives -1, so a round trip through Boolean does not return 2.
    ''' </summary>
    Private m_KessanShiwake As Integer

    ''' <summary>
    ''' 金額単位
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KingakuTanni() As Integer
        Get
            Return m_KingakuTanni
        End Get
        Set(ByVal value As Integer)
            m_KingakuTanni = value
        End Set
    End Property
    ''' <summary>
    ''' The amount unit is an Integer code here but a String in ZaiPjCommonInputData and
    ''' ZaiPjHaifugakuInputData; this class defines no constants, so which number means which unit
    ''' is not fixed here.
    ''' </summary>
    Private m_KingakuTanni As Integer

    ''' <summary>
    ''' 出力PJを選択
    ''' </summary>
    ''' <remarks></remarks>
    Public Property OutPutProjectKbn() As Integer
        Get
            Return m_OutPutProjectKbn
        End Get
        Set(ByVal value As Integer)
            m_OutPutProjectKbn = value
        End Set
    End Property
    ''' <summary>
    ''' Any Integer is accepted; there is no enumeration, and nothing here ties a particular value
    ''' to the project range below or to the eight named slots.
    ''' </summary>
    Private m_OutPutProjectKbn As Integer

    ''' <summary>
    ''' 開始PJ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromProject() As String
        Get
            Return m_FromProject
        End Get
        Set(ByVal value As String)
            m_FromProject = value
        End Set
    End Property
    ''' <summary>
    ''' FromProject and ToProject are raw strings; as text, 100 sorts before 20, so the result of a
    ''' range test depends on how the consumer compares them.
    ''' </summary>
    Private m_FromProject As String

    ''' <summary>
    ''' 終了PJ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToProject() As String
        Get
            Return m_ToProject
        End Get
        Set(ByVal value As String)
            m_ToProject = value
        End Set
    End Property
    ''' <summary>
    ''' An end code that sorts before the start code is kept unchanged; no member swaps or rejects
    ''' the pair.
    ''' </summary>
    Private m_ToProject As String

    ''' <summary>
    ''' 指定PJ１
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject1() As String
        Get
            Return m_ShiteiProject1
        End Get
        Set(ByVal value As String)
            m_ShiteiProject1 = value
        End Set
    End Property
    ''' <summary>
    ''' The eight named project slots are separate properties rather than an array, so code that
    ''' walks them must address ShiteiProject1 to ShiteiProject8 one by one.
    ''' </summary>
    Private m_ShiteiProject1 As String

    ''' <summary>
    ''' 指定PJ２
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject2() As String
        Get
            Return m_ShiteiProject2
        End Get
        Set(ByVal value As String)
            m_ShiteiProject2 = value
        End Set
    End Property
    ''' <summary>
    ''' Slots are independent: the same code may be stored in two slots, and nothing removes
    ''' duplicates or closes gaps left by a slot that is Nothing.
    ''' </summary>
    Private m_ShiteiProject2 As String

    ''' <summary>
    ''' 指定PJ３
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject3() As String
        Get
            Return m_ShiteiProject3
        End Get
        Set(ByVal value As String)
            m_ShiteiProject3 = value
        End Set
    End Property
    Private m_ShiteiProject3 As String

    ''' <summary>
    ''' 指定PJ４
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject4() As String
        Get
            Return m_ShiteiProject4
        End Get
        Set(ByVal value As String)
            m_ShiteiProject4 = value
        End Set
    End Property
    Private m_ShiteiProject4 As String

    ''' <summary>
    ''' 指定PJ５
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject5() As String
        Get
            Return m_ShiteiProject5
        End Get
        Set(ByVal value As String)
            m_ShiteiProject5 = value
        End Set
    End Property
    ''' <summary>
    ''' A slot that is never set stays Nothing, which is distinct from String.Empty; a consumer
    ''' testing only one of the two can treat an untouched slot differently from a cleared one.
    ''' </summary>
    Private m_ShiteiProject5 As String

    ''' <summary>
    ''' 指定PJ６
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject6() As String
        Get
            Return m_ShiteiProject6
        End Get
        Set(ByVal value As String)
            m_ShiteiProject6 = value
        End Set
    End Property
    Private m_ShiteiProject6 As String

    ''' <summary>
    ''' 指定PJ７
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject7() As String
        Get
            Return m_ShiteiProject7
        End Get
        Set(ByVal value As String)
            m_ShiteiProject7 = value
        End Set
    End Property
    Private m_ShiteiProject7 As String

    ''' <summary>
    ''' 指定PJ８
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiteiProject8() As String
        Get
            Return m_ShiteiProject8
        End Get
        Set(ByVal value As String)
            m_ShiteiProject8 = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last slot, so at most eight projects can be named individually in one input
    ''' object.
    ''' </summary>
    Private m_ShiteiProject8 As String

End Class

''' <summary>
''' 財務PJ原価（連月）処理　結果出力データクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiPjGenkaRengetsuOutputResultData

    ''' <summary>
    ''' 出力データ有フラグを取得、または設定します。
    ''' </summary>
    ''' <value>出力データ有フラグ</value>
    ''' <returns>出力データ有フラグ</returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            m_OutputDataFlg = value
        End Set
    End Property
    ''' <summary>
    ''' The explicit False equals the Boolean default, so a result that no step has marked reports
    ''' no output data.
    ''' </summary>
    Private m_OutputDataFlg As Boolean = False

    ''' <summary>
    ''' The Fw.Data prefix resolves through the enclosing Jalnorex.Ixvorio.Zai namespace, which
    ''' pins this type while Fw2.Data is also imported.
    ''' </summary>
    Public Property OutputStyleDs() As Fw.Data.ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal value As Fw.Data.ZaiOutputStyleData)
            m_OutputStyleDs = value
        End Set
    End Property
    Private m_OutputStyleDs As Fw.Data.ZaiOutputStyleData

    ''' <summary>
    ''' The detail data set has no summary of its own; its field starts as Nothing and no member of
    ''' this class creates it, so it must be assigned before a reader dereferences it.
    ''' </summary>
    Public Property ProjectGenkaRengetsuMeisai() As CZaiGenkaRengetsuMeisaiData
        Get
            Return m_ProjectGenkaRengetsuMeisai
        End Get
        Set(ByVal value As CZaiGenkaRengetsuMeisaiData)
            m_ProjectGenkaRengetsuMeisai = value
        End Set
    End Property
    Private m_ProjectGenkaRengetsuMeisai As CZaiGenkaRengetsuMeisaiData

    ''' <summary>
    ''' タイトルを取得、または設定します。
    ''' </summary>
    ''' <value>タイトル</value>
    ''' <returns>タイトル</returns>
    ''' <remarks></remarks>
    Public Property Title() As String
        Get
            Return m_Title
        End Get
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property
    ''' <summary>
    ''' The title starts as Nothing; nothing here derives it from the input object.
    ''' </summary>
    Private m_Title As String

    ''' <summary>
    ''' 開始事業年度(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromJigyoNendoEra() As String

    ''' <summary>
    ''' 開始事業年度(年)を取得、または設定します。
    ''' </summary>
    ''' <value>開始事業年度(年)</value>
    ''' <returns>開始事業年度(年)</returns>
    ''' <remarks></remarks>
    Public Property FromJigyoNendoYY() As Integer
        Get
            Return m_FromJigyoNendoYY
        End Get
        Set(ByVal value As Integer)
            m_FromJigyoNendoYY = value
        End Set
    End Property
    ''' <summary>
    ''' The start date keeps the same four-part layout as ZaiPjGenkaOutputResultData, an
    ''' auto-implemented String era plus Integer parts, but names them YY, MM and DD instead of
    ''' Year, Month and Day, so code mapping one class to the other has to pair them by meaning, not
    ''' by name.
    ''' </summary>
    Private m_FromJigyoNendoYY As Integer

    ''' <summary>
    ''' 開始事業年度(月)を取得、または設定します。
    ''' </summary>
    ''' <value>開始事業年度(月)</value>
    ''' <returns>開始事業年度(月)</returns>
    ''' <remarks></remarks>
    Public Property FromJigyoNendoMM() As Integer
        Get
            Return m_FromJigyoNendoMM
        End Get
        Set(ByVal value As Integer)
            m_FromJigyoNendoMM = value
        End Set
    End Property
    ''' <summary>
    ''' Month and day start at 0 and are not range-checked; a month of 13 or a day of 32 is kept as
    ''' written.
    ''' </summary>
    Private m_FromJigyoNendoMM As Integer

    ''' <summary>
    ''' 開始事業年度(日)を取得、または設定します。
    ''' </summary>
    ''' <value>開始事業年度(日)</value>
    ''' <returns>開始事業年度(日)</returns>
    ''' <remarks></remarks>
    Public Property FromJigyoNendoDD() As Integer
        Get
            Return m_FromJigyoNendoDD
        End Get
        Set(ByVal value As Integer)
            m_FromJigyoNendoDD = value
        End Set
    End Property
    Private m_FromJigyoNendoDD As Integer

    ''' <summary>
    ''' 終了事業年度(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToJigyoNendoEra() As String

    ''' <summary>
    ''' 終了事業年度(年)を取得、または設定します。
    ''' </summary>
    ''' <value>終了事業年度(年)</value>
    ''' <returns>終了事業年度(年)</returns>
    ''' <remarks></remarks>
    Public Property ToJigyoNendoYY() As Integer
        Get
            Return m_ToJigyoNendoYY
        End Get
        Set(ByVal value As Integer)
            m_ToJigyoNendoYY = value
        End Set
    End Property
    ''' <summary>
    ''' The end date mirrors the start date, and no member compares them, so an end before the start
    ''' is stored unchanged.
    ''' </summary>
    Private m_ToJigyoNendoYY As Integer

    ''' <summary>
    ''' 終了事業年度(月)を取得、または設定します。
    ''' </summary>
    ''' <value>終了事業年度(月)</value>
    ''' <returns>終了事業年度(月)</returns>
    ''' <remarks></remarks>
    Public Property ToJigyoNendoMM() As Integer
        Get
            Return m_ToJigyoNendoMM
        End Get
        Set(ByVal value As Integer)
            m_ToJigyoNendoMM = value
        End Set
    End Property
    Private m_ToJigyoNendoMM As Integer

    ''' <summary>
    ''' 終了事業年度(日)を取得、または設定します。
    ''' </summary>
    ''' <value>終了事業年度(日)</value>
    ''' <returns>終了事業年度(日)</returns>
    ''' <remarks></remarks>
    Public Property ToJigyoNendoDD() As Integer
        Get
            Return m_ToJigyoNendoDD
        End Get
        Set(ByVal value As Integer)
            m_ToJigyoNendoDD = value
        End Set
    End Property
    Private m_ToJigyoNendoDD As Integer


    ''' <summary>
    ''' 申請年(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property TeishutsuEra() As String

    ''' <summary>
    ''' 申請年(年)を取得、または設定します。
    ''' </summary>
    ''' <value>申請年(年)</value>
    ''' <returns>申請年(年)</returns>
    ''' <remarks></remarks>
    Public Property TeishutsuYear() As Integer
        Get
            Return m_TeishutsuYear
        End Get
        Set(ByVal value As Integer)
            m_TeishutsuYear = value
        End Set
    End Property
    ''' <summary>
    ''' The submission date has only era, year and month; unlike the fiscal-year dates it carries no
    ''' day part.
    ''' </summary>
    Private m_TeishutsuYear As Integer

    ''' <summary>
    ''' 申請年(月)を取得、または設定します。
    ''' </summary>
    ''' <value>申請年(月)</value>
    ''' <returns>申請年(月)</returns>
    ''' <remarks></remarks>
    Public Property TeishutsuMonth() As Integer
        Get
            Return m_TeishutsuMonth
        End Get
        Set(ByVal value As Integer)
            m_TeishutsuMonth = value
        End Set
    End Property
    Private m_TeishutsuMonth As Integer

    ''' <summary>
    ''' 申請期間()を取得、または設定します。
    ''' </summary>
    ''' <value>申請期間()</value>
    ''' <returns>申請期間()</returns>
    ''' <remarks></remarks>
    Public Property TeishutsuTsukiSu() As String
        Get
            Return m_TeishutsuTsukiSu
        End Get
        Set(ByVal value As String)
            m_TeishutsuTsukiSu = value
        End Set
    End Property
    ''' <summary>
    ''' The period is a String, while every other year and month member here is an Integer, so
    ''' turning a number of months into text happens before it reaches this property.
    ''' </summary>
    Private m_TeishutsuTsukiSu As String

    ''' <summary>
    ''' 単位を取得、または設定します。
    ''' </summary>
    ''' <value>単位</value>
    ''' <returns>単位</returns>
    ''' <remarks></remarks>
    Public Property Tanni() As String
        Get
            Return m_Tanni
        End Get
        Set(ByVal value As String)
            m_Tanni = value
        End Set
    End Property
    ''' <summary>
    ''' The unit label is a String, whereas the input's amount unit is an Integer code; the mapping
    ''' from one to the other is not done in this class.
    ''' </summary>
    Private m_Tanni As String

    ''' <summary>
    ''' 1月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era1() As String

    ''' <summary>
    ''' 1月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>1月目(年)</value>
    ''' <returns>1月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year1() As Integer
        Get
            Return m_Year1
        End Get
        Set(ByVal value As Integer)
            m_Year1 = value
        End Set
    End Property
    ''' <summary>
    ''' Month column 1 is a triple: an auto-implemented String era, which starts as Nothing, and
    ''' Integer year and month fields whose explicit 0 matches the Integer default. A column no step
    ''' fills therefore reads back as Nothing, 0 and 0.
    ''' </summary>
    Private m_Year1 As Integer = 0

    ''' <summary>
    ''' 1月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>1月目(月)</value>
    ''' <returns>1月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month1() As Integer
        Get
            Return m_Month1
        End Get
        Set(ByVal value As Integer)
            m_Month1 = value
        End Set
    End Property
    ''' <summary>
    ''' Only year and month are kept for each column; there is no day part, unlike the fiscal-year
    ''' dates above.
    ''' </summary>
    Private m_Month1 As Integer = 0

    ''' <summary>
    ''' 2月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era2() As String

    ''' <summary>
    ''' 2月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>2月目(年)</value>
    ''' <returns>2月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year2() As Integer
        Get
            Return m_Year2
        End Get
        Set(ByVal value As Integer)
            m_Year2 = value
        End Set
    End Property
    ''' <summary>
    ''' Columns are independent properties, so nothing makes column 2 follow column 1. If a producer
    ''' writes 11, 12 and 1 into Month1 to Month3, the class keeps them as written and leaves Year3
    ''' wherever it was set, so rolling into a new year is not handled here.
    ''' </summary>
    Private m_Year2 As Integer = 0

    ''' <summary>
    ''' 2月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>2月目(月)</value>
    ''' <returns>2月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month2() As Integer
        Get
            Return m_Month2
        End Get
        Set(ByVal value As Integer)
            m_Month2 = value
        End Set
    End Property
    Private m_Month2 As Integer = 0

    ''' <summary>
    ''' 3月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era3() As String

    ''' <summary>
    ''' 3月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>3月目(年)</value>
    ''' <returns>3月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year3() As Integer
        Get
            Return m_Year3
        End Get
        Set(ByVal value As Integer)
            m_Year3 = value
        End Set
    End Property
    ''' <summary>
    ''' Each Year is a full Integer with no bounds and no link to its era string; changing Era3 does
    ''' not alter Year3, and the reverse holds too.
    ''' </summary>
    Private m_Year3 As Integer = 0

    ''' <summary>
    ''' 3月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>3月目(月)</value>
    ''' <returns>3月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month3() As Integer
        Get
            Return m_Month3
        End Get
        Set(ByVal value As Integer)
            m_Month3 = value
        End Set
    End Property
    Private m_Month3 As Integer = 0

    ''' <summary>
    ''' 4月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era4() As String

    ''' <summary>
    ''' 4月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>4月目(年)</value>
    ''' <returns>4月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year4() As Integer
        Get
            Return m_Year4
        End Get
        Set(ByVal value As Integer)
            m_Year4 = value
        End Set
    End Property
    ''' <summary>
    ''' Because the twelve columns are named properties rather than an indexed collection, a reader
    ''' that prints them must address Year4, Month4 and the rest by name, or use reflection to loop
    ''' over them.
    ''' </summary>
    Private m_Year4 As Integer = 0

    ''' <summary>
    ''' 4月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>4月目(月)</value>
    ''' <returns>4月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month4() As Integer
        Get
            Return m_Month4
        End Get
        Set(ByVal value As Integer)
            m_Month4 = value
        End Set
    End Property
    Private m_Month4 As Integer = 0

    ''' <summary>
    ''' 5月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era5() As String

    ''' <summary>
    ''' 5月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>5月目(年)</value>
    ''' <returns>5月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year5() As Integer
        Get
            Return m_Year5
        End Get
        Set(ByVal value As Integer)
            m_Year5 = value
        End Set
    End Property
    Private m_Year5 As Integer = 0

    ''' <summary>
    ''' 5月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>5月目(月)</value>
    ''' <returns>5月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month5() As Integer
        Get
            Return m_Month5
        End Get
        Set(ByVal value As Integer)
            m_Month5 = value
        End Set
    End Property
    ''' <summary>
    ''' A Month value still at its initial 0 is not a calendar month, so unless a producer writes 0
    ''' explicitly it marks a column that was never assigned; an Era still at Nothing marks the same
    ''' for the era part.
    ''' </summary>
    Private m_Month5 As Integer = 0

    ''' <summary>
    ''' 6月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era6() As String

    ''' <summary>
    ''' 6月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>6月目(年)</value>
    ''' <returns>6月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year6() As Integer
        Get
            Return m_Year6
        End Get
        Set(ByVal value As Integer)
            m_Year6 = value
        End Set
    End Property
    Private m_Year6 As Integer = 0

    ''' <summary>
    ''' 6月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>6月目(月)</value>
    ''' <returns>6月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month6() As Integer
        Get
            Return m_Month6
        End Get
        Set(ByVal value As Integer)
            m_Month6 = value
        End Set
    End Property
    ''' <summary>
    ''' The class keeps no count of filled columns; a reader finds the last used one only by
    ''' inspecting the values, for example by looking for the first Month still at 0.
    ''' </summary>
    Private m_Month6 As Integer = 0

    ''' <summary>
    ''' 7月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era7() As String

    ''' <summary>
    ''' 7月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>7月目(年)</value>
    ''' <returns>7月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year7() As Integer
        Get
            Return m_Year7
        End Get
        Set(ByVal value As Integer)
            m_Year7 = value
        End Set
    End Property
    Private m_Year7 As Integer = 0

    ''' <summary>
    ''' 7月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>7月目(月)</value>
    ''' <returns>7月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month7() As Integer
        Get
            Return m_Month7
        End Get
        Set(ByVal value As Integer)
            m_Month7 = value
        End Set
    End Property
    Private m_Month7 As Integer = 0

    ''' <summary>
    ''' 8月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era8() As String

    ''' <summary>
    ''' 8月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>8月目(年)</value>
    ''' <returns>8月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year8() As Integer
        Get
            Return m_Year8
        End Get
        Set(ByVal value As Integer)
            m_Year8 = value
        End Set
    End Property
    ''' <summary>
    ''' Values outside the calendar, such as a Year8 of 0 with a Month8 of 13, are accepted because
    ''' the setters store whatever Integer they receive.
    ''' </summary>
    Private m_Year8 As Integer = 0

    ''' <summary>
    ''' 8月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>8月目(月)</value>
    ''' <returns>8月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month8() As Integer
        Get
            Return m_Month8
        End Get
        Set(ByVal value As Integer)
            m_Month8 = value
        End Set
    End Property
    Private m_Month8 As Integer = 0

    ''' <summary>
    ''' 9月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era9() As String

    ''' <summary>
    ''' 9月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>9月目(年)</value>
    ''' <returns>9月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year9() As Integer
        Get
            Return m_Year9
        End Get
        Set(ByVal value As Integer)
            m_Year9 = value
        End Set
    End Property
    Private m_Year9 As Integer = 0

    ''' <summary>
    ''' 9月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>9月目(月)</value>
    ''' <returns>9月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month9() As Integer
        Get
            Return m_Month9
        End Get
        Set(ByVal value As Integer)
            m_Month9 = value
        End Set
    End Property
    Private m_Month9 As Integer = 0

    ''' <summary>
    ''' 10月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era10() As String

    ''' <summary>
    ''' 10月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>10月目(年)</value>
    ''' <returns>10月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year10() As Integer
        Get
            Return m_Year10
        End Get
        Set(ByVal value As Integer)
            m_Year10 = value
        End Set
    End Property
    Private m_Year10 As Integer = 0

    ''' <summary>
    ''' 10月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>10月目(月)</value>
    ''' <returns>10月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month10() As Integer
        Get
            Return m_Month10
        End Get
        Set(ByVal value As Integer)
            m_Month10 = value
        End Set
    End Property
    ''' <summary>
    ''' Column ten follows the same pattern; setting one column leaves the others untouched, since
    ''' each column has its own backing fields.
    ''' </summary>
    Private m_Month10 As Integer = 0

    ''' <summary>
    ''' 11月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era11() As String

    ''' <summary>
    ''' 11月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>11月目(年)</value>
    ''' <returns>11月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year11() As Integer
        Get
            Return m_Year11
        End Get
        Set(ByVal value As Integer)
            m_Year11 = value
        End Set
    End Property
    Private m_Year11 As Integer = 0

    ''' <summary>
    ''' 11月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>11月目(月)</value>
    ''' <returns>11月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month11() As Integer
        Get
            Return m_Month11
        End Get
        Set(ByVal value As Integer)
            m_Month11 = value
        End Set
    End Property
    Private m_Month11 As Integer = 0

    ''' <summary>
    ''' 12月目(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Era12() As String

    ''' <summary>
    ''' 12月目(年)を取得、または設定します。
    ''' </summary>
    ''' <value>12月目(年)</value>
    ''' <returns>12月目(年)</returns>
    ''' <remarks></remarks>
    Public Property Year12() As Integer
        Get
            Return m_Year12
        End Get
        Set(ByVal value As Integer)
            m_Year12 = value
        End Set
    End Property
    ''' <summary>
    ''' Year12 and Month12 belong to the twelfth and last column, so at most twelve months fit in
    ''' one result object; a longer span would need further properties or a second object.
    ''' </summary>
    Private m_Year12 As Integer = 0

    ''' <summary>
    ''' 12月目(月)を取得、または設定します。
    ''' </summary>
    ''' <value>12月目(月)</value>
    ''' <returns>12月目(月)</returns>
    ''' <remarks></remarks>
    Public Property Month12() As Integer
        Get
            Return m_Month12
        End Get
        Set(ByVal value As Integer)
            m_Month12 = value
        End Set
    End Property
    Private m_Month12 As Integer = 0

End Class
