' Represents one output row. It holds a category code, a date, a month count, internal IDs for the
' row's own account, subsidiary and department and for the opposite side's account, subsidiary and
' department, and three Object-typed amounts. It also holds a text field, a sort key, two Integer
' flags, an unmatch code, a page and a number. It only stores values; no property validates or
' derives anything. Ordering rows by MotochoSortKey, and keeping Zandaka consistent with the
' amounts, are left to the code that builds and reads these rows. Being Serializable, any value
' placed in an Object-typed amount must also be serializable.
Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<Serializable()> _
<ClassVersion("1.0.1")> _
Public Class ZaiGtMotochoLogicOutData
    Inherits ResultData

#Region "Properties"

    ''' <summary>
    ''' 種別（"1"：基本財産、"2"：運用資産、"3"：その他資産、"4"：固定負債、"5"：その他負債）
    ''' </summary>
    Private m_Syubetsu As Integer
    ''' <summary>
    ''' Stored as an Integer, with no check against the codes listed above. A new row reads 0, which
    ''' is none of them.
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
    ''' 伝票日付
    ''' </summary>
    Private m_DenpyoDate As DateTime
    ''' <summary>
    ''' DateTime is a value type, so this can never be Nothing. An unassigned row reports
    ''' DateTime.MinValue, which a reader must tell apart from a real date by itself.
    ''' </summary>
    Public Property DenpyoDate() As DateTime
        Get
            Return Me.m_DenpyoDate
        End Get
        Set(value As DateTime)
            Me.m_DenpyoDate = value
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
    ''' 自事業科目内部コード
    ''' </summary>
    Private m_JiKamokuNaibuID As Integer
    ''' <summary>
    ''' The three Ji...NaibuID IDs and the three Aite...NaibuID IDs are separate Integer fields
    ''' defaulting to 0. The class does not check that they differ or that any of them exists.
    ''' </summary>
    Public Property JiKamokuNaibuID() As Integer
        Get
            Return Me.m_JiKamokuNaibuID
        End Get
        Set(value As Integer)
            Me.m_JiKamokuNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 自事業補助内部コード
    ''' </summary>
    Private m_JiHojoNaibuID As Integer
    Public Property JiHojoNaibuID() As Integer
        Get
            Return Me.m_JiHojoNaibuID
        End Get
        Set(value As Integer)
            Me.m_JiHojoNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 自事業部門内部コード
    ''' </summary>
    Private m_JiBumonNaibuID As Integer
    Public Property JiBumonNaibuID() As Integer
        Get
            Return Me.m_JiBumonNaibuID
        End Get
        Set(value As Integer)
            Me.m_JiBumonNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 相手科目内部コード
    ''' </summary>
    Private m_AiteKamokuNaibuID As Integer
    Public Property AiteKamokuNaibuID() As Integer
        Get
            Return Me.m_AiteKamokuNaibuID
        End Get
        Set(value As Integer)
            Me.m_AiteKamokuNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 相手補助内部コード
    ''' </summary>
    Private m_AiteHojoNaibuID As Integer
    Public Property AiteHojoNaibuID() As Integer
        Get
            Return Me.m_AiteHojoNaibuID
        End Get
        Set(value As Integer)
            Me.m_AiteHojoNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 相手科目部門内部コード
    ''' </summary>
    Private m_AiteBumonNaibuID As Integer
    Public Property AiteBumonNaibuID() As Integer
        Get
            Return Me.m_AiteBumonNaibuID
        End Get
        Set(value As Integer)
            Me.m_AiteBumonNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' 借方金額
    ''' </summary>
    Private m_KariKingaku As Object
    ''' <summary>
    ''' Typed as Object, so it may be Nothing. A reader must test for Nothing and convert before
    ''' arithmetic. KashiKingaku and Zandaka below work the same way.
    ''' </summary>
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
    Public Property Zandaka() As Object
        Get
            Return Me.m_Zandaka
        End Get
        Set(value As Object)
            Me.m_Zandaka = value
        End Set
    End Property

    ''' <summary>
    ''' 摘要名称 
    ''' </summary>
    Private m_Tekiyo As String
    Public Property Tekiyo() As String
        Get
            Return Me.m_Tekiyo
        End Get
        Set(value As String)
            Me.m_Tekiyo = value
        End Set
    End Property

    ''' <summary>
    ''' 元帳ソートキー
    ''' </summary>
    Private m_MotochoSortKey As Integer
    ''' <summary>
    ''' An Integer sort key with no uniqueness rule. Two rows with the same key have no order
    ''' defined by this class, and a new row reads 0.
    ''' </summary>
    Public Property MotochoSortKey() As Integer
        Get
            Return Me.m_MotochoSortKey
        End Get
        Set(value As Integer)
            Me.m_MotochoSortKey = value
        End Set
    End Property

    ''' <summary>
    ''' 伝票日付変更フラグ（"1"：切り替え日となったデータ以外、"2"：切り替え日と同日となったデータ）
    ''' </summary>
    Private m_DateChangeFlg As Integer
    ''' <summary>
    ''' Holds the codes listed above as an Integer, so a new instance reads 0, which is neither 1
    ''' nor 2. LastDateFlg below behaves the same way.
    ''' </summary>
    Public Property DateChangeFlg() As Integer
        Get
            Return Me.m_DateChangeFlg
        End Get
        Set(value As Integer)
            Me.m_DateChangeFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 最終日フラグ（"1"：最終日以外、"2"：期間切り替え日)
    ''' </summary>
    Private m_LastDateFlg As Integer
    Public Property LastDateFlg() As Integer
        Get
            Return Me.m_LastDateFlg
        End Get
        Set(value As Integer)
            Me.m_LastDateFlg = value
        End Set
    End Property

    ''' <summary>
    ''' アンマッチ区分
    ''' </summary>
    Private m_AnMatchKbn As String
    ''' <summary>
    ''' Starts as Nothing and accepts any string; no set of codes is enforced.
    ''' </summary>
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
    '''摘要用元帳番号
    ''' </summary>
    Private m_TekiyoMotochoNo As Integer
    ''' <summary>
    ''' An Integer defaulting to 0. Like Page, it is stored as given with no range check.
    ''' </summary>
    Public Property TekiyoMotochoNo() As Integer
        Get
            Return Me.m_TekiyoMotochoNo
        End Get
        Set(value As Integer)
            Me.m_TekiyoMotochoNo = value
        End Set
    End Property

#End Region '"Properties"

    ''' <summary>
    ''' Leaves the Integer fields at 0, the Object and String fields at Nothing, and DenpyoDate at
    ''' DateTime.MinValue.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
