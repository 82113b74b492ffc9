' Carries the outcome of a budget form output run: whether any output data was found, the style
' settings master row, the report code, the header and detail row lists, and an array index. Each
' value sits in a private field behind a get/set property that stores and returns it unchanged,
' with no checks and no link between members. The caller must keep the members consistent, for
' example setting OutputDataFlg to match whether the lists hold rows.
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Data


''' <summary>
''' 出力実行結果格納データクラス（様式設定マスタから取得）
''' </summary>
''' <remarks></remarks>
Public Class ZaiKaYosanKanriFormOutputResultData : Inherits ResultData
    ''' <summary>
    ''' Starts as False, so a result that is never filled in reports no output data.
    ''' </summary>
    Private m_OutputDataFlg As Boolean  '出力データの有無
    Private m_OutputStyleDs As ZaiOutputStyleData   '様式設定マスタ（Zai_M)
    ''' <summary>
    ''' Typed as Integer rather than ZaiKaConst.ChohyoNumber, so it takes any value, not only the
    ''' enum's 1 or 13.
    ''' </summary>
    Private m_ChohyoNumber As Integer   '調書コード 
    ''' <summary>
    ''' Neither list is created here, so both stay Nothing until assigned. The getters hand back the
    ''' stored reference, so rows added through a returned list also change the list this object
    ''' holds.
    ''' </summary>
    Private m_YosanKanriFormHeaderDs As List(Of CZaiYosanKanriFormOutputHeaderData)   'ヘッダ部分取得データセット
    Private m_YosanKanriFormMeisaiDs As List(Of CZaiYosanKanriFormOutputMeisaiData)   '明細部分取得データセット
    ''' <summary>
    ''' Starts at 0, and nothing here ties it to the bounds of either list.
    ''' </summary>
    Private m_HairetsuNumber As Integer '配列番号

    ''' <summary>
    ''' 出力データの有無
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 様式設定マスタ（Zai_M)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>
    ''' 調書コード 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ChohyoNumber() As Integer
        Get
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>
    ''' ヘッダ部分取得データセット
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property YosanKanriFormHeaderDs() As List(Of CZaiYosanKanriFormOutputHeaderData)
        Get
            Return Me.m_YosanKanriFormHeaderDs
        End Get
        Set(ByVal value As List(Of CZaiYosanKanriFormOutputHeaderData))
            Me.m_YosanKanriFormHeaderDs = value
        End Set
    End Property

    ''' <summary>
    ''' 明細部分取得データセット
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property YosanKanriFormMeisaiDs() As List(Of CZaiYosanKanriFormOutputMeisaiData)
        Get
            Return Me.m_YosanKanriFormMeisaiDs
        End Get
        Set(ByVal value As List(Of CZaiYosanKanriFormOutputMeisaiData))
            Me.m_YosanKanriFormMeisaiDs = value
        End Set
    End Property

    ''' <summary>
    ''' 配列番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HairetsuNumber() As Integer
        Get
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_HairetsuNumber = value
        End Set
    End Property
End Class
