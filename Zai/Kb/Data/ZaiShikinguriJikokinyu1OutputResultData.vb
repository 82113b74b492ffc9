' Packs one output into a ResultData-derived object: an output flag, a print-style data set
' created empty at construction, a report number, and three arrays for header, detail and
' reference-table rows. The three arrays are Nothing until assigned and are independent
' references, so each may have its own length or be missing altogether. No method here combines or
' checks them, so consumers must check each array before use. Only the print-style data set exists
' from construction.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 資金繰り-自己金融1出力結果データ
''' </summary>
''' <remarks>Section : 
''' 　History : 2014/02/10 CT02368-1_資金繰り表差異対応
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiShikinguriJikokinyu1OutputResultData
    Inherits ResultData

    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>出力対象データ有無</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>印刷スタイルデータ</summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData
    ''' <summary>帳票用番号</summary>
    Private m_ChohyoNumber As Integer
    ''' <summary>資金繰り-自己金融1 ヘッダーデータ </summary>
    Private m_ShikinguriJikokinyu1HeaderDs As CZaiShikinguriJikokinyu1HeaderData()
    ''' <summary>資金繰り-自己金融1 明細データ</summary>
    Private m_ShikinguriJikokinyu1MeisaiDs As CZaiShikinguriJikokinyu1MeisaiData()
    ''' <summary>資金繰り-自己金融1 参考表データ</summary>
    Private m_ShikinguriJikokinyu1SankouMeisaiDs As CZaiShikinguriJikokinyu1SankouMeisaiData()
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
            ' False by default, so nothing is output unless the builder sets it.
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
            ' Returns the instance made at construction unless replaced.
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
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
    ''' 資金繰り-自己金融1 ヘッダーデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ShikinguriJikokinyu1HeaderDs() As CZaiShikinguriJikokinyu1HeaderData()
        Get
            ' Nothing until assigned.
            Return m_ShikinguriJikokinyu1HeaderDs
        End Get
        Set(ByVal Value As CZaiShikinguriJikokinyu1HeaderData())
            ' Stores the caller's array itself, so changes made through either reference are
            ' shared.
            m_ShikinguriJikokinyu1HeaderDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 資金繰り-自己金融1 明細データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ShikinguriJikokinyu1MeisaiDs() As CZaiShikinguriJikokinyu1MeisaiData()
        Get
            ' Nothing until assigned; its length need not match the header array's.
            Return m_ShikinguriJikokinyu1MeisaiDs
        End Get
        Set(ByVal Value As CZaiShikinguriJikokinyu1MeisaiData())
            m_ShikinguriJikokinyu1MeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 資金繰り-自己金融1 参考表データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ShikinguriJikokinyu1SankouMeisaiDs() As CZaiShikinguriJikokinyu1SankouMeisaiData()
        Get
            ' Nothing until assigned, separately from the other two arrays; a consumer that
            ' expects reference rows must test for Nothing first.
            Return m_ShikinguriJikokinyu1SankouMeisaiDs
        End Get
        Set(ByVal Value As CZaiShikinguriJikokinyu1SankouMeisaiData())
            ' Setting Nothing is accepted and simply clears the reference.
            m_ShikinguriJikokinyu1SankouMeisaiDs = Value
        End Set
    End Property

End Class
