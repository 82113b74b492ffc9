' Carries a per-account summary for an inquiry: a monthly summary data set together with debit,
' credit and overall totals and a voucher count. The data set is created empty by its field
' initialiser, so it is never Nothing unless it is replaced. The Decimal and Integer totals start
' at 0, and nothing here derives them from the data set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 照会で使用する勘定科目毎集計情報クラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2KamokuShukeiInfoData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>月別勘定科目毎集計データセット</summary>
    Private m_TsukibetsuKamokuBetsuShukeiDs As New CZaiTsukibetsuKamokuBetsuShukeiData
    Public Property TsukibetsuKamokuBetsuShukeiDs() As CZaiTsukibetsuKamokuBetsuShukeiData
        Get
            Return m_TsukibetsuKamokuBetsuShukeiDs
        End Get
        Set(ByVal Value As CZaiTsukibetsuKamokuBetsuShukeiData)
            m_TsukibetsuKamokuBetsuShukeiDs = Value
        End Set
    End Property

    ''' <summary>借方計</summary>
    Private m_KariGokei As Decimal
    Public Property KariGokei() As Decimal
        Get
            Return m_KariGokei
        End Get
        Set(ByVal Value As Decimal)
            m_KariGokei = Value
        End Set
    End Property

    ''' <summary>貸方計</summary>
    Private m_KashiGokei As Decimal
    Public Property KashiGokei() As Decimal
        Get
            Return m_KashiGokei
        End Get
        Set(ByVal Value As Decimal)
            m_KashiGokei = Value
        End Set
    End Property

    ''' <summary>合計</summary>
    Private m_Gokei As Decimal
    ''' <summary>
    ''' Set independently of KariGokei and KashiGokei; nothing in this class keeps it consistent
    ''' with them.
    ''' </summary>
    Public Property Gokei() As Decimal
        Get
            Return m_Gokei
        End Get
        Set(ByVal Value As Decimal)
            m_Gokei = Value
        End Set
    End Property

    ''' <summary>総伝票数</summary>
    Private m_SoDenpyoCount As Integer
    ''' <summary>
    ''' Integer count that reads 0 until assigned.
    ''' </summary>
    Public Property SoDenpyoCount() As Integer
        Get
            Return m_SoDenpyoCount
        End Get
        Set(ByVal Value As Integer)
            m_SoDenpyoCount = Value
        End Set
    End Property


#End Region

End Class
