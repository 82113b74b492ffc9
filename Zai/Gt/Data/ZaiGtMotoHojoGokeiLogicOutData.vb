' Carries one output record made of a category code, a month count, two internal IDs, four
' amounts, a text field, an unmatch code, a page number and a Boolean flag. The class only stores
' values. Each property reads or writes its own private field with no validation, conversion or
' side effect. Any rule on ranges, or on consistency between the amounts, must therefore be kept
' by whoever fills the record. It is Serializable and derives from ResultData, so any value placed
' in the Object-typed amounts must itself be serializable when the instance is serialized.
Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<Serializable()> _
<ClassVersion("1.0.1")> _
Public Class ZaiGtMotoHojoGokeiLogicOutData
    Inherits ResultData

#Region "Properties"

    ''' <summary>
    ''' 種別（"1"：基本財産、"2"：運用資産、"3"：その他資産、"4"：固定負債、"5"：その他負債）
    ''' </summary>
    Private m_Syubetsu As Integer
    ''' <summary>
    ''' Stored as a plain Integer, and nothing restricts it to the codes listed above. A new
    ''' instance holds 0, which is none of those codes.
    ''' </summary>
    Public Property Syubetsu() As Integer
        Get
            Return Me.m_Syubetsu
        End Get
        Set(value As Integer)
            Me.m_Syubetsu = value
        End Set
    End Property

    ''' <summary>
    ''' 月数
    ''' </summary>
    Private m_Tsukisuu As Integer
    Public Property Tsukisuu() As Integer
        Get
            Return Me.m_Tsukisuu
        End Get
        Set(value As Integer)
            Me.m_Tsukisuu = value
        End Set
    End Property

    ''' <summary>
    ''' 科目内部ID
    ''' </summary>
    Private m_KamokuNaibuID As Integer
    Public Property KamokuNaibuID() As Integer
        Get
            Return Me.m_KamokuNaibuID
        End Get
        Set(value As Integer)
            Me.m_KamokuNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 補助内部ID
    ''' </summary>
    Private m_HojoNaibuID As Integer
    Public Property HojoNaibuID() As Integer
        Get
            Return Me.m_HojoNaibuID
        End Get
        Set(value As Integer)
            Me.m_HojoNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 前残
    ''' </summary>
    Private m_Zenzan As Object
    ''' <summary>
    ''' Typed as Object rather than Decimal, so it may stay Nothing. A reader must test for Nothing
    ''' and convert the boxed value before doing arithmetic with it. KariKingaku, KashiKingaku and
    ''' Zandaka below behave the same way.
    ''' </summary>
    Public Property Zenzan() As Object
        Get
            Return Me.m_Zenzan
        End Get
        Set(value As Object)
            Me.m_Zenzan = value
        End Set
    End Property

    ''' <summary>
    ''' 借方金額
    ''' </summary>
    Private m_KariKingaku As Object
    Public Property KariKingaku() As Object
        Get
            Return Me.m_KariKingaku
        End Get
        Set(value As Object)
            Me.m_KariKingaku = value
        End Set
    End Property

    ''' <summary>
    ''' 貸方金額
    ''' </summary>
    Private m_KashiKingaku As Object
    Public Property KashiKingaku() As Object
        Get
            Return Me.m_KashiKingaku
        End Get
        Set(value As Object)
            Me.m_KashiKingaku = value
        End Set
    End Property

    ''' <summary>
    ''' 残高
    ''' </summary>
    Private m_Zandaka As Object
    ''' <summary>
    ''' Nothing in this class ties this balance to Zenzan, KariKingaku or KashiKingaku. If a balance
    ''' derived from them is wanted, the caller must compute it and assign it here.
    ''' </summary>
    Public Property Zandaka() As Object
        Get
            Return Me.m_Zandaka
        End Get
        Set(value As Object)
            Me.m_Zandaka = value
        End Set
    End Property

    ''' <summary>
    ''' 補助名称摘要
    ''' </summary>
    Private m_HojoNameTekiyo As String
    ''' <summary>
    ''' Starts as Nothing, not as an empty string, and stays Nothing until a caller assigns it. The
    ''' same holds for AnMatchKbn.
    ''' </summary>
    Public Property HojoNameTekiyo() As String
        Get
            Return Me.m_HojoNameTekiyo
        End Get
        Set(value As String)
            Me.m_HojoNameTekiyo = value
        End Set
    End Property


    ''' <summary>
    ''' アンマッチ区分
    ''' </summary>
    Private m_AnMatchKbn As String
    Public Property AnMatchKbn() As String
        Get
            Return Me.m_AnMatchKbn
        End Get
        Set(value As String)
            Me.m_AnMatchKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 自事業ページ
    ''' </summary>
    Private m_Page As Integer
    Public Property Page() As Integer
        Get
            Return Me.m_Page
        End Get
        Set(value As Integer)
            Me.m_Page = value
        End Set
    End Property

    ''' <summary>
    ''' 日付同値フラグ
    ''' </summary>
    Private m_DateDittoFlg As Boolean
    ''' <summary>
    ''' False on a new instance. The class never sets it, so it becomes True only by explicit
    ''' assignment.
    ''' </summary>
    Public Property DateDittoFlg() As Boolean
        Get
            Return Me.m_DateDittoFlg
        End Get
        Set(value As Boolean)
            Me.m_DateDittoFlg = value
        End Set
    End Property

#End Region '"Properties"

    ''' <summary>
    ''' Leaves every field at its type default: 0 for the Integer fields, Nothing for the Object and
    ''' String fields, and False for DateDittoFlg.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
