' Holds the inputs for the first operating income and expenditure statement's internal processing:
' 札勘定科目別 balances for an unprefixed slot and the 前年度末 slot, plus office, output-style, month-count
' and fiscal-year data and five Integer selectors. It carries a subset of the members of
' ZaiGtEigyoShushihyo2NaibuInputData, but the two classes are independent, so a change made to one
' is not reflected in the other. The constructor allocates only the two balance containers; every
' other reference starts as Nothing and every Integer at 0.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【内部処理用】国立大学会計用営業収支計算書内部処理入力用クラス
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiGtEigyoShushihyoNaibuInputData
    Inherits ResultData

    ' 札勘定科目別残高クラス
    Private m_EigyoShushihyoZandakaDs As CZaiEigyoShushihyoZandakaData
    ' 前年度末　札勘定科目別残高クラス
    Private m_EigyoShushihyoZandakaZenDs As CZaiEigyoShushihyoZandakaData
    ' 事務所情報クラス
    Private m_JimushoInfoDs As CmmJimushoInfoData
    ' 出力形式クラス
    Private m_OutputStyleDs As ZaiOutputStyleData
    ' 月数クラス
    Private m_TsukisuDs As CZaiTsukisuData
    ' 事業年度クラス
    Private m_JigyoNendoData As ZaiFw6JigyoNendoData()

    ' 期区分
    Private m_KiKbn As Integer
    ' 出力月自
    Private m_OutputMonthFrom As Integer
    ' 出力月至
    Private m_OutputMonthTo As Integer
    ' 金額単位
    Private m_KingakuTanni As Integer
    ' 決算仕訳区分
    Private m_KessanShiwakeKbn As Integer

    ''' <summary>
    ''' Only the two balance slots are created, so their properties return objects right away, while
    ''' every other reference property returns Nothing until assigned.
    ''' </summary>
    Public Sub New()
        Me.m_EigyoShushihyoZandakaDs = New CZaiEigyoShushihyoZandakaData()
        Me.m_EigyoShushihyoZandakaZenDs = New CZaiEigyoShushihyoZandakaData()
    End Sub

    ''' <summary>
    ''' 札勘定科目別残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoZandakaDs() As CZaiEigyoShushihyoZandakaData
        Get
            Return Me.m_EigyoShushihyoZandakaDs
        End Get
        Set(ByVal Value As CZaiEigyoShushihyoZandakaData)
            ' Stored as given with no check; passing Nothing replaces the container built in the
            ' constructor.
            Me.m_EigyoShushihyoZandakaDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 前年度末　札勘定科目別残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoZandakaZenDs() As CZaiEigyoShushihyoZandakaData
        Get
            Return Me.m_EigyoShushihyoZandakaZenDs
        End Get
        Set(ByVal Value As CZaiEigyoShushihyoZandakaData)
            ' The 前年度末 slot is a separate instance from the unprefixed slot, so filling one does
            ' not fill the other.
            Me.m_EigyoShushihyoZandakaZenDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 事務所情報クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property JimushoInfoDs() As CmmJimushoInfoData
        Get
            Return Me.m_JimushoInfoDs
        End Get
        Set(ByVal Value As CmmJimushoInfoData)
            ' Not created by the constructor, so it is Nothing until a caller sets it.
            Me.m_JimushoInfoDs = Value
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
            ' Also starts as Nothing; any code reading style settings needs this assigned first.
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 月数クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TsukisuDs() As CZaiTsukisuData
        Get
            Return Me.m_TsukisuDs
        End Get
        Set(ByVal Value As CZaiTsukisuData)
            Me.m_TsukisuDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 事業年度クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property JigyoNendoData() As ZaiFw6JigyoNendoData()
        Get
            ' Starts as Nothing rather than an empty array; the setter accepts an array of any
            ' length.
            Return Me.m_JigyoNendoData
        End Get
        Set(ByVal Value As ZaiFw6JigyoNendoData())
            Me.m_JigyoNendoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 期区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 出力月自
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputMonthFrom() As Integer
        Get
            Return Me.m_OutputMonthFrom
        End Get
        Set(ByVal Value As Integer)
            ' No check that OutputMonthFrom is at most OutputMonthTo or that either falls in a
            ' month range; both are stored exactly as passed.
            Me.m_OutputMonthFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' 出力月至
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputMonthTo() As Integer
        Get
            Return Me.m_OutputMonthTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputMonthTo = Value
        End Set
    End Property

    ''' <summary>
    ''' 金額単位
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KingakuTanni() As Integer
        Get
            Return Me.m_KingakuTanni
        End Get
        Set(ByVal Value As Integer)
            ' Here 金額単位 is declared before 決算仕訳区分, the reverse of the order in
            ' ZaiGtEigyoShushihyo2NaibuInputData; the order has no effect on behaviour.
            Me.m_KingakuTanni = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算仕訳区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KessanShiwakeKbn() As Integer
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            ' Defaults to 0 when unset, so an explicit 0 and a missing value look the same to a
            ' reader.
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property

End Class
