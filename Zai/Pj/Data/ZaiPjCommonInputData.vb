' Holds the criteria for a project report run: start and end month counts, department and project
' code ranges, an amount unit, an output granularity string and three on/off switches. Every
' property is a plain get and set over its own private field with no validation. Range order, code
' format and allowed values are therefore left to whoever fills or reads the object, and the
' members can be set in any order.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' There is no constructor, so a new instance has every String field as Nothing, both month counts
''' at 0 and all three Boolean switches False until each is assigned.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjCommonInputData

    ''' <summary>
    ''' 機区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KiKbn() As String
        Get
            Return m_KiKbn
        End Get
        Set(ByVal value As String)
            m_KiKbn = value
        End Set
    End Property
    Private m_KiKbn As String

    ''' <summary>
    ''' 開始月
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromTsukisu() As Integer
        Get
            Return m_FromTsukisu
        End Get
        Set(ByVal value As Integer)
            m_FromTsukisu = value
        End Set
    End Property
    ''' <summary>
    ''' The two month counts are stored independently; a reversed pair such as 9 and 3 is kept as
    ''' given, so any range check belongs to the consumer.
    ''' </summary>
    Private m_FromTsukisu As Integer

    ''' <summary>
    ''' 終了月
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToTsukisu() As Integer
        Get
            Return m_ToTsukisu
        End Get
        Set(ByVal value As Integer)
            m_ToTsukisu = value
        End Set
    End Property
    Private m_ToTsukisu As Integer

    ''' <summary>
    ''' 決算仕訳を含む
    ''' True(含む)/False(含まない)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KessanShiwake() As Boolean
        Get
            Return m_KessanShiwake
        End Get
        Set(ByVal value As Boolean)
            m_KessanShiwake = value
        End Set
    End Property
    ''' <summary>
    ''' Typed Boolean here, while the same setting is a String in ZaiPjDaichoInputData and an
    ''' Integer in ZaiPjGenkaRengetsuInputData; under Option Strict On, copying between them needs
    ''' an explicit conversion.
    ''' </summary>
    Private m_KessanShiwake As Boolean

    ''' <summary>
    ''' 金額単位
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KingakuTanni() As String
        Get
            Return m_KingakuTanni
        End Get
        Set(ByVal value As String)
            m_KingakuTanni = value
        End Set
    End Property
    Private m_KingakuTanni As String

    ''' <summary>
    ''' 出力
    ''' BMN_TNI(部門単位)/SBMN_TNI(小部門単位)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Shutsuryoku() As String
        Get
            Return m_Shutsuryoku
        End Get
        Set(ByVal value As String)
            m_Shutsuryoku = value
        End Set
    End Property
    ''' <summary>
    ''' The setter accepts any string, Nothing included; the two values named in the summary are not
    ''' checked here.
    ''' </summary>
    Private m_Shutsuryoku As String

    ''' <summary>
    ''' 作表月完納PJ
    ''' True(あり)/False(なし)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property SakuhyotsukiKanPj() As Boolean
        Get
            Return m_SakuhyotsukiKanPj
        End Get
        Set(ByVal value As Boolean)
            m_SakuhyotsukiKanPj = value
        End Set
    End Property
    Private m_SakuhyotsukiKanPj As Boolean

    ''' <summary>
    ''' 前期完了PJ費用
    ''' True(含まない)/False(含む)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZenkiKanPjHiyo() As Boolean
        Get
            Return m_ZenkiKanPjHiyo
        End Get
        Set(ByVal value As Boolean)
            m_ZenkiKanPjHiyo = value
        End Set
    End Property
    ''' <summary>
    ''' The summary gives this switch the opposite polarity to KessanShiwake and SakuhyotsukiKanPj,
    ''' with True meaning exclusion, and the setter stores the value as passed without inverting it.
    ''' </summary>
    Private m_ZenkiKanPjHiyo As Boolean

    ''' <summary>
    ''' 開始部門コード
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromBumonCode() As String
        Get
            Return m_FromBumonCode
        End Get
        Set(ByVal value As String)
            m_FromBumonCode = value
        End Set
    End Property
    Private m_FromBumonCode As String

    ''' <summary>
    ''' 終了部門コード
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToBumonCode() As String
        Get
            Return m_ToBumonCode
        End Get
        Set(ByVal value As String)
            m_ToBumonCode = value
        End Set
    End Property
    ''' <summary>
    ''' Department and project ranges are raw strings; as text, 100 sorts before 20, so the outcome
    ''' of a range test depends on whether the consumer compares them as text or as numbers.
    ''' </summary>
    Private m_ToBumonCode As String

    ''' <summary>
    ''' 開始プロジェクトコード
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromProjectCode() As String
        Get
            Return m_FromProjectCode
        End Get
        Set(ByVal value As String)
            m_FromProjectCode = value
        End Set
    End Property
    Private m_FromProjectCode As String

    ''' <summary>
    ''' 終了プロジェクトコード
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToProjectCode() As String
        Get
            Return m_ToProjectCode
        End Get
        Set(ByVal value As String)
            m_ToProjectCode = value
        End Set
    End Property
    Private m_ToProjectCode As String

End Class
