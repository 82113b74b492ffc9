''' <summary>
''' Holds the results of a forecast-sheet calculation for output. It stores a flag for whether there
''' is data, the computed tax totals, a period given as start date, end date and month count, and
''' three ratio arrays for the current, next and following period. It also stores text fields used
''' in notices, a target business category, basic information and tax-rate data. Unlike the other
''' data classes beside it, it does not inherit ResultData. Only the flag and ShirekojoAnbunInfo
''' have explicit initial values, so the object and array members are Nothing until a producer
''' assigns them.
''' </summary>
Public Class ZaiShYosokuhyoOutputResultData

#Region "プロパティ"

    ''' <summary>
    ''' 出力データがあるか
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    ''' <summary>
    ''' The explicit False is the same as the Boolean default.
    ''' </summary>
    Private m_OutputDataFlg As Boolean = False

    ''' <summary>
    ''' 結果計算を実行した結果消費税納付額データ　※この値をこの後参照して出力する
    ''' </summary>
    Public Property ShohizeiDenpyoKekkaData() As CZaiYosokuTotalShohizeiInfoData
        Get
            Return Me.m_ShohizeiDenpyoKekkaData
        End Get
        Set(ByVal Value As CZaiYosokuTotalShohizeiInfoData)
            Me.m_ShohizeiDenpyoKekkaData = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until the calculation assigns it; the summary says later output reads from this
    ''' value, so output steps must run after it is set.
    ''' </summary>
    Private m_ShohizeiDenpyoKekkaData As CZaiYosokuTotalShohizeiInfoData

    ''' <summary>
    ''' 印影期間の開始日付格納変数
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromInyoKikan() As Date
        Get
            Return Me.m_FromInyoKikan
        End Get
        Set(ByVal Value As Date)
            m_FromInyoKikan = Value
        End Set
    End Property
    ''' <summary>
    ''' Unset Date fields hold Date.MinValue, not Nothing.
    ''' </summary>
    Private m_FromInyoKikan As Date

    ''' <summary>
    ''' 印影期間の終了日付格納変数
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToInyoKikan() As Date
        Get
            Return Me.m_ToInyoKikan
        End Get
        Set(ByVal Value As Date)
            m_ToInyoKikan = Value
        End Set
    End Property
    ''' <summary>
    ''' Like the start date, it is stored as given; no check ensures it is not earlier than
    ''' FromInyoKikan.
    ''' </summary>
    Private m_ToInyoKikan As Date

    ''' <summary>
    ''' 印影期間の月数格納変数
    ''' </summary>
    ''' <remarks></remarks>
    Public Property InyoKikanTsukisu() As Integer
        Get
            Return Me.m_InyoKikanTsukisu
        End Get
        Set(ByVal Value As Integer)
            m_InyoKikanTsukisu = Value
        End Set
    End Property
    ''' <summary>
    ''' The month count is stored independently and is not derived from the two dates here, so
    ''' keeping it consistent with them is up to the caller.
    ''' </summary>
    Private m_InyoKikanTsukisu As Integer

    ''' <summary>
    ''' 当期の割合を格納する配列（小数点第3位まで）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property TokiWariai() As Double()
        Get
            ' Returns the stored array reference itself, so changing an element through this
            ' getter changes the stored data; nothing here rounds to the three decimals the
            ' summary mentions.
            Return Me.m_TokiWariai
        End Get
        Set(ByVal Value As Double())
            m_TokiWariai = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until set; the array length is not fixed by this class.
    ''' </summary>
    Private m_TokiWariai() As Double

    ''' <summary>
    ''' 翌期の割合を格納する配列（小数点第3位まで）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property YokukiWariai() As Double()
        Get
            Return Me.m_YokukiWariai
        End Get
        Set(ByVal Value As Double())
            m_YokukiWariai = Value
        End Set
    End Property
    ''' <summary>
    ''' Same handling as TokiWariai, for the next period.
    ''' </summary>
    Private m_YokukiWariai() As Double

    ''' <summary>
    ''' 翌々期の割合を格納する配列（小数点第3位まで）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property YokuyokukiWariai() As Double()
        Get
            Return Me.m_YokuyokukiWariai
        End Get
        Set(ByVal Value As Double())
            m_YokuyokukiWariai = Value
        End Set
    End Property
    ''' <summary>
    ''' Same handling as TokiWariai, for the period after next.
    ''' </summary>
    Private m_YokuyokukiWariai() As Double

    ''' <summary>
    ''' 当課税期間の税務署コードと課税期間開始日と終了日（注意喚起文に使用）
    ''' </summary>
    Public Property KazeiInfo() As String
        Get
            Return Me.m_KazeiInfo
        End Get
        Set(ByVal Value As String)
            Me.m_KazeiInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing when unset.
    ''' </summary>
    Private m_KazeiInfo As String

    ''' <summary>
    ''' 消費税計算方法（「個別対応方式を採用している　など」）
    ''' </summary>
    Public Property ShohizeiCalcMethod() As String
        Get
            Return Me.m_ShohizeiCalcMethod
        End Get
        Set(ByVal Value As String)
            Me.m_ShohizeiCalcMethod = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing when unset.
    ''' </summary>
    Private m_ShohizeiCalcMethod As String

    ''' <summary>
    ''' 仕入控除税額の按分計算に関する情報（課税売上割合の計算方法などが表示される）
    ''' </summary>
    Public Property ShirekojoAnbunInfo() As String
        Get
            Return Me.m_ShirekojoAnbunInfo
        End Get
        Set(ByVal Value As String)
            Me.m_ShirekojoAnbunInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' The only string initialized to String.Empty, so it reads as empty text rather than Nothing
    ''' when never assigned.
    ''' </summary>
    Private m_ShirekojoAnbunInfo As String = String.Empty

    ''' <summary>
    ''' 集計先の事業区分
    ''' </summary>
    Public Property ShukeisakiJigyoKbn() As Integer
        Get
            Return Me.m_ShukeisakiJigyoKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_ShukeisakiJigyoKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' Integer, so it is 0 until set.
    ''' </summary>
    Private m_ShukeisakiJigyoKbn As Integer

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    Public Property BasicDs() As Zai.Fw.Data.ZaiBasicInfoData
        Get
            Return Me.m_BasicDs
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiBasicInfoData)
            Me.m_BasicDs = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until set.
    ''' </summary>
    Private m_BasicDs As Zai.Fw.Data.ZaiBasicInfoData

    ''' <summary>
    ''' 消費税率値管理クラス
    ''' </summary>
    Public Property ZeiritsuDs() As Zai.Fw.Data.ZaiZeiritsuData
        Get
            Return Me.m_ZeiritsuDs
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiZeiritsuData)
            Me.m_ZeiritsuDs = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until set.
    ''' </summary>
    Private m_ZeiritsuDs As Zai.Fw.Data.ZaiZeiritsuData

#End Region

End Class
