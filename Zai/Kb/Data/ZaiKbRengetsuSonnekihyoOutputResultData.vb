' Gathers one output run into a ResultData-derived object: an output flag, a print-style data set
' created empty at construction, header and detail arrays, a report number, an office name and an
' array number. The header and detail arrays stay Nothing until assigned and are held by
' reference, so edits through the caller's array show here. Only the print-style data set exists
' from construction. Nothing in the class checks that the array number falls within either array's
' bounds or that the two arrays line up.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 損益計算表 出力結果データ
''' </summary>
''' <remarks>Section : 
''' 　History : 2014/05/28
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbRengetsuSonnekihyoOutputResultData
    Inherits Framework.Data.ResultData


    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>出力対象データ有無</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>印刷スタイルデータ</summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData

    ''' <summary>帳票用データ明細 ヘッダー部 </summary>
    Private m_ZaiRengetsuSonnekihyoHeaderDs() As CZaiRengetsuSonnekihyoHeaderData

    ''' <summary>帳票用データ明細 明細部 </summary>
    Private m_ZaiRengetsuSonnekihyoMeisaiDs() As CZaiRengetsuSonnekihyoMeisaiData

    ''' <summary>帳票用番号</summary>
    Private m_ChohyoNumber As Integer

    ''' <summary>事務所名</summary>
    Private m_JimushoName As String

    ''' <summary>配列番号</summary>
    Private m_HairetsuNumber As Integer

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
            ' False by default, so a consumer skips output unless the builder sets it.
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
            ' Never Nothing on a fresh instance because the field is created with New.
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 帳票用データ明細 ヘッダー部データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ZaiRengetsuSonnekihyoHeaderDs() As CZaiRengetsuSonnekihyoHeaderData()
        Get
            ' Returns the stored array itself; Nothing until assigned.
            Return m_ZaiRengetsuSonnekihyoHeaderDs
        End Get
        Set(ByVal Value As CZaiRengetsuSonnekihyoHeaderData())
            ' The previous array is simply dropped; no copy is made of the new one.
            m_ZaiRengetsuSonnekihyoHeaderDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 帳票用データ明細 明細部データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ZaiRengetsuSonnekihyoMeisaiDs() As CZaiRengetsuSonnekihyoMeisaiData()
        Get
            ' Nothing until assigned; its length is independent of the header array's.
            Return m_ZaiRengetsuSonnekihyoMeisaiDs
        End Get
        Set(ByVal Value As CZaiRengetsuSonnekihyoMeisaiData())
            m_ZaiRengetsuSonnekihyoMeisaiDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 帳票用番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ChohyoNumber() As Integer
        Get
            ' 0 until set.
            Return m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            m_ChohyoNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' 事務所名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property JimushoName() As String
        Get
            ' Nothing until set.
            Return m_JimushoName
        End Get
        Set(ByVal Value As String)
            m_JimushoName = Value
        End Set
    End Property

    ''' <summary>
    ''' 配列番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property HairetsuNumber() As Integer
        Get
            ' Defaults to 0; nothing here compares it with the length of either array.
            Return m_HairetsuNumber
        End Get
        Set(ByVal Value As Integer)
            m_HairetsuNumber = Value
        End Set
    End Property
End Class
