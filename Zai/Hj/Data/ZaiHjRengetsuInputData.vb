' Holds the options a caller supplies for the monthly ledger report, as a ResultData subclass with
' no logic of its own. Every property is a direct get/set on its private field, with no validation
' and no link between related values. The sub-account range is a pair of strings. The account is
' given both as an Integer code and as a String name, and the class never checks the two against
' each other.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 会計補助元帳_月巻帳  入力用データクラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiHjRengetsuInputData

    Inherits ResultData

    '出力月
    Private m_OutTsuki As Integer

    '決算仕訳
    Private m_KessanShiwake As Integer

    '出力区分
    Private m_OutType As Integer

    '出力単位
    Private m_OutTanni As Integer

    '出力科目コード
    Private m_OutKamokuCode As Integer

    '出力科目名称
    Private m_OutKamokuName As String

    '０円計上勘定
    Private m_OutZeroKamoku As Integer

    '出力補助科目区分
    Private m_OutHojoKbn As Integer

    '出力補助科目範囲From
    Private m_OutHojoCodeFrom As String

    '出力補助科目範囲To
    Private m_OutHojoCodeTo As String

    ''' <summary>指定科目データクラス</summary>
    Private m_ShiteiKamokuCodeDs As CZaiShiteiKamokuCodeData = Nothing

    Public Property OutTsuki() As Integer
        Get
            Return m_OutTsuki
        End Get
        Set(ByVal Value As Integer)
            m_OutTsuki = Value
        End Set
    End Property

    Public Property KessanShiwake() As Integer
        Get
            Return m_KessanShiwake
        End Get
        Set(ByVal Value As Integer)
            m_KessanShiwake = Value
        End Set
    End Property

    Public Property OutType() As Integer
        Get
            Return m_OutType
        End Get
        Set(ByVal Value As Integer)
            m_OutType = Value
        End Set
    End Property

    Public Property OutTanni() As Integer
        Get
            Return m_OutTanni
        End Get
        Set(ByVal Value As Integer)
            m_OutTanni = Value
        End Set
    End Property

    ''' <summary>
    ''' Code and name are stored independently, so setting one leaves the other unchanged.
    ''' </summary>
    Public Property OutKamokuCode() As Integer
        Get
            Return m_OutKamokuCode
        End Get
        Set(ByVal Value As Integer)
            m_OutKamokuCode = Value
        End Set
    End Property

    Public Property OutKamokuName() As String
        Get
            Return m_OutKamokuName
        End Get
        Set(ByVal Value As String)
            m_OutKamokuName = Value
        End Set
    End Property

    ''' <summary>
    ''' Held as an Integer option rather than a Boolean, so any value the caller passes is kept as
    ''' given.
    ''' </summary>
    Public Property OutZeroKamoku() As Integer
        Get
            Return m_OutZeroKamoku
        End Get
        Set(ByVal Value As Integer)
            m_OutZeroKamoku = Value
        End Set
    End Property

    Public Property OutHojoKbn() As Integer
        Get
            Return m_OutHojoKbn
        End Get
        Set(ByVal Value As Integer)
            m_OutHojoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' These range strings have no initialiser and read Nothing until set.
    ''' </summary>
    Public Property OutHojoCodeFrom() As String
        Get
            Return m_OutHojoCodeFrom
        End Get
        Set(ByVal Value As String)
            m_OutHojoCodeFrom = Value
        End Set
    End Property

    Public Property OutHojoCodeTo() As String
        Get
            Return m_OutHojoCodeTo
        End Get
        Set(ByVal Value As String)
            m_OutHojoCodeTo = Value
        End Set
    End Property

    ''' <summary>指定科目データクラス</summary>
    Public Property ShiteiKamokuCodeDs() As CZaiShiteiKamokuCodeData
        Get
            ' Explicitly defaults to Nothing, as in ZaiHjHibetsuShukeiInputData, so readers must
            ' allow for it being unset.
            Return Me.m_ShiteiKamokuCodeDs
        End Get
        Set(ByVal value As CZaiShiteiKamokuCodeData)
            Me.m_ShiteiKamokuCodeDs = value
        End Set
    End Property

End Class
