' Holds the pieces of one report output in a ResultData-derived object: a flag saying whether to
' output, a print-style data set created at construction, header and detail arrays, and a report
' number. The arrays stay Nothing until assigned and are stored by reference, so a caller's later
' edits to them are visible here. No code here keeps the header and detail arrays the same length
' or relates the report number to them.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
''' <summary>
'''     DB取得データ保持クラス
''' </summary>
''' <remarks>
'''     
''' Section : 
''' 履歴
''' Version : 
''' 　history : 
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbYoyakuGokiBSPLOutputResultData
    Inherits ResultData

    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>出力対象データ有無</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>印刷スタイルデータ</summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData
    ''' <summary>予約後BS・PLデータ</summary>
    Private m_YoyakuGokiBSPLHeaderDs As CZaiYoyakuGokiBSPLHeaderData()
    ''' <summary>予約後BS・PL明細データ</summary>
    Private m_YoyakuGokiBSPLMeisaiDs As CZaiYoyakuGokiBSPLMeisaiData()
    ''' <summary>帳票用番号</summary>
    Private m_ChohyoNumber As Integer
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
            ' False until set.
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
            ' Created with New, so it is available before any setter runs.
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 予約後BS・PLデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property YoyakuGokiBSPLHeaderDs() As CZaiYoyakuGokiBSPLHeaderData()
        Get
            ' Nothing until assigned; check before reading Length.
            Return m_YoyakuGokiBSPLHeaderDs
        End Get
        Set(ByVal Value As CZaiYoyakuGokiBSPLHeaderData())
            ' Stores the caller's array, not a copy.
            m_YoyakuGokiBSPLHeaderDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 予約後BS・PL明細データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property YoyakuGokiBSPLMeisaiDs() As CZaiYoyakuGokiBSPLMeisaiData()
        Get
            Return m_YoyakuGokiBSPLMeisaiDs
        End Get
        Set(ByVal Value As CZaiYoyakuGokiBSPLMeisaiData())
            ' Replaces the detail array independently of the header array.
            m_YoyakuGokiBSPLMeisaiDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 帳票用番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ChohyoNumber() As Integer
        Get
            ' 0 until set; nothing links it to the array contents.
            Return m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            m_ChohyoNumber = Value
        End Set
    End Property
End Class
