' Wraps the results of both statements for output: an outer data flag, the output style, a 帳票連番,
' the two internal result objects, an output 区分 for each statement, a 不全資産 marker and a 未指定勘定科目
' list. Constructing it builds both inner results, whose own constructors then build their header
' and detail containers. After New, the whole tree is therefore in place except every
' OutputStyleDs and MishiteiKamokuListDs. The outer OutputDataFlg and FusenshiKbn are separate
' from the inner objects' properties of the same names, and no code here keeps them in step, so
' whoever fills this object must set each level explicitly.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
''' <summary>
''' 国立大学会計用営業収支計算書出力用クラス
''' </summary>
<ClassVersion("11.1.20")> _
Public Class ZaiGtEigyoShushihyoOutputResultData
    Inherits ResultData
#Region "メンバー"
    ''' <summary>
    ''' データ有無
    ''' </summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>
    ''' 出力形式
    ''' </summary>
    Private m_OutputStyleDs As ZaiOutputStyleData
    ''' <summary>
    ''' 帳票連番
    ''' </summary>
    Private m_ChohyoNumber As Integer
    ''' <summary>
    ''' 営業収支計算書データ
    ''' </summary>
    Private m_EigyoShushihyoNaibuResultDs As ZaiGtEigyoShushihyoNaibuResultData
    ''' <summary>
    ''' 営業収支２計算書データ
    ''' </summary>
    Private m_EigyoShushihyo2NaibuResultDs As ZaiGtEigyoShushihyo2NaibuResultData
    ''' <summary>
    ''' 営業収支計算書出力区分
    ''' </summary>
    Private m_EigyoShushihyoOutputKbn As Integer
    ''' <summary>
    ''' 営業収支2計算書出力区分
    ''' </summary>
    Private m_EigyoShushihyo2OutputKbn As Integer
    ''' <summary>
    ''' 不全資産データ有無（0：なし, 1:あり）
    ''' </summary>
    Private m_FusenshiKbn As Integer
    ''' <summary>
    ''' 未指定勘定科目クラス
    ''' </summary>
    Private m_MishiteiKamokuListDs As CZaiChohyoMishiteiKamokuListData
#End Region
#Region "プロパティ"
    ''' <summary>
    ''' プロパティ:データ有無(OutputDataFlg)
    ''' </summary>
''' <value></value>
''' <returns></returns>
''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            ' Outer flag only; reading it does not consult the OutputDataFlg of either inner
            ' result.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティ:出力形式クラス(OutputStyleDs)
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
    ''' プロパティ:帳票連番(ChohyoNumber)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ChohyoNumber() As Integer
        Get
            ' Holds 0 until assigned, because no numbering is generated here.
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティ:営業収支計算書内部結果クラス(ZaiGtEigyoShushihyoNaibuResultData)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoNaibuResultDs() As ZaiGtEigyoShushihyoNaibuResultData
        Get
            Return Me.m_EigyoShushihyoNaibuResultDs
        End Get
        Set(ByVal value As ZaiGtEigyoShushihyoNaibuResultData)
            ' Assigning Nothing removes the inner result the constructor created, and an
            ' expression such as EigyoShushihyoNaibuResultDs.EigyoShushihyoMeisaiDs would then
            ' throw NullReferenceException.
            Me.m_EigyoShushihyoNaibuResultDs = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティ:営業収支２計算書内部結果クラス(ZaiGtEigyoShushihyo2NaibuResultData)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyo2NaibuResultDs() As ZaiGtEigyoShushihyo2NaibuResultData
        Get
            Return Me.m_EigyoShushihyo2NaibuResultDs
        End Get
        Set(ByVal value As ZaiGtEigyoShushihyo2NaibuResultData)
            ' Same as the first inner result: replaceable by any value, including Nothing, with no
            ' check.
            Me.m_EigyoShushihyo2NaibuResultDs = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティ:営業収支計算書出力区分(EigyoShushihyoOutputKbn)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoOutputKbn() As Integer
        Get
            Return Me.m_EigyoShushihyoOutputKbn
        End Get
        Set(ByVal value As Integer)
            ' Each statement has its own Integer selector defaulting to 0. The class does not
            ' relate either selector to whether the matching inner result holds data.
            Me.m_EigyoShushihyoOutputKbn = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティ:営業収支２計算書出力区分(EigyoShushihyo2OutputKbn)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyo2OutputKbn() As Integer
        Get
            Return Me.m_EigyoShushihyo2OutputKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_EigyoShushihyo2OutputKbn = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティ:不全資産データ有無（0：なし, 1:あり）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property FusenshiKbn() As Integer
        Get
            Return Me.m_FusenshiKbn
        End Get
        Set(ByVal value As Integer)
            ' Defaults to 0 and accepts any Integer. It is not copied to or from the inner
            ' results' FusenshiKbn values.
            Me.m_FusenshiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティ:未指定勘定科目リスト情報クラス(MishiteiKamokuListDs)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property MishiteiKamokuListDs() As CZaiChohyoMishiteiKamokuListData
        Get
            ' Not created by the constructor, so it is Nothing until assigned.
            Return Me.m_MishiteiKamokuListDs
        End Get
        Set(ByVal value As CZaiChohyoMishiteiKamokuListData)
            Me.m_MishiteiKamokuListDs = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Each New here also runs the inner class's constructor, which allocates that result's
        ' header and detail containers.
        Me.m_EigyoShushihyoNaibuResultDs = New ZaiGtEigyoShushihyoNaibuResultData
        Me.m_EigyoShushihyo2NaibuResultDs = New ZaiGtEigyoShushihyo2NaibuResultData
    End Sub
#End Region
End Class
