' Defines the input and result objects of a project ledger run. The input holds a start and end
' output month, a closing-entry setting and a project code range. The result holds a data-found
' flag; style, report-name and fiscal-year data; separate header, detail and footer data sets; a
' tax-category string; an office name; and an electronic-book usage flag. Both classes are
' passive: each property stores and returns its own field, no member calls another, and nothing is
' validated, so the order in which a producer fills them does not matter.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 財務PJ台帳処理　入力データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiPjDaichoInputData

    ''' <summary>
    ''' 機区分を取得、または設定します。
    ''' </summary>
    ''' <value>機区分</value>
    ''' <returns>機区分</returns>
    ''' <remarks></remarks>
    Public Property KiKbn() As String
        Get
            Return m_KiKbn
        End Get
        Set(ByVal value As String)
            m_KiKbn = value
        End Set
    End Property
    Private m_KiKbn As String

    ''' <summary>
    ''' 開始月を取得、または設定します。
    ''' </summary>
    ''' <value>開始月</value>
    ''' <returns>開始月</returns>
    ''' <remarks></remarks>
    Public Property FromOutputMonth() As Integer
        Get
            Return m_FromOutputMonth
        End Get
        Set(ByVal value As Integer)
            m_FromOutputMonth = value
        End Set
    End Property
    ''' <summary>
    ''' Output months are plain Integers that start at 0; nothing checks that they lie in a calendar
    ''' range or that the start is not after the end.
    ''' </summary>
    Private m_FromOutputMonth As Integer

    ''' <summary>
    ''' 終了月を取得、または設定します。
    ''' </summary>
    ''' <value>終了月</value>
    ''' <returns>終了月</returns>
    ''' <remarks></remarks>
    Public Property ToOutputMonth() As Integer
        Get
            Return m_ToOutputMonth
        End Get
        Set(ByVal value As Integer)
            m_ToOutputMonth = value
        End Set
    End Property
    Private m_ToOutputMonth As Integer

    ''' <summary>
    ''' 決算仕訳を含むを取得、または設定します。
    ''' </summary>
    ''' <value>決算仕訳を含む</value>
    ''' <returns>決算仕訳を含む</returns>
    ''' <remarks></remarks>
    Public Property KessanShiwake() As String
        Get
            Return m_KessanShiwake
        End Get
        Set(ByVal value As String)
            m_KessanShiwake = value
        End Set
    End Property
    ''' <summary>
    ''' This closing-entry setting is a String, unlike the Boolean of the same name in
    ''' ZaiPjCommonInputData, so any text including Nothing is stored and its meaning is left to the
    ''' reader.
    ''' </summary>
    Private m_KessanShiwake As String

    ''' <summary>
    ''' 開始PJを取得、または設定します。
    ''' </summary>
    ''' <value>開始PJ</value>
    ''' <returns>開始PJ</returns>
    ''' <remarks></remarks>
    Public Property FromProjectCode() As String
        Get
            Return m_FromProjectCode
        End Get
        Set(ByVal value As String)
            m_FromProjectCode = value
        End Set
    End Property
    Private m_FromProjectCode As String

    ''' <summary>
    ''' 終了PJを取得、または設定します。
    ''' </summary>
    ''' <value>終了PJ</value>
    ''' <returns>終了PJ</returns>
    ''' <remarks></remarks>
    Public Property ToProjectCode() As String
        Get
            Return m_ToProjectCode
        End Get
        Set(ByVal value As String)
            m_ToProjectCode = value
        End Set
    End Property
    ''' <summary>
    ''' The project range is stored as two raw strings; a range whose start is blank or falls after
    ''' its end is accepted without complaint.
    ''' </summary>
    Private m_ToProjectCode As String

End Class

''' <summary>
''' 財務PJ台帳処理　結果出力データクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiPjDaichoOutputResultData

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
    ''' that there is no output data.
    ''' </summary>
    Private m_OutputDataFlg As Boolean = False

    ''' <summary>
    ''' 制御マスタデータを取得、または設定します。
    ''' </summary>
    ''' <value>制御マスタデータ</value>
    ''' <returns>制御マスタデータ</returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            m_OutputStyleDs = value
        End Set
    End Property
    Private m_OutputStyleDs As ZaiOutputStyleData

    ''' <summary>
    ''' 帳票名称マスタデータを取得、または設定します。
    ''' </summary>
    ''' <value>帳票名称マスタデータ</value>
    ''' <returns>帳票名称マスタデータ</returns>
    ''' <remarks></remarks>
    Public Property ProjectChohyoNameDs() As ZaiProjectChohyoNameData
        Get
            Return m_ProjectChohyoNameDs
        End Get
        Set(ByVal value As ZaiProjectChohyoNameData)
            m_ProjectChohyoNameDs = value
        End Set
    End Property
    ''' <summary>
    ''' Each data-set member is only as filled as the step that produced the result left it; the
    ''' class has no constructor or method that populates any of them.
    ''' </summary>
    Private m_ProjectChohyoNameDs As ZaiProjectChohyoNameData

    ''' <summary>
    ''' 事業年度データを取得、または設定します。
    ''' </summary>
    ''' <value>事業年度データ</value>
    ''' <returns>事業年度データ</returns>
    ''' <remarks></remarks>
    Public Property OutputJigyoNendoData() As ZaiFw2OutputJigyoNendoInfoData
        Get
            Return m_OutputJigyoNendoData
        End Get
        Set(ByVal value As ZaiFw2OutputJigyoNendoInfoData)
            m_OutputJigyoNendoData = value
        End Set
    End Property
    Private m_OutputJigyoNendoData As ZaiFw2OutputJigyoNendoInfoData

    ''' <summary>
    ''' ヘッダー用データを取得、または設定します。
    ''' </summary>
    ''' <value>ヘッダー用データ</value>
    ''' <returns>ヘッダー用データ</returns>
    ''' <remarks></remarks>
    Public Property DaichoHeaderDs() As CZaiDaichoHeaderData
        Get
            Return m_DaichoHeaderDs
        End Get
        Set(ByVal value As CZaiDaichoHeaderData)
            m_DaichoHeaderDs = value
        End Set
    End Property
    ''' <summary>
    ''' Header, detail and footer are three separate data sets with no link between them; nothing
    ''' here checks that the detail rows belong to the header stored beside them.
    ''' </summary>
    Private m_DaichoHeaderDs As CZaiDaichoHeaderData

    ''' <summary>
    ''' 明細用データを取得、または設定します。
    ''' </summary>
    ''' <value>明細用データ</value>
    ''' <returns>明細用データ</returns>
    ''' <remarks></remarks>
    Public Property DaichoMeisaiDs() As CZaiDaichoMeisaiData
        Get
            Return m_DaichoMeisaiDs
        End Get
        Set(ByVal value As CZaiDaichoMeisaiData)
            m_DaichoMeisaiDs = value
        End Set
    End Property
    Private m_DaichoMeisaiDs As CZaiDaichoMeisaiData

    ''' <summary>
    ''' フッター用データを取得、または設定します。
    ''' </summary>
    ''' <value>フッター用データ</value>
    ''' <returns>フッター用データ</returns>
    ''' <remarks></remarks>
    Public Property DaichoFooterDs() As CZaiDaichoFooterData
        Get
            Return m_DaichoFooterDs
        End Get
        Set(ByVal value As CZaiDaichoFooterData)
            m_DaichoFooterDs = value
        End Set
    End Property
    Private m_DaichoFooterDs As CZaiDaichoFooterData

    ''' <summary>
    ''' 課税区分情報を取得、または設定します。
    ''' </summary>
    ''' <value>課税区分情報</value>
    ''' <returns>課税区分情報</returns>
    ''' <remarks></remarks>
    Public Property OutputKazeiKbnInfo() As String
        Get
            Return m_OutputKazeiKbnInfo
        End Get
        Set(ByVal value As String)
            m_OutputKazeiKbnInfo = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the other string fields, which start as Nothing, this one starts as String.Empty, so
    ''' reading it before any assignment gives a zero-length string rather than Nothing.
    ''' </summary>
    Private m_OutputKazeiKbnInfo As String = String.Empty

    ''' <summary>
    ''' 事務所名を取得、または設定します。
    ''' </summary>
    ''' <value>事務所名</value>
    ''' <returns>事務所名</returns>
    ''' <remarks></remarks>
    Public Property JimushoName() As String
        Get
            Return m_JimushoName
        End Get
        Set(ByVal value As String)
            m_JimushoName = value
        End Set
    End Property
    ''' <summary>
    ''' The office name starts as Nothing; the electronic-book usage flag declared after it is
    ''' auto-implemented with an explicit False start value.
    ''' </summary>
    Private m_JimushoName As String

    ''' <summary>
    ''' 電子帳簿制度利用区分を取得、または設定します。
    ''' </summary>
    ''' <value>電子帳簿制度利用区分</value>
    ''' <returns>電子帳簿制度利用区分</returns>
    ''' <remarks></remarks>
    Public Property DenshiChoboShiyoKbn() As Boolean = False

End Class
