' Bundles what one report output needs into a ResultData-derived object: a flag saying whether
' there is anything to output, a print-style data set created empty on construction, header and
' detail arrays, a report number and a title string. The two arrays start as Nothing and are held
' only as references, so whoever builds this object must assign them before anything indexes into
' them. No method here pairs headers with details; any link between their positions is kept by the
' code that fills them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 限界利益結果データ
''' </summary>
''' <remarks>Section : 
''' 　History : 2014/12/09
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbRengetsuGenkaiRiekiOutputResultData
    Inherits Framework.Data.ResultData


    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>出力対象データ有無</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>印刷スタイルデータ</summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData

    ''' <summary>限界利益内訳ヘッダーデータ</summary>
    Private m_RengetsuGenkaiRiekiHeaderDs() As CZaiRengetsuGenkaiRiekiHeaderData

    ''' <summary>限界利益内訳金額データ</summary>
    Private m_RengetsuGenkaiRiekiMeisaiDs() As CZaiRengetsuGenkaiRiekiMeisaiData

    ''' <summary>帳票用番号</summary>
    Private m_ChohyoNumber As Integer

    ''' <summary>項目名タイトル</summary>
    Private m_KomokuTitle As String
    '******************************************************************
    '   Property定義
    '******************************************************************

    ''' <summary>
    ''' 出力対象データ有無
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property OutputDataFlg() As Boolean
        Get
            ' False until set, so a fresh instance reports no output.
            Return m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
    End Property
    ''' <summary>
    ''' 印刷スタイルデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            ' Returns the instance created at construction unless it has been replaced, so it is
            ' Nothing only if a caller assigned Nothing.
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 限界利益内訳ヘッダーデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property RengetsuGenkaiRiekiHeaderDs() As CZaiRengetsuGenkaiRiekiHeaderData()
        Get
            ' Nothing until assigned; callers should check before reading Length or indexing.
            Return m_RengetsuGenkaiRiekiHeaderDs
        End Get
        Set(ByVal Value As CZaiRengetsuGenkaiRiekiHeaderData())
            ' Stores the caller's array itself, so later edits the caller makes to it show here
            ' too.
            m_RengetsuGenkaiRiekiHeaderDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 限界利益内訳金額データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property RengetsuGenkaiRiekiMeisaiDs() As CZaiRengetsuGenkaiRiekiMeisaiData()
        Get
            ' Nothing until assigned, and not linked by length to the header array.
            Return m_RengetsuGenkaiRiekiMeisaiDs
        End Get
        Set(ByVal Value As CZaiRengetsuGenkaiRiekiMeisaiData())
            m_RengetsuGenkaiRiekiMeisaiDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 帳票用番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ChohyoNumber() As Integer
        Get
            Return m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            ' Stored as given; 0 until set, and nothing here validates it.
            m_ChohyoNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' 項目名タイトル
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property KomokuTitle() As String
        Get
            ' Nothing until set.
            Return m_KomokuTitle
        End Get
        Set(ByVal Value As String)
            m_KomokuTitle = Value
        End Set
    End Property

End Class
