' Packs one output into a ResultData-derived object: an output flag, a print-style data set
' created empty at construction, and four arrays for header, detail, repayment detail and rate
' detail rows. Every array starts as Nothing and is replaced whole through its setter, so each is
' independently present or absent and may differ in length from the others. There is no
' report-number member here and no Dispose. No code here relates entries across the four arrays by
' index.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 資金繰り-自己金融2出力結果データ
''' </summary>
''' <remarks>Section : 
''' 　History : 2014/02/26 10026-1_資金繰り自己金融2出力対象追加
'''             2014/04/01 No.247
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiShikinguriJikokinyu2OutputResultData
    Inherits ResultData

    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>出力対象データ有無</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>印刷スタイルデータ</summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData
    ''' <summary>資金繰り-自己金融2 ヘッダーデータ </summary>
    Private m_ShikinguriJikokinyu2HeaderDs As CZaiShikinguriJikokinyu2HeaderData()
    ''' <summary>資金繰り-自己金融2 明細データ</summary>
    Private m_ShikinguriJikokinyu2MeisaiDs As CZaiShikinguriJikokinyu2MeisaiData()
    ''' <summary>自己金融2 返済額明細データ</summary>
    Private m_JikokinyuShikintsukaimichi2MeisaiDs As CZaiJikokinyuShikintsukaimichi2MeisaiData()
    ''' <summary>金融機関実質金利2明細データ</summary>
    Private m_KinyukikanJisshitsukinri2MeisaiDs As CZaiKinyukikanJisshitsukinri2MeisaiData()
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
            ' Non-Nothing on a fresh instance because the field is created with New.
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 資金繰り-自己金融2 ヘッダーデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ShikinguriJikokinyu2HeaderDs() As CZaiShikinguriJikokinyu2HeaderData()
        Get
            ' Nothing until assigned.
            Return m_ShikinguriJikokinyu2HeaderDs
        End Get
        Set(ByVal Value As CZaiShikinguriJikokinyu2HeaderData())
            ' Keeps the caller's array by reference; no copy is taken.
            m_ShikinguriJikokinyu2HeaderDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 資金繰り-自己金融2 明細データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ShikinguriJikokinyu2MeisaiDs() As CZaiShikinguriJikokinyu2MeisaiData()
        Get
            ' Nothing until assigned; length independent of the header array.
            Return m_ShikinguriJikokinyu2MeisaiDs
        End Get
        Set(ByVal Value As CZaiShikinguriJikokinyu2MeisaiData())
            m_ShikinguriJikokinyu2MeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 自己金融2 返済額明細データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property JikokinyuShikintsukaimichi2MeisaiDs() As CZaiJikokinyuShikintsukaimichi2MeisaiData()
        Get
            ' Nothing until assigned; consumers must check it separately from the other arrays.
            Return m_JikokinyuShikintsukaimichi2MeisaiDs
        End Get
        Set(ByVal Value As CZaiJikokinyuShikintsukaimichi2MeisaiData())
            ' Replacing the array drops the previous one without touching its elements.
            m_JikokinyuShikintsukaimichi2MeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 金融機関実質金利2明細データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property KinyukikanJisshitsukinri2MeisaiDs() As CZaiKinyukikanJisshitsukinri2MeisaiData()
        Get
            ' Nothing until assigned, like the other three arrays.
            Return m_KinyukikanJisshitsukinri2MeisaiDs
        End Get
        Set(ByVal Value As CZaiKinyukikanJisshitsukinri2MeisaiData())
            ' Accepts Nothing, which removes these rows from the result.
            m_KinyukikanJisshitsukinri2MeisaiDs = Value
        End Set
    End Property

End Class
