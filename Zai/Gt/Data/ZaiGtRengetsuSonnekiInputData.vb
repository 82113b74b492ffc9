' Holds the search conditions for a monthly profit-and-loss statement. These are a from/to month
' range, a closing-entry code, statement, selling/general-expense and manufacturing-cost codes, an
' amount unit, and a flag choosing cumulative (True) or monthly (False) output. It derives from
' ResultData like the output classes, and every member is a plain property with no validation.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 月次損益検索データ
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.5.0")>
Public Class ZaiGtRengetsuSonnekiInputData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData


#Region "プロパティ"

    ''' <summary>Fromの月数</summary>
    Private m_TsukisuFrom As Integer = Nothing
    ''' <summary>Toの月数</summary>
    Private m_TsukisuTo As Integer = Nothing
    ''' <summary>決算仕訳区分</summary>
    Private m_KessanShiwake As Integer = Nothing
    ''' <summary>損益計算書区分</summary>
    Private m_SonnekiKeisanshoKbn As Integer
    ''' <summary>販売一般管理費区分</summary>
    Private m_HanbaiIppankanrihiKbn As Integer
    ''' <summary>製造原価区分</summary>
    Private m_SeizoGenkaKbn As Integer

    ''' <summary>金額単位</summary>
    Private m_KingakuTanni As Integer

    ''' <summary>出力種類フラグ True:累計 False:月次</summary>
    Private m_OutputShuruiFlg As Boolean

#End Region

#Region "プロパティ定義"
    ''' <summary>Fromの月数</summary>
    Public Property TsukisuFrom() As Integer
        Get
            ' The From, To and closing-entry fields are initialized with Nothing, which for an
            ' Integer is 0. So every integer here starts at 0, the same as the fields with no
            ' initializer.
            Return Me.m_TsukisuFrom
        End Get
        Set(ByVal value As Integer)
            Me.m_TsukisuFrom = value
        End Set
    End Property
    ''' <summary>Toの月数</summary>
    Public Property TsukisuTo() As Integer
        Get
            ' No check ties To to From, so a range with From after To is stored as given.
            Return Me.m_TsukisuTo
        End Get
        Set(ByVal value As Integer)
            Me.m_TsukisuTo = value
        End Set
    End Property
    ''' <summary>決算仕訳区分</summary>
    Public Property KessanShiwake() As Integer
        Get
            ' Reads 0 until set and accepts any Integer.
            Return Me.m_KessanShiwake
        End Get
        Set(ByVal value As Integer)
            Me.m_KessanShiwake = value
        End Set
    End Property
    ''' <summary>損益計算書区分</summary>
    Public Property SonnekiKeisanshoKbn() As Integer
        Get
            ' These three category codes reappear in ZaiGtRengetsuSonnekiResultData, but nothing
            ' here copies them across.
            Return Me.m_SonnekiKeisanshoKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_SonnekiKeisanshoKbn = value
        End Set
    End Property

    ''' <summary>販売一般管理費区分</summary>
    Public Property HanbaiIppankanrihiKbn() As Integer
        Get
            Return Me.m_HanbaiIppankanrihiKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_HanbaiIppankanrihiKbn = value
        End Set
    End Property

    ''' <summary>製造原価区分</summary>
    Public Property SeizoGenkaKbn() As Integer
        Get
            Return Me.m_SeizoGenkaKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_SeizoGenkaKbn = value
        End Set
    End Property

    ''' <summary>金額単位</summary>
    Public Property KingakuTanni() As Integer
        Get
            ' Held as an integer code with no scaling of amounts done here.
            Return Me.m_KingakuTanni
        End Get
        Set(ByVal value As Integer)
            Me.m_KingakuTanni = value
        End Set
    End Property

    ''' <summary>出力種類フラグ True:累計 False:月次</summary>
    Public Property OutputShuruiFlg() As Boolean
        Get
            ' True selects cumulative output and False monthly, and the value reads False until
            ' set.
            Return Me.m_OutputShuruiFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputShuruiFlg = value
        End Set
    End Property

#End Region

End Class
