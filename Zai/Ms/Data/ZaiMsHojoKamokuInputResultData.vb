' Collects the datasets needed for a HojoKamoku input into one ResultData, each behind a plain
' read-write property with no logic. Nine fields are created empty with the object, so those
' properties return a container until a caller assigns Nothing. The four later fields and the
' auto-implemented properties CmmKomonsakiEarlyShohizeiInfoData, BeforeZaiKanjoKamokuData,
' BeforeZaiHojoKamokuData and InvoiceTokureiInfoData start as Nothing. BeforeZaiKanjoKamokuData
' and BeforeZaiHojoKamokuData are separate slots from ZaiKanjoKamokuData and ZaiHojoKamokuData, so
' each pair can hold different objects. The class declares no Dispose.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.FW
Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Public Class ZaiMsHojoKamokuInputResultData
    Inherits ResultData

#Region " Class Member Declarations "
    ''' <summary>
    ''' Each field from here through m_ZaiHojoZandakaData is built at construction, so a fresh
    ''' result already owns nine empty containers.
    ''' </summary>
    Private m_ZaiBasicInfoData As ZaiBasicInfoData = New ZaiBasicInfoData()
    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData( )
    Private m_ZaiZeiritsuData As ZaiZeiritsuData = New ZaiZeiritsuData( )
    Private m_ZaiKanjoKamokuData As ZaiKanjoKamokuData = New ZaiKanjoKamokuData( )
    Private m_ZaiHojoKamokuData As ZaiHojoKamokuData = New ZaiHojoKamokuData( )
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData = New ZaiKbnNameInfoData( )
    Private m_ZaiKazeiKbnData As ZaiKazeiKbnData = New ZaiKazeiKbnData( )
    Private m_ZaiKamokuZandakaData As ZaiKamokuZandakaData = New ZaiKamokuZandakaData( )
    Private m_ZaiHojoZandakaData As ZaiHojoZandakaData = New ZaiHojoZandakaData( )
    ''' <summary>
    ''' The four fields from here down get no initializer and stay Nothing until their setters run.
    ''' </summary>
    Private m_ZaiFukaInfoShiyoData As ZaiFukaInfoShiyoData
    Private m_ZaiFukaInfoKamokuSetteiData As ZaiFukaInfoKamokuSetteiData
    Private m_ZaiKakuchoKanjoKusData As ZaiKakuchoKanjoKusData
    Private m_ZaiKakuchoHojoKusData As ZaiKakuchoHojoKusData
#End Region

#Region " Class Property Declarations "
    ''' <summary>財務基本情報</summary>
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Get
            ' Returns the stored reference, so edits made through it show up for every holder of
            ' this result.
            Return m_ZaiBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            ' Replaces the whole object; the one created at construction is simply dropped and is
            ' not disposed here.
            m_ZaiBasicInfoData = Value
        End Set
    End Property

    ''' <summary>顧問先情報</summary>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfoData
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>消費税率情報参照ビュー</summary>
    Public Property ZaiZeiritsuData() As ZaiZeiritsuData
        Get
            Return m_ZaiZeiritsuData
        End Get
        Set(ByVal Value As ZaiZeiritsuData)
            m_ZaiZeiritsuData = Value
        End Set
    End Property

    ''' <summary>勘定科目情報ビュー</summary>
    Public Property ZaiKanjoKamokuData() As ZaiKanjoKamokuData
        Get
            ' Holds the current ZaiKanjoKamokuData; BeforeZaiKanjoKamokuData is kept in its own
            ' slot, so assigning one leaves the other unchanged.
            Return m_ZaiKanjoKamokuData
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamokuData = Value
        End Set
    End Property

    ''' <summary>補助科目情報ビュー</summary>
    Public Property ZaiHojoKamokuData() As ZaiHojoKamokuData
        Get
            ' Like ZaiKanjoKamokuData, this slot is independent of BeforeZaiHojoKamokuData;
            ' setting one never changes the other.
            Return m_ZaiHojoKamokuData
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            m_ZaiHojoKamokuData = Value
        End Set
    End Property

    ''' <summary>財務区分名称ビュー</summary>
    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = Value
        End Set
    End Property

    ''' <summary>課税区分名称と設定状況ビュー</summary>
    Public Property ZaiKazeiKbnData() As ZaiKazeiKbnData
        Get
            Return m_ZaiKazeiKbnData
        End Get
        Set(ByVal Value As ZaiKazeiKbnData)
            m_ZaiKazeiKbnData = Value
        End Set
    End Property

    ''' <summary>科目別残高テーブル</summary>
    Public Property ZaiKamokuZandakaData() As ZaiKamokuZandakaData
        Get
            ' ZaiKamokuZandakaData and ZaiHojoZandakaData are separate objects, and nothing here
            ' keeps their contents consistent with each other.
            Return m_ZaiKamokuZandakaData
        End Get
        Set(ByVal Value As ZaiKamokuZandakaData)
            m_ZaiKamokuZandakaData = Value
        End Set
    End Property

    ''' <summary>補助科目別残高テーブル</summary>
    Public Property ZaiHojoZandakaData() As ZaiHojoZandakaData
        Get
            Return m_ZaiHojoZandakaData
        End Get
        Set(ByVal Value As ZaiHojoZandakaData)
            m_ZaiHojoZandakaData = Value
        End Set
    End Property
    ''' <summary>
    ''' 付加情報使用設定ビュー
    ''' </summary>
    Public Property ZaiFukaInfoShiyoData() As ZaiFukaInfoShiyoData
        Get
            ' Reads Nothing on a fresh result because the backing field has no initializer.
            Return m_ZaiFukaInfoShiyoData
        End Get
        Set(ByVal Value As ZaiFukaInfoShiyoData)
            m_ZaiFukaInfoShiyoData = Value
        End Set
    End Property
    ''' <summary>
    ''' 付加情報科目設定ビュー
    ''' </summary>
    Public Property ZaiFukaInfoKamokuSetteiData() As ZaiFukaInfoKamokuSetteiData
        Get
            ' The type here is ZaiFukaInfoKamokuSetteiData without the C prefix, a different type
            ' name from the CZaiFukaInfoKamokuSetteiData behind the same-named property of the
            ' other results.
            Return m_ZaiFukaInfoKamokuSetteiData
        End Get
        Set(ByVal Value As ZaiFukaInfoKamokuSetteiData)
            m_ZaiFukaInfoKamokuSetteiData = Value
        End Set
    End Property
    ''' <summary>
    ''' 拡張勘定科目区分設定ビュー
    ''' </summary>
    Public Property ZaiKakuchoKanjoKusData() As ZaiKakuchoKanjoKusData
        Get
            ' Returns Nothing until assigned; the same holds for ZaiKakuchoHojoKusData below.
            Return m_ZaiKakuchoKanjoKusData
        End Get
        Set(ByVal Value As ZaiKakuchoKanjoKusData)
            m_ZaiKakuchoKanjoKusData = Value
        End Set
    End Property
    ''' <summary>
    ''' 拡張補助科目区分設定ビュー
    ''' </summary>
    Public Property ZaiKakuchoHojoKusData() As ZaiKakuchoHojoKusData
        Get
            Return m_ZaiKakuchoHojoKusData
        End Get
        Set(ByVal Value As ZaiKakuchoHojoKusData)
            m_ZaiKakuchoHojoKusData = Value
        End Set
    End Property
    ''' <summary>
    ''' 顧問先早期消費税情報
    ''' </summary>
    Public Property CmmKomonsakiEarlyShohizeiInfoData() As CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>
    ''' 元となる勘定科目
    ''' </summary>
    Public Property BeforeZaiKanjoKamokuData() As ZaiKanjoKamokuData
    ''' <summary>
    ''' 元となる補助科目
    ''' </summary>
    Public Property BeforeZaiHojoKamokuData() As ZaiHojoKamokuData
    ''' <summary>
    ''' インボイス特例情報
    ''' </summary>
    Public Property InvoiceTokureiInfoData() As ZaiInvoiceTokureiInfoData
#End Region

#Region " Class Method Declarations "
#End Region

End Class
