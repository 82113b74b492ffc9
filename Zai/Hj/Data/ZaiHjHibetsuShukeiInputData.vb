' Two property bags for the per-account summary report. ZaiHjHibetsuShukeiInputData carries the
' selection options a caller fills in, and ZaiHjHibetsuShukeiOutputResultData carries the datasets
' and flags handed back. Both inherit ResultData and add no logic: every property reads or writes
' its own private field with no validation or conversion. Nothing is computed or copied between
' the two classes, so any value the output must echo, such as OutputType and OutputKamokuKbn, has
' to be assigned by the caller. No call order is enforced; unset Integer properties read 0 and
' unset object properties read Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 会計補助元帳_補助科目別集計表  入力用データクラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiHjHibetsuShukeiInputData
    Inherits ResultData

#Region " 宣言 "

    '起期区分
    Private m_KiKbn As Integer
    '帳票区分（旧月覧）
    Private m_Tsukisu As Integer
    '決算仕訳
    Private m_KessanShiwakeKbn As Integer
    '金額単位
    Private m_KingakuTanni As Integer
    '出力区分
    Private m_OutputType As Integer
    '出力科目区分
    Private m_OutputKamokuKbn As Integer
    '出力科目範囲
    Private m_OutputKamokuHani As Integer
    '勘定科目コード
    Private m_KanjokamokuCode As Integer

    ''' <summary>
    ''' The From/To range is held as strings initialised to empty text, so reading either before
    ''' assignment gives an empty string rather than Nothing. The class does not check that From
    ''' sorts before To.
    ''' </summary>
    Private m_KamokuCodeFrom As String = ""
    Private m_KamokuCodeTo As String = ""

    ''' <summary>指定科目データクラス</summary>
    Private m_ShiteiKamokuCodeDs As CZaiShiteiKamokuCodeData = Nothing

#End Region

#Region " プロパティ "

    '起期区分
    Public Property KiKbn() As Integer
        Get
            ' Integer options are stored exactly as given. A value of 0 can mean either unset or
            ' an explicit 0, since nothing here tells the two apart.
            Return m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            m_KiKbn = Value
        End Set
    End Property

    '帳票区分（旧月覧）
    Public Property Tsukisu() As Integer
        Get
            Return m_Tsukisu
        End Get
        Set(ByVal Value As Integer)
            m_Tsukisu = Value
        End Set
    End Property

    '決算仕訳
    Public Property KessanShiwakeKbn() As Integer
        Get
            Return m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            m_KessanShiwakeKbn = Value
        End Set
    End Property

    '金額単位
    Public Property KingakuTanni() As Integer
        Get
            Return m_KingakuTanni
        End Get
        Set(ByVal Value As Integer)
            m_KingakuTanni = Value
        End Set
    End Property

    '出力区分
    Public Property OutputType() As Integer
        Get
            Return m_OutputType
        End Get
        Set(ByVal Value As Integer)
            m_OutputType = Value
        End Set
    End Property

    '出力科目区分
    Public Property OutputKamokuKbn() As Integer
        Get
            Return m_OutputKamokuKbn
        End Get
        Set(ByVal Value As Integer)
            m_OutputKamokuKbn = Value
        End Set
    End Property

    '出力科目範囲
    Public Property OutputKamokuHani() As Integer
        Get
            Return m_OutputKamokuHani
        End Get
        Set(ByVal Value As Integer)
            m_OutputKamokuHani = Value
        End Set
    End Property

    '勘定科目コード
    Public Property KanjoKamokuCode() As Integer
        Get
            Return m_KanjokamokuCode
        End Get
        Set(ByVal Value As Integer)
            m_KanjokamokuCode = Value
        End Set
    End Property

    ''' <summary>科目コードFrom</summary>
    Public Property KamokuCodeFrom() As String
        Get
            Return Me.m_KamokuCodeFrom
        End Get
        Set(ByVal value As String)
            Me.m_KamokuCodeFrom = value
        End Set
    End Property

    ''' <summary>科目コードTo</summary>
    Public Property KamokuCodeTo() As String
        Get
            Return Me.m_KamokuCodeTo
        End Get
        Set(ByVal value As String)
            Me.m_KamokuCodeTo = value
        End Set
    End Property

    ''' <summary>指定科目データクラス</summary>
    Public Property ShiteiKamokuCodeDs() As CZaiShiteiKamokuCodeData
        Get
            ' Defaults to Nothing, so code that reads the specified-account dataset must allow for
            ' it never having been set.
            Return Me.m_ShiteiKamokuCodeDs
        End Get
        Set(ByVal value As CZaiShiteiKamokuCodeData)
            Me.m_ShiteiKamokuCodeDs = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' 会計補助元帳_補助科目別集計表  出力結果用データクラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiHjHibetsuShukeiOutputResultData
    Inherits ResultData

#Region "宣言"

    ''' <summary>出力データフラグ</summary>
    Private m_OutputDataFlg As Boolean = False

    '出力DataSet 
    Private m_OutputStyleDs As ZaiOutputStyleData
    ''' <summary>
    ''' These dataset fields have no initialiser and stay Nothing until the matching property is
    ''' assigned.
    ''' </summary>
    Private m_HidukeDs As CZaiHidukeData
    Private m_HibetsushukeiKoteiDS As CZaiHibetsuShukeiKoteiData
    Private m_HibetsuZandakaDs As CZaiHibetsuZandakaData
    '出力区分
    Private m_OutputType As Integer
    Private m_OutputKamokuKbn As Integer

#End Region

    ''' <summary>
    ''' Starts False and changes only through this setter. The class never derives it from whether
    ''' the datasets hold rows.
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property


    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property

    Public Property HidukeDs() As CZaiHidukeData
        Get
            Return Me.m_HidukeDs
        End Get
        Set(ByVal value As CZaiHidukeData)
            Me.m_HidukeDs = value
        End Set
    End Property

    Public Property HibetsuShukeiKoteiDs() As CZaiHibetsuShukeiKoteiData
        Get
            Return Me.m_HibetsushukeiKoteiDS
        End Get
        Set(ByVal value As CZaiHibetsuShukeiKoteiData)
            Me.m_HibetsushukeiKoteiDS = value
        End Set
    End Property

    Public Property HibetsuZandakaDs() As CZaiHibetsuZandakaData
        Get
            Return Me.m_HibetsuZandakaDs
        End Get
        Set(ByVal value As CZaiHibetsuZandakaData)
            Me.m_HibetsuZandakaDs = value
        End Set
    End Property

    ''' <summary>
    ''' These have the same names as the input class's options but are separate fields, so changing
    ''' the input later does not affect values already stored here.
    ''' </summary>
    Public Property OutputType() As Integer
        Get
            Return m_OutputType
        End Get
        Set(ByVal Value As Integer)
            m_OutputType = Value
        End Set
    End Property

    ''' <summary>
    ''' Only OutputType and OutputKamokuKbn are mirrored here. The other input options, such as
    ''' KingakuTanni, have no counterpart in the output class.
    ''' </summary>
    Public Property OutputKamokuKbn() As Integer
        Get
            Return m_OutputKamokuKbn
        End Get
        Set(ByVal Value As Integer)
            m_OutputKamokuKbn = Value
        End Set
    End Property

End Class
