' Holds the output of the first statement's internal processing: a data-present flag, the output
' style, a header, three detail datasets (statement details, 引当金 details and 製造原価 details) and an
' Integer 不全資産 marker. The constructor allocates the header and the three detail containers; the
' output style starts as Nothing, the flag as False and the marker as 0.
' ZaiGtEigyoShushihyoOutputResultData creates one of these in its constructor and exposes it as
' EigyoShushihyoNaibuResultDs.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【内部処理用】国立大学会計用営業収支計算書内部処理結果用クラス
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiGtEigyoShushihyoNaibuResultData
    Inherits ResultData

    ' データ有無
    Private m_OutputDataFlg As Boolean
    ' 出力形式クラス
    Private m_OutputStyleDs As ZaiOutputStyleData
    ' 営業収支計算書内訳表ヘッダークラス
    Private m_EigyoShushihyoHeaderDs As CZaiEigyoShushihyoHeaderData
    ' 営業収支計算書内訳表明細クラス
    Private m_EigyoShushihyoMeisaiDs As CZaiEigyoShushihyoMeisaiData
    ' 引当金内訳表明細クラス
    Private m_HikiateMeisaiDs As CZaiHikiatekinMeisaiData
    ' 製造原価計算年報（内訳表）明細クラス
    Private m_SeizoGenkaMeisaiDs As CZaiSeizoGenkaMeisaiData
    '不全資産データ有無（0：なし, 1:あり）
    Private m_FusenshiKbn As Integer

    ''' <summary>
    ''' Creates four containers. OutputStyleDs is left Nothing here, just as in
    ''' ZaiGtEigyoShushihyo2NaibuResultData.
    ''' </summary>
    Public Sub New()
        Me.m_EigyoShushihyoHeaderDs = New CZaiEigyoShushihyoHeaderData()
        Me.m_EigyoShushihyoMeisaiDs = New CZaiEigyoShushihyoMeisaiData()
        Me.m_HikiateMeisaiDs = New CZaiHikiatekinMeisaiData()
        Me.m_SeizoGenkaMeisaiDs = New CZaiSeizoGenkaMeisaiData()
    End Sub

    ''' <summary>
    ''' データ有無
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            ' False until set, so an unfilled result reports no data.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 出力形式クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 営業収支計算書内訳表ヘッダークラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoHeaderDs() As CZaiEigyoShushihyoHeaderData
        Get
            Return Me.m_EigyoShushihyoHeaderDs
        End Get
        Set(ByVal Value As CZaiEigyoShushihyoHeaderData)
            ' Replacing the header leaves the three detail datasets as they are, since each is a
            ' separate field.
            Me.m_EigyoShushihyoHeaderDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 営業収支計算書内訳表明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoMeisaiDs() As CZaiEigyoShushihyoMeisaiData
        Get
            Return Me.m_EigyoShushihyoMeisaiDs
        End Get
        Set(ByVal Value As CZaiEigyoShushihyoMeisaiData)
            Me.m_EigyoShushihyoMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 引当金内訳表明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HikiateMeisaiDs() As CZaiHikiatekinMeisaiData
        Get
            Return Me.m_HikiateMeisaiDs
        End Get
        Set(ByVal Value As CZaiHikiatekinMeisaiData)
            ' Stored without any check; Nothing replaces the constructor's container, and readers
            ' then get Nothing.
            Me.m_HikiateMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 製造原価計算年報（内訳表）明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SeizoGenkaMeisaiDs() As CZaiSeizoGenkaMeisaiData
        Get
            Return Me.m_SeizoGenkaMeisaiDs
        End Get
        Set(ByVal Value As CZaiSeizoGenkaMeisaiData)
            Me.m_SeizoGenkaMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 不全資産データ有無（0：なし, 1:あり）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property FusenshiKbn() As Integer
        Get
            ' Starts at 0, the documented none value.
            Return Me.m_FusenshiKbn
        End Get
        Set(ByVal Value As Integer)
            ' Any Integer is accepted here, not only the documented 0 and 1.
            Me.m_FusenshiKbn = Value
        End Set
    End Property

End Class
