' Carries a set of datasets and values handed back together as one ResultData, with no logic
' beyond storing and returning them. Each getter returns the stored reference itself, so whoever
' receives the result reads and edits the same dataset instances. Fields with a New initializer
' start as empty containers. The four string fields, ZaiShiwakeKakuteiTsukiData and the
' auto-implemented properties start as Nothing, and IsZenshaNinzuUpdate and IsDenshiChoboAvailable
' start False. No member depends on another, so callers can fill and read them in any order.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.FW
Imports Jalnorex.Ixvorio.Zai.FW.Data

Public Class ZaiMsBasicInfoResultData
    Inherits ResultData

#Region " Class Member Declarations "
    ''' <summary>
    ''' Created at construction, so reading ZaiBasicInfoData on a new result yields an empty
    ''' container rather than Nothing; the other fields here with a New initializer behave the same
    ''' way.
    ''' </summary>
    Private m_ZaiBasicInfoData As ZaiBasicInfoData = New ZaiBasicInfoData()
    Private m_ZaiZenshaNinzuData As ZaiZenshaNinzuData = New ZaiZenshaNinzuData()
    Private m_CmmKomonsakiInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData = New Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData()
    ''' <summary>
    ''' Starts False and changes only through the IsZenshaNinzuUpdate setter; this class never sets
    ''' it itself.
    ''' </summary>
    Private m_IsZenshaNinzuUpdate As Boolean = False
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData = New ZaiKbnNameInfoData()
    Private m_ZaiKanjoKamokuData As ZaiKanjoKamokuData = New ZaiKanjoKamokuData()
    ''' <summary>
    ''' These four String fields have no initializer, so their properties return Nothing until a
    ''' caller assigns them; values are kept exactly as given, with no parsing or range check.
    ''' </summary>
    Private m_MiseiKojiShisyutsukin As String
    Private m_RangeSeizogenka As String
    Private m_KanseiKojiMishunyukin As String
    Private m_MiseiKojiUkeirekin As String
    Private m_ZaiSystemInfoData As ZaiSystemInfoData
    ''' <summary>
    ''' No initializer, so ZaiShiwakeKakuteiTsukiData reads Nothing until assigned, unlike most
    ''' dataset fields above it.
    ''' </summary>
    Private m_ZaiShiwakeKakuteiTsukiData As ZaiShiwakeKakuteiTsukiData
    ''' <summary>
    ''' Backs the ZaiKessanshoRiekikinShobunNameData property despite the shorter field name.
    ''' </summary>
    Private m_ZaiKessanshoRiekikinShobunName As ZaiKessanshoRiekikinShobunNameData = New ZaiKessanshoRiekikinShobunNameData()
#End Region

#Region " Class Property Declarations "
    ''' <summary>
    ''' The getter returns the stored object itself, so rows a caller adds through it land in this
    ''' result; the setter replaces the whole object and also accepts Nothing, after which the
    ''' getter returns Nothing.
    ''' </summary>
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Get
            Return m_ZaiBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_ZaiBasicInfoData = Value
        End Set
    End Property

    Public Property ZaiZenshaNinzuData() As ZaiZenshaNinzuData
        Get
            Return m_ZaiZenshaNinzuData
        End Get
        Set(ByVal Value As ZaiZenshaNinzuData)
            m_ZaiZenshaNinzuData = Value
        End Set
    End Property

    ''' <summary>
    ''' The fully qualified type names the same class the Zai.FW.Data import already reaches,
    ''' because Visual Basic matches namespace names without regard to case, so Fw and FW are one
    ''' namespace.
    ''' </summary>
    Public Property CmmKomonsakiInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfoData
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData)
            m_CmmKomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>
    '''顧問先早期消費税情報
    ''' </summary>
    Public Property CmmKomonsakiEarlyShohizeiInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>
    '''顧問先インボイス情報
    ''' </summary>
    Public Property CmmKomonsakiInvoiceData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInvoiceInfoData

    Public Property IsZenshaNinzuUpdate() As Boolean
        Get
            Return m_IsZenshaNinzuUpdate
        End Get
        Set(ByVal Value As Boolean)
            m_IsZenshaNinzuUpdate = Value
        End Set
    End Property

    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = Value
        End Set
    End Property

    Public Property ZaiKanjoKamokuData() As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamokuData
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamokuData = Value
        End Set
    End Property

    Public Property RangeSeizogenka() As String
        Get
            Return m_RangeSeizogenka
        End Get
        Set(ByVal Value As String)
            m_RangeSeizogenka = Value
        End Set
    End Property

    Public Property MiseiKojiShisyutsukin() As String
        Get
            Return m_MiseiKojiShisyutsukin
        End Get
        Set(ByVal Value As String)
            m_MiseiKojiShisyutsukin = Value
        End Set
    End Property

    Public Property KanseiKojiMishunyukin() As String
        Get
            Return m_KanseiKojiMishunyukin
        End Get
        Set(ByVal Value As String)
            m_KanseiKojiMishunyukin = Value
        End Set
    End Property

    Public Property MiseiKojiUkeirekin() As String
        Get
            Return m_MiseiKojiUkeirekin
        End Get
        Set(ByVal Value As String)
            m_MiseiKojiUkeirekin = Value
        End Set
    End Property

    Public Property ZaiShiwakeKakuteiTsukiData() As ZaiShiwakeKakuteiTsukiData
        Get
            Return m_ZaiShiwakeKakuteiTsukiData
        End Get
        Set(ByVal Value As ZaiShiwakeKakuteiTsukiData)
            m_ZaiShiwakeKakuteiTsukiData = Value
        End Set
    End Property
    ''' <summary>
    '''決算書利益金処分名称
    ''' </summary>
    Public Property ZaiKessanshoRiekikinShobunNameData() As ZaiKessanshoRiekikinShobunNameData
        Get
            Return m_ZaiKessanshoRiekikinShobunName
        End Get
        Set(ByVal Value As ZaiKessanshoRiekikinShobunNameData)
            m_ZaiKessanshoRiekikinShobunName = Value
        End Set
    End Property
    ''' <summary>
    '''決算書情報
    ''' </summary>
    Public Property KessanshoData() As ZaiKessanshoData
    ''' <summary>
    '''履歴マスタ
    ''' </summary>
    Public Property ZaiHistoryMasterData() As ZaiHistoryMasterData
    ''' <summary>
    '''電子帳簿保存法 MS:0.0.0.0-20230130 インボイス対応_電帳法スケジュール機能に関する機能強化
    ''' </summary>
    Public Property IsDenshiChoboAvailable() As Boolean
#End Region

#Region " Class Method Declarations "

#End Region

End Class
