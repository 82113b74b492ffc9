' Holds the inputs for the second operating income and expenditure statement's internal
' processing. It keeps three parallel balance sets, 札勘定科目別, 勘定科目別 and 合計勘定科目, each for an
' unprefixed slot, the 前年度末 slot and the 前前年度末 slot, along with office, output-style, month-count
' and fiscal-year data and five Integer selectors. The constructor creates empty containers for
' the nine balance slots, and a caller then fills them or replaces them through the matching
' properties. Every other reference starts as Nothing and every Integer as 0. No member validates
' a value or ties one property to another; the class only stores what it is given.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【内部処理用】国立大学会計用営業収支計算書２内部処理入力用クラス
''' </summary>
<ClassVersion("1.7.0")> _
Public Class ZaiGtEigyoShushihyo2NaibuInputData
    Inherits ResultData

    ' 札勘定科目別残高クラス
    Private m_EigyoShushihyoZandakaDs As CZaiEigyoShushihyoZandakaData
    ' 前年度末　札勘定科目別残高クラス
    Private m_EigyoShushihyoZandakaZenDs As CZaiEigyoShushihyoZandakaData
    ' 前前年度末　札勘定科目別残高クラス
    Private m_EigyoShushihyoZandakaZenzenDs As CZaiEigyoShushihyoZandakaData

    ' 勘定科目別残高クラス
    Private m_KamokuZandakaDs As CZaiKamokuZandakaData
    ' 前年度末　勘定科目別残高クラス
    Private m_KamokuZandakaZenDs As CZaiKamokuZandakaData
    ' 前前年度末　勘定科目別残高クラス
    Private m_KamokuZandakaZenzenDs As CZaiKamokuZandakaData

    ' 合計勘定科目残高クラス
    Private m_GokeikamokuZandakaDs As CZaiGokeiKamokuZandakaData
    ' 前年度末　合計勘定科目残高クラス
    Private m_GokeikamokuZandakaZenDs As CZaiGokeiKamokuZandakaData
    ' 前前年度末　合計勘定科目残高クラス
    Private m_GokeikamokuZandakaZenzenDs As CZaiGokeiKamokuZandakaData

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
    ' 決算仕訳区分
    Private m_KessanShiwakeKbn As Integer
    ' 金額単位
    Private m_KingakuTanni As Integer

    ''' <summary>
    ''' Allocates all nine balance containers so that each balance property returns an object right
    ''' after construction. JimushoInfoDs, OutputStyleDs, TsukisuDs and JigyoNendoData are not
    ''' created here and stay Nothing until assigned, and KiKbn, the two output months,
    ''' KessanShiwakeKbn and KingakuTanni start at 0.
    ''' </summary>
    Public Sub New()
        Me.m_EigyoShushihyoZandakaDs = New CZaiEigyoShushihyoZandakaData()
        Me.m_EigyoShushihyoZandakaZenDs = New CZaiEigyoShushihyoZandakaData()
        ' Each period gets its own New instance rather than sharing one with another slot, so the
        ' unprefixed, 前年度末 and 前前年度末 containers start out as distinct objects.
        Me.m_EigyoShushihyoZandakaZenzenDs = New CZaiEigyoShushihyoZandakaData()
        Me.m_KamokuZandakaDs = New CZaiKamokuZandakaData()
        Me.m_KamokuZandakaZenDs = New CZaiKamokuZandakaData()
        Me.m_KamokuZandakaZenzenDs = New CZaiKamokuZandakaData()
        Me.m_GokeikamokuZandakaDs = New CZaiGokeiKamokuZandakaData()
        Me.m_GokeikamokuZandakaZenDs = New CZaiGokeiKamokuZandakaData()
        Me.m_GokeikamokuZandakaZenzenDs = New CZaiGokeiKamokuZandakaData()
    End Sub

    ''' <summary>
    ''' 札勘定科目別残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoZandakaDs() As CZaiEigyoShushihyoZandakaData
        Get
            ' Never Nothing after construction unless a caller has passed Nothing to the setter.
            Return Me.m_EigyoShushihyoZandakaDs
        End Get
        Set(ByVal Value As CZaiEigyoShushihyoZandakaData)
            ' Stored without any check, so passing Nothing discards the container the constructor
            ' made, and later reads of this property return Nothing.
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
            Me.m_EigyoShushihyoZandakaZenDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 前前年度末　札勘定科目別残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EigyoShushihyoZandakaZenzenDs() As CZaiEigyoShushihyoZandakaData
        Get
            Return Me.m_EigyoShushihyoZandakaZenzenDs
        End Get
        Set(ByVal Value As CZaiEigyoShushihyoZandakaData)
            ' Same contract as the other 札 balance slots: created by the constructor, then
            ' overwritten exactly as given.
            Me.m_EigyoShushihyoZandakaZenzenDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 勘定科目別残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KamokuZandakaDs() As CZaiKamokuZandakaData
        Get
            Return Me.m_KamokuZandakaDs
        End Get
        Set(ByVal Value As CZaiKamokuZandakaData)
            ' The 勘定科目別 slots follow the same pattern as the 札 slots: allocated up front and
            ' replaceable by any value, including Nothing.
            Me.m_KamokuZandakaDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 前年度末　勘定科目別残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KamokuZandakaZenDs() As CZaiKamokuZandakaData
        Get
            Return Me.m_KamokuZandakaZenDs
        End Get
        Set(ByVal Value As CZaiKamokuZandakaData)
            Me.m_KamokuZandakaZenDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 前前年度末　勘定科目別残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KamokuZandakaZenzenDs() As CZaiKamokuZandakaData
        Get
            Return Me.m_KamokuZandakaZenzenDs
        End Get
        Set(ByVal Value As CZaiKamokuZandakaData)
            Me.m_KamokuZandakaZenzenDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 合計勘定科目残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property GokeiKamokuZandakaDs() As CZaiGokeiKamokuZandakaData
        Get
            ' The backing field is spelled m_GokeikamokuZandakaDs with a lowercase k, while the
            ' property is GokeiKamokuZandakaDs; VB ignores that case difference in identifiers.
            Return Me.m_GokeikamokuZandakaDs
        End Get
        Set(ByVal Value As CZaiGokeiKamokuZandakaData)
            Me.m_GokeikamokuZandakaDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 前年度末　合計勘定科目残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property GokeiKamokuZandakaZenDs() As CZaiGokeiKamokuZandakaData
        Get
            Return Me.m_GokeikamokuZandakaZenDs
        End Get
        Set(ByVal Value As CZaiGokeiKamokuZandakaData)
            Me.m_GokeikamokuZandakaZenDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 前前年度末　合計勘定科目残高クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property GokeiKamokuZandakaZenzenDs() As CZaiGokeiKamokuZandakaData
        Get
            Return Me.m_GokeikamokuZandakaZenzenDs
        End Get
        Set(ByVal Value As CZaiGokeiKamokuZandakaData)
            ' Like every setter here, this one does no type-specific or period check, so a set
            ' built for another period can be stored in the 前前年度末 slot without error.
            Me.m_GokeikamokuZandakaZenzenDs = Value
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
            ' Has no default, because the constructor leaves it Nothing; a reader must have it
            ' assigned first.
            Return Me.m_JimushoInfoDs
        End Get
        Set(ByVal Value As CmmJimushoInfoData)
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
            ' Starts as Nothing, unlike the nine balance containers, so code that reads style
            ' settings through this property needs it set beforehand.
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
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
            ' Also left Nothing by the constructor, so it must be assigned before use.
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
            ' Array of fiscal-year records that starts as Nothing rather than as an empty array,
            ' so loops or Length reads must allow for Nothing. The setter accepts an array of any
            ' length, including zero.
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
            ' Accepts any Integer; no set of allowed values is enforced here.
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
            ' OutputMonthFrom and OutputMonthTo are stored independently. Nothing here requires
            ' From to be at most To or either to fall in a month range; for example, From 10 and
            ' To 3 are both stored as given.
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
            ' Defaults to 0 when never assigned, so a reader cannot tell an explicit 0 from an
            ' unset value.
            Me.m_KessanShiwakeKbn = Value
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
            ' Held as a raw Integer; no scaling by this unit is applied to any of the balance data
            ' in this class.
            Me.m_KingakuTanni = Value
        End Set
    End Property

End Class
