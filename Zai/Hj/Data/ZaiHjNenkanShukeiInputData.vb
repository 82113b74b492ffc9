' Two plain data holders for the yearly summary report. ZaiHjNenkanShukeiInputData carries the
' KiKbn, Tsukisu and KessanShiwakeKbn options, an account range, a title and KingakuTanni.
' ZaiHjNenkanShukeiOutputResultData carries the style, header, detail and total datasets that are
' returned. Both inherit ResultData, and every property simply reads or writes its backing field
' with no checks or side effects. The range is described by two pairs, each an Integer account
' code with a String sub-code, and the class leaves their ordering and consistency to callers.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' (会計補助元帳)_補助科目別集計表・InputDataSetクラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiHjNenkanShukeiInputData

    Inherits ResultData

#Region "宣言"

    ''' <summary>起期区分</summary>
    Private m_KiKbn As Integer
    ''' <summary>帳票区分</summary>
    Private m_Tsukisu As Integer
    ''' <summary>決算仕訳区分</summary>
    Private m_KessanShiwakeKbn As Integer
    ''' <summary>科目コードFrom</summary>
    Private m_KamokuCodeFrom As Integer
    ''' <summary>補助科目コードFrom</summary>
    Private m_HojoCodeFrom As String
    ''' <summary>科目コードTo</summary>
    Private m_KamokuCodeTo As Integer
    ''' <summary>補助科目コードTo</summary>
    Private m_HojoCodeTo As String
    ''' <summary>帳票タイトル</summary>
    Private m_Title As String
    ''' <summary>金額単位</summary>
    Private m_KingakuTanni As Integer
    ''' <summary>出力データフラグ</summary>
    Private m_OutputDataFlg As Boolean

#End Region

#Region "プロパティ"

    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KiKbn = Value
        End Set
    End Property

    Public Property Tsukisu() As Integer
        Get
            Return Me.m_Tsukisu
        End Get
        Set(ByVal Value As Integer)
            Me.m_Tsukisu = Value
        End Set
    End Property

    Public Property KessanShiwakeKbn() As Integer
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Account codes here are Integer, unlike the String range in ZaiHjHibetsuShukeiInputData, so
    ''' leading zeros in a code cannot be kept. An unset code reads as 0.
    ''' </summary>
    Public Property KamokuCodeFrom() As Integer
        Get
            Return Me.m_KamokuCodeFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_KamokuCodeFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' The sub-code and Title strings have no initialiser, so they read Nothing until set rather
    ''' than an empty string.
    ''' </summary>
    Public Property HojoCodeFrom() As String
        Get
            Return Me.m_HojoCodeFrom
        End Get
        Set(ByVal Value As String)
            Me.m_HojoCodeFrom = Value
        End Set
    End Property

    Public Property KamokuCodeTo() As Integer
        Get
            Return Me.m_KamokuCodeTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_KamokuCodeTo = Value
        End Set
    End Property

    Public Property HojoCodeTo() As String
        Get
            Return Me.m_HojoCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_HojoCodeTo = Value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return Me.m_Title
        End Get
        Set(ByVal Value As String)
            Me.m_Title = Value
        End Set
    End Property

    Public Property KingakuTanni() As Integer
        Get
            Return Me.m_KingakuTanni
        End Get
        Set(ByVal Value As Integer)
            Me.m_KingakuTanni = Value
        End Set
    End Property

    ''' <summary>
    ''' The input class carries its own flag, defaulting to False. It is a separate field from the
    ''' OutputDataFlg of the result class, and nothing here links the two.
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' (会計補助元帳)_補助科目別集計表出力結果クラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiHjNenkanShukeiOutputResultData

    Inherits ResultData

    ''' <summary>出力データフラグ</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>出力スタイルデータセット</summary>
    Private m_OutputStyleDs As ZaiOutputStyleData
    ''' <summary>年間集計表ヘッダー用DataSetクラス</summary>
    Private m_NenkanShukeiHeaderDs As CZaiNenkanShukeiHeaderData
    ''' <summary>年間集計表明細行用DataSetクラス</summary>
    Private m_NenkanShukeiMeisaiDs As CZaiNenkanShukeiMeisaiData
    ''' <summary>年間集計表合計行用DataSetクラス</summary>
    Private m_NenkanShukeiGokeiDs As CZaiNenkanShukeiMeisaiData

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

    ''' <summary>
    ''' Dataset properties default to Nothing, so a caller reading a result must check them before
    ''' use.
    ''' </summary>
    Public Property NenkanShukeiHeaderDs() As CZaiNenkanShukeiHeaderData
        Get
            Return Me.m_NenkanShukeiHeaderDs
        End Get
        Set(ByVal value As CZaiNenkanShukeiHeaderData)
            Me.m_NenkanShukeiHeaderDs = value
        End Set
    End Property

    Public Property NenkanShukeiMeisaiDs() As CZaiNenkanShukeiMeisaiData
        Get
            Return Me.m_NenkanShukeiMeisaiDs
        End Get
        Set(ByVal value As CZaiNenkanShukeiMeisaiData)
            Me.m_NenkanShukeiMeisaiDs = value
        End Set
    End Property

    ''' <summary>
    ''' The totals dataset uses the same CZaiNenkanShukeiMeisaiData type as the detail rows, so
    ''' totals and details share one row layout but are held in separate fields.
    ''' </summary>
    Public Property NenkanShukeiGokeiDs() As CZaiNenkanShukeiMeisaiData
        Get
            Return Me.m_NenkanShukeiGokeiDs
        End Get
        Set(ByVal value As CZaiNenkanShukeiMeisaiData)
            Me.m_NenkanShukeiGokeiDs = value
        End Set
    End Property

End Class
