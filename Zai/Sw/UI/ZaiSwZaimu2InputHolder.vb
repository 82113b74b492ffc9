' Keeps, as a DataHolder, a set of values: the journal interface data, the function-selection
' holder, a processing-month category and month range, the automatic tax-entry flag, a flag for
' whether distribution was rebuilt, and the fiscal years whose change-start month may be edited.
' Each property is a plain read/write wrapper over its field with no checks. Callers can therefore
' fill and read the values in any order. Until set, the reference values read as Nothing and the
' numbers and flags read as 0 and False.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data


<ClassVersion("1.8.0")> Public Class ZaiSwZaimu2InputHolder
    Inherits DataHolder


    ''' <summary>
    ''' 仕訳連携用インターフェースデータ
    ''' </summary>
    Private m_ShiwakeInterfaceData As ZaiSwShiwakeInterfaceData

    ''' <summary>
    ''' 機能選択情報保持
    ''' </summary>
    Private m_KinoSelectHolder As ZaiSwKinoSelectHolder

    ''' <summary>
    ''' 処理月区分
    ''' </summary>
    Private m_ShoriTsukiKbn As Integer

    ''' <summary>
    ''' From処理月数
    ''' </summary>
    Private m_FromShoriTsukisu As Integer

    ''' <summary>
    ''' To処理月数
    ''' </summary>
    Private m_ToShoriTsukisu As Integer


    ''' <summary>
    ''' 税額仕訳自動区分
    ''' </summary>
    Private m_ZeiGakuShiwakeAutoKbn As Boolean


    ''' <summary>
    ''' 分散区分が変更され、分散テーブルをファイルに構築し直した場合、内部戻るボタンが押された際に分散処理中止とする際に分散処理を行ったかどうかを判断する
    ''' </summary>
    Private m_IsAddedBunsan As Boolean

    ''' <summary>
    ''' 変更開始月を変更できる年度の一覧
    ''' </summary>
    Private m_JigyoNendoData() As ZaiFw6JigyoNendoData

    Public Property ShiwakeInterfaceData() As ZaiSwShiwakeInterfaceData
        Set(ByVal Value As ZaiSwShiwakeInterfaceData)
            m_ShiwakeInterfaceData = Value
        End Set
        Get
            Return (m_ShiwakeInterfaceData)
        End Get
    End Property

    Public Property KinoSelectHolder() As ZaiSwKinoSelectHolder
        Set(ByVal Value As ZaiSwKinoSelectHolder)
            m_KinoSelectHolder = Value
        End Set
        Get
            Return (m_KinoSelectHolder)
        End Get
    End Property


    Public Property ShoriTsukiKbn() As Integer
        Set(ByVal Value As Integer)
            m_ShoriTsukiKbn = Value
        End Set
        Get
            Return (m_ShoriTsukiKbn)
        End Get
    End Property


    ''' <summary>
    ''' Together with ToShoriTsukisu, this marks a month range. Both start at 0, and this class does
    ''' not enforce any order between them.
    ''' </summary>
    Public Property FromShoriTsukisu() As Integer
        Set(ByVal Value As Integer)
            m_FromShoriTsukisu = Value
        End Set
        Get
            Return (m_FromShoriTsukisu)
        End Get
    End Property


    Public Property ToShoriTsukisu() As Integer
        Set(ByVal Value As Integer)
            m_ToShoriTsukisu = Value
        End Set
        Get
            Return (m_ToShoriTsukisu)
        End Get
    End Property

    Public Property ZeiGakuShiwakeAutoKbn() As Boolean
        Set(ByVal Value As Boolean)
            m_ZeiGakuShiwakeAutoKbn = Value
        End Set
        Get
            Return (m_ZeiGakuShiwakeAutoKbn)
        End Get
    End Property

    ''' <summary>
    ''' Starts as False, and nothing in this holder resets it after it has been set.
    ''' </summary>
    Public Property IsAddedBunsan() As Boolean
        Set(ByVal Value As Boolean)
            m_IsAddedBunsan = Value
        End Set
        Get
            Return (m_IsAddedBunsan)
        End Get
    End Property

    ''' <summary>
    ''' Stores and returns the array reference itself. Element changes made through any other holder
    ''' of that reference therefore show up here.
    ''' </summary>
    Public Property JigyoNendoData() As ZaiFw6JigyoNendoData()
        Set(ByVal Value As ZaiFw6JigyoNendoData())
            m_JigyoNendoData = Value
        End Set
        Get
            Return (m_JigyoNendoData)
        End Get
    End Property

End Class
