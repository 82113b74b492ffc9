' Carries what a project cost list needs once processing has finished: a data-found flag, output
' style data and a title. It also holds start and end fiscal-year dates split into era, year,
' month and day, a unit, eight expense-account headings, a project name, and header and detail
' data sets. Each value lives in its own field or auto-implemented property and is returned
' exactly as stored. No member validates input or relates one member to another, so keeping the
' date parts and headings consistent with the data sets is up to the code that fills the object.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 財務PJ原価一覧処理　結果出力データクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiPjGenkaOutputResultData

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
    ''' Starts False, the Boolean default, so a result that no step has marked reports no output
    ''' data.
    ''' </summary>
    Private m_OutputDataFlg As Boolean = False

    ''' <summary>
    ''' The Fw.Data prefix resolves through the enclosing Jalnorex.Ixvorio.Zai namespace. It pins
    ''' the type to that namespace even though Fw2.Data is also imported in this file.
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
    ''' タイトルを取得、または設定します。
    ''' </summary>
    ''' <value>タイトル</value>
    ''' <returns>タイトル</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaTitle() As String
        Get
            Return m_ProjectGenkaTitle
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaTitle = value
        End Set
    End Property
    Private m_ProjectGenkaTitle As String
    ''' <summary>
    ''' 開始事業年度(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ProjectGenkaFromJigyoNendoEra() As String
    ''' <summary>
    ''' 開始事業年度(年)を取得、または設定します。
    ''' </summary>
    ''' <value>開始事業年度(年)</value>
    ''' <returns>開始事業年度(年)</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaFromJigyoNendoYear() As Integer
        Get
            Return m_ProjectGenkaFromJigyoNendoYear
        End Get
        Set(ByVal value As Integer)
            m_ProjectGenkaFromJigyoNendoYear = value
        End Set
    End Property
    ''' <summary>
    ''' The start date is split over four members: an auto-implemented String era declared just
    ''' above, then Integer year, month and day with explicit fields. Nothing here checks that the
    ''' parts form a real date, so a month of 13 or a day of 0 is stored as given.
    ''' </summary>
    Private m_ProjectGenkaFromJigyoNendoYear As Integer

    ''' <summary>
    ''' 開始事業年度(月)を取得、または設定します。
    ''' </summary>
    ''' <value>開始事業年度(月)</value>
    ''' <returns>開始事業年度(月)</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaFromJigyoNendoMonth() As Integer
        Get
            Return m_ProjectGenkaFromJigyoNendoMonth
        End Get
        Set(ByVal value As Integer)
            m_ProjectGenkaFromJigyoNendoMonth = value
        End Set
    End Property
    ''' <summary>
    ''' Month and day both start at 0, which no calendar month or day takes, so unless a producer
    ''' writes 0 itself, a part still at 0 was never assigned.
    ''' </summary>
    Private m_ProjectGenkaFromJigyoNendoMonth As Integer

    ''' <summary>
    ''' 開始事業年度(日)を取得、または設定します。
    ''' </summary>
    ''' <value>開始事業年度(日)</value>
    ''' <returns>開始事業年度(日)</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaFromJigyoNendoDay() As Integer
        Get
            Return m_ProjectGenkaFromJigyoNendoDay
        End Get
        Set(ByVal value As Integer)
            m_ProjectGenkaFromJigyoNendoDay = value
        End Set
    End Property
    Private m_ProjectGenkaFromJigyoNendoDay As Integer
    ''' <summary>
    ''' 終了事業年度(元号)を取得、または設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ProjectGenkaToJigyoNendoEra() As String

    ''' <summary>
    ''' 終了事業年度(年)を取得、または設定します。
    ''' </summary>
    ''' <value>終了事業年度(年)</value>
    ''' <returns>終了事業年度(年)</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaToJigyoNendoYear() As Integer
        Get
            Return m_ProjectGenkaToJigyoNendoYear
        End Get
        Set(ByVal value As Integer)
            m_ProjectGenkaToJigyoNendoYear = value
        End Set
    End Property
    ''' <summary>
    ''' The end date repeats the start date's layout; no member compares the two, so an end that
    ''' falls before the start is kept as given.
    ''' </summary>
    Private m_ProjectGenkaToJigyoNendoYear As Integer

    ''' <summary>
    ''' 終了事業年度(月)を取得、または設定します。
    ''' </summary>
    ''' <value>終了事業年度(月)</value>
    ''' <returns>終了事業年度(月)</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaToJigyoNendoMonth() As Integer
        Get
            Return m_ProjectGenkaToJigyoNendoMonth
        End Get
        Set(ByVal value As Integer)
            m_ProjectGenkaToJigyoNendoMonth = value
        End Set
    End Property
    Private m_ProjectGenkaToJigyoNendoMonth As Integer

    ''' <summary>
    ''' 終了事業年度(日)を取得、または設定します。
    ''' </summary>
    ''' <value>終了事業年度(日)</value>
    ''' <returns>終了事業年度(日)</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaToJigyoNendoDay() As Integer
        Get
            Return m_ProjectGenkaToJigyoNendoDay
        End Get
        Set(ByVal value As Integer)
            m_ProjectGenkaToJigyoNendoDay = value
        End Set
    End Property
    ''' <summary>
    ''' End day starts at 0 like the start day; for example, setting ToJigyoNendoMonth to 3 and
    ''' leaving the day untouched reads back as month 3, day 0.
    ''' </summary>
    Private m_ProjectGenkaToJigyoNendoDay As Integer

    ''' <summary>
    ''' 単位を取得、または設定します。
    ''' </summary>
    ''' <value>単位</value>
    ''' <returns>単位</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaTanni() As String
        Get
            Return m_ProjectGenkaTanni
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaTanni = value
        End Set
    End Property
    ''' <summary>
    ''' The unit here is a String, while ZaiPjGenkaRengetsuInputData holds its amount unit as an
    ''' Integer, so any mapping from an input code to this value happens outside this class.
    ''' </summary>
    Private m_ProjectGenkaTanni As String

    ''' <summary>
    ''' 経費科目１を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目１</value>
    ''' <returns>経費科目１</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku1() As String
        Get
            Return m_ProjectGenkaKeihiKamoku1
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku1 = value
        End Set
    End Property
    ''' <summary>
    ''' The eight expense-account headings are fixed, individually named slots rather than a
    ''' collection; a reader that loops over them must name each property, and adding a ninth means
    ''' a new property and field in the same pattern.
    ''' </summary>
    Private m_ProjectGenkaKeihiKamoku1 As String

    ''' <summary>
    ''' 経費科目２を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目２</value>
    ''' <returns>経費科目２</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku2() As String
        Get
            Return m_ProjectGenkaKeihiKamoku2
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku2 = value
        End Set
    End Property
    Private m_ProjectGenkaKeihiKamoku2 As String

    ''' <summary>
    ''' 経費科目３を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目３</value>
    ''' <returns>経費科目３</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku3() As String
        Get
            Return m_ProjectGenkaKeihiKamoku3
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku3 = value
        End Set
    End Property
    ''' <summary>
    ''' Slots are independent: the same heading may be stored in two slots, and nothing shifts later
    ''' headings forward when an earlier slot is left as Nothing.
    ''' </summary>
    Private m_ProjectGenkaKeihiKamoku3 As String

    ''' <summary>
    ''' 経費科目４を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目４</value>
    ''' <returns>経費科目４</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku4() As String
        Get
            Return m_ProjectGenkaKeihiKamoku4
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku4 = value
        End Set
    End Property
    Private m_ProjectGenkaKeihiKamoku4 As String

    ''' <summary>
    ''' 経費科目５を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目５</value>
    ''' <returns>経費科目５</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku5() As String
        Get
            Return m_ProjectGenkaKeihiKamoku5
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku5 = value
        End Set
    End Property
    Private m_ProjectGenkaKeihiKamoku5 As String

    ''' <summary>
    ''' 経費科目６を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目６</value>
    ''' <returns>経費科目６</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku6() As String
        Get
            Return m_ProjectGenkaKeihiKamoku6
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku6 = value
        End Set
    End Property
    Private m_ProjectGenkaKeihiKamoku6 As String

    ''' <summary>
    ''' 経費科目７を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目７</value>
    ''' <returns>経費科目７</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku7() As String
        Get
            Return m_ProjectGenkaKeihiKamoku7
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku7 = value
        End Set
    End Property
    Private m_ProjectGenkaKeihiKamoku7 As String

    ''' <summary>
    ''' 経費科目８を取得、または設定します。
    ''' </summary>
    ''' <value>経費科目８</value>
    ''' <returns>経費科目８</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaKeihiKamoku8() As String
        Get
            Return m_ProjectGenkaKeihiKamoku8
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaKeihiKamoku8 = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last heading slot, so at most eight headings fit in one result; unset slots
    ''' remain Nothing rather than String.Empty.
    ''' </summary>
    Private m_ProjectGenkaKeihiKamoku8 As String

    ''' <summary>
    ''' プロジェクト名を取得、または設定します。
    ''' </summary>
    ''' <value>プロジェクト名</value>
    ''' <returns>プロジェクト名</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaName() As String
        Get
            Return m_ProjectGenkaName
        End Get
        Set(ByVal value As String)
            m_ProjectGenkaName = value
        End Set
    End Property
    ''' <summary>
    ''' The project name starts as Nothing and is not tied to the header data set below; the two are
    ''' set separately.
    ''' </summary>
    Private m_ProjectGenkaName As String


    ''' <summary>
    ''' ヘッダー用データを取得、または設定します。
    ''' </summary>
    ''' <value>ヘッダー用データ</value>
    ''' <returns>ヘッダー用データ</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaHeaderDs() As CZaiProjectGenkaHeaderData
        Get
            Return m_ProjectGenkaHeaderDs
        End Get
        Set(ByVal value As CZaiProjectGenkaHeaderData)
            m_ProjectGenkaHeaderDs = value
        End Set
    End Property
    ''' <summary>
    ''' The header data set starts as Nothing; this class has no constructor or method that builds
    ''' it.
    ''' </summary>
    Private m_ProjectGenkaHeaderDs As CZaiProjectGenkaHeaderData

    ''' <summary>
    ''' 明細用データを取得、または設定します。
    ''' </summary>
    ''' <value>明細用データ</value>
    ''' <returns>明細用データ</returns>
    ''' <remarks></remarks>
    Public Property ProjectGenkaMeisaiDs() As CZaiProjectGenkaMeisaiData
        Get
            Return m_ProjectGenkaMeisaiDs
        End Get
        Set(ByVal value As CZaiProjectGenkaMeisaiData)
            m_ProjectGenkaMeisaiDs = value
        End Set
    End Property
    ''' <summary>
    ''' The detail data set is likewise assigned only from outside, and nothing here checks that it
    ''' matches the header above or the eight headings.
    ''' </summary>
    Private m_ProjectGenkaMeisaiDs As CZaiProjectGenkaMeisaiData
End Class
