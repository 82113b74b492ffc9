' Carries the outcome of a budget output run: whether output data exists, the style settings
' master row, the report code, header and detail row lists of the CZaiYosanKanriOutput types, and
' an array index. It has the same shape as ZaiKaYosanKanriFormOutputResultData but uses different
' row types, so one cannot be passed where the other is expected. Every property stores and
' returns its field as is, without checks or links between members.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


''' <summary>
''' 「決算参考資料」を出力する様式設定マスタ（Zai_M)を格納するクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKaYosanKanriOutputResultData : Inherits ResultData
    ''' <summary>
    ''' The explicit False here and 0 on the index match the Visual Basic defaults, so a fresh
    ''' result reports no output data and index 0.
    ''' </summary>
    Private m_OutputDataFlg As Boolean = False
    Private m_OutputStyleDs As ZaiOutputStyleData
    Private m_ChohyoNumber As Integer
    ''' <summary>
    ''' Both lists stay Nothing until assigned, so code that reads them before a setter runs must
    ''' check for Nothing.
    ''' </summary>
    Private m_YosanKanriOutputHeaderDs As List(Of CZaiYosanKanriOutputHeaderData)
    Private m_YosanKanriOutputMeisaiDs As List(Of CZaiYosanKanriOutputMeisaiData)
    Private m_HairetsuNumber As Integer = 0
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
    '''  様式設定マスタ（Zai_M)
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
    ''' ヘッダー取得データ 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property YosanKanriOutputHeaderDs() As List(Of CZaiYosanKanriOutputHeaderData)
        Get
            Return Me.m_YosanKanriOutputHeaderDs
        End Get
        Set(ByVal value As List(Of CZaiYosanKanriOutputHeaderData))
            Me.m_YosanKanriOutputHeaderDs = value
        End Set
    End Property

    ''' <summary>
    ''' 明細取得データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property YosanKanriOutputMeisaiData() As List(Of CZaiYosanKanriOutputMeisaiData)
        Get
            ' The property is named YosanKanriOutputMeisaiData, not ending in Ds like the header
            ' list, so callers must use this name to reach the detail rows.
            Return Me.m_YosanKanriOutputMeisaiDs
        End Get
        Set(ByVal value As List(Of CZaiYosanKanriOutputMeisaiData))
            Me.m_YosanKanriOutputMeisaiDs = value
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
