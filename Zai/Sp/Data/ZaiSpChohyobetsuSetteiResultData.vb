' Carries the result of the report-by-report setting step as a ResultData. It holds the report
' display division data, the report order, quoted account, ledger account and total account sets,
' separate quoted-account sets for inserts and deletes, and basic info. The constructor builds an
' empty instance of all eight sets, so every property is non-Nothing right after construction.
' Properties are plain get/set: callers share the stored instances, and a setter can replace one
' or put Nothing in its place.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************
'* [機能概要]
'* 帳票別設定結果データ
'*
'* [備考]
'*
'************************************************************************************************
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpChohyobetsuSetteiResultData
    Inherits ResultData

#Region "メンバ変数"

    ''' <summary>帳票表示区分データ</summary>
    Private m_ZaiChohyoHyoKbn As ZaiChohyoHyoKbnData

    ''' <summary>帳票OrderデータSetクラス</summary>
    Private m_ZaiChohyoOrder As ZaiChohyoOrderData

    ''' <summary>帳票引用科目データSetクラス</summary>
    Private m_ZaiChohyoInyoKamoku As ZaiChohyoInyoKamokuData

    ''' <summary>勘定科目データSetクラス</summary>
    Private m_ZaiKanjoKamoku As ZaiKanjoKamokuData

    ''' <summary>合計科目データクラス</summary>
    Private m_ZaiGokeiKamoku As ZaiGokeiKamokuData

    ''' <summary>帳票引用科目データSetクラス</summary>
    Private m_InsertZaiChohyoInyoKamoku As ZaiChohyoInyoKamokuData

    ''' <summary>帳票引用科目データSetクラス</summary>
    Private m_DeleteZaiChohyoInyoKamoku As ZaiChohyoInyoKamokuData

    ''' <summary>基本情報データSetクラス</summary>
    Private m_ZaiBasicInfo As ZaiBasicInfoData

#End Region

#Region "プロパティ"

    ''' <summary>帳票表示区分データ</summary>
    Public Property ZaiChohyoHyoKbn() As ZaiChohyoHyoKbnData
        Get
            Return m_ZaiChohyoHyoKbn
        End Get
        Set(ByVal Value As ZaiChohyoHyoKbnData)
            m_ZaiChohyoHyoKbn = Value
        End Set
    End Property

    ''' <summary>帳票OrderデータSetクラス</summary>
    Public Property ZaiChohyoOrder() As ZaiChohyoOrderData
        Get
            Return m_ZaiChohyoOrder
        End Get
        Set(ByVal Value As ZaiChohyoOrderData)
            ' Assigning swaps in the caller's instance; the one built by the constructor is
            ' dropped and not disposed here.
            m_ZaiChohyoOrder = Value
        End Set
    End Property

    ''' <summary>帳票引用科目データSetクラス</summary>
    Public Property ZaiChohyoInyoKamoku() As ZaiChohyoInyoKamokuData
        Get
            Return m_ZaiChohyoInyoKamoku
        End Get
        Set(ByVal Value As ZaiChohyoInyoKamokuData)
            m_ZaiChohyoInyoKamoku = Value
        End Set
    End Property

    ''' <summary>勘定科目データSetクラス</summary>
    Public Property ZaiKanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamoku
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamoku = Value
        End Set
    End Property

    ''' <summary>合計科目データクラス</summary>
    Public Property ZaiGokeiKamoku() As ZaiGokeiKamokuData
        Get
            Return m_ZaiGokeiKamoku
        End Get
        Set(ByVal Value As ZaiGokeiKamokuData)
            m_ZaiGokeiKamoku = Value
        End Set
    End Property

    ''' <summary>帳票引用科目データSetクラス</summary>
    Public Property InsertZaiChohyoInyoKamoku() As ZaiChohyoInyoKamokuData
        Get
            Return m_InsertZaiChohyoInyoKamoku
        End Get
        Set(ByVal Value As ZaiChohyoInyoKamokuData)
            ' The insert and delete sets share the type of ZaiChohyoInyoKamoku but are separate
            ' fields. Rows held for insert therefore stay apart from rows held for delete and from
            ' the main set.
            m_InsertZaiChohyoInyoKamoku = Value
        End Set
    End Property

    ''' <summary>帳票引用科目データSetクラス</summary>
    Public Property DeleteZaiChohyoInyoKamoku() As ZaiChohyoInyoKamokuData
        Get
            Return m_DeleteZaiChohyoInyoKamoku
        End Get
        Set(ByVal Value As ZaiChohyoInyoKamokuData)
            m_DeleteZaiChohyoInyoKamoku = Value
        End Set
    End Property

    ''' <summary>基本情報データ</summary>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Each set is built empty here so a consumer can fill or read it without a Nothing check.
        ' The order of these calls does not matter, because none of them depends on another.
        Me.m_ZaiChohyoHyoKbn = New ZaiChohyoHyoKbnData()
        Me.m_ZaiChohyoOrder = New ZaiChohyoOrderData()
        Me.m_ZaiChohyoInyoKamoku = New ZaiChohyoInyoKamokuData()
        Me.m_ZaiKanjoKamoku = New ZaiKanjoKamokuData()
        Me.m_ZaiGokeiKamoku = New ZaiGokeiKamokuData()
        ' Two more instances of the same type are made so the insert and delete properties start
        ' on their own objects, never on ZaiChohyoInyoKamoku or on each other.
        Me.m_InsertZaiChohyoInyoKamoku = New ZaiChohyoInyoKamokuData()
        Me.m_DeleteZaiChohyoInyoKamoku = New ZaiChohyoInyoKamokuData()
        Me.m_ZaiBasicInfo = New ZaiBasicInfoData()

    End Sub

#End Region

End Class
