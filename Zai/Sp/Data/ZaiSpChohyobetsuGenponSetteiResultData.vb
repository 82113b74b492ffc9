' Holds the result of a report-by-report setting step over the Genpon data and returns it to the
' caller as a ResultData. Each property is a plain get/set over its own field. A caller that reads
' a property therefore gets the same instance the producer stored, not a copy, and changes made
' through it are seen by every holder. The constructor fills only ZaiKamokuTaikei, so the other
' seven properties stay Nothing until assigned and a consumer must set or check them before use.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************
'* [機能概要]
'* 帳票別原本設定結果データ
'*
'* [備考]
'*
'************************************************************************************************
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpChohyobetsuGenponSetteiResultData
    Inherits ResultData

#Region "メンバ変数"

    ''' <summary>帳票表示区分データ</summary>
    Private m_ZaiChohyoHyoKbn As ZaiChohyoHyoKbnData

    ''' <summary>帳票OrderデータSetクラス</summary>
    Private m_ZaiChohyoOrderGenpon As ZaiChohyoOrderGenponData

    ''' <summary>帳票引用科目データSetクラス</summary>
    Private m_ZaiChohyoInyoKamokuGenpon As ZaiChohyoInyoKamokuGenponData

    ''' <summary>勘定科目データSetクラス</summary>
    Private m_ZaiKanjoKamokuGenpon As ZaiKanjoKamokuGenponData

    ''' <summary>合計科目データクラス</summary>
    Private m_ZaiGokeiKamokuGenpon As ZaiGokeiKamokuGenponData

    ''' <summary>帳票引用科目データSetクラス</summary>
    Private m_InsertZaiChohyoInyoKamokuGenpon As ZaiChohyoInyoKamokuGenponData

    ''' <summary>帳票引用科目データSetクラス</summary>
    Private m_DeleteZaiChohyoInyoKamokuGenpon As ZaiChohyoInyoKamokuGenponData

    ''' <summary>財務科目体系データクラス</summary>
    Private m_ZaiKamokuTaikei As ZaiKamokuTaikeiData

#End Region

#Region "プロパティ"

    ''' <summary>帳票表示区分データ</summary>
    Public Property ZaiChohyoHyoKbn() As ZaiChohyoHyoKbnData
        Get
            ' Returns Nothing until a caller assigns it, because the constructor does not create
            ' this set.
            Return m_ZaiChohyoHyoKbn
        End Get
        Set(ByVal value As ZaiChohyoHyoKbnData)
            m_ZaiChohyoHyoKbn = value
        End Set
    End Property

    ''' <summary>帳票OrderデータSetクラス</summary>
    Public Property ZaiChohyoOrderGenpon() As ZaiChohyoOrderGenponData
        Get
            Return m_ZaiChohyoOrderGenpon
        End Get
        Set(ByVal value As ZaiChohyoOrderGenponData)
            m_ZaiChohyoOrderGenpon = value
        End Set
    End Property

    ''' <summary>帳票引用科目データSetクラス</summary>
    Public Property ZaiChohyoInyoKamokuGenpon() As ZaiChohyoInyoKamokuGenponData
        Get
            Return m_ZaiChohyoInyoKamokuGenpon
        End Get
        Set(ByVal value As ZaiChohyoInyoKamokuGenponData)
            m_ZaiChohyoInyoKamokuGenpon = value
        End Set
    End Property

    ''' <summary>勘定科目データSetクラス</summary>
    Public Property ZaiKanjoKamokuGenpon() As ZaiKanjoKamokuGenponData
        Get
            Return m_ZaiKanjoKamokuGenpon
        End Get
        Set(ByVal value As ZaiKanjoKamokuGenponData)
            m_ZaiKanjoKamokuGenpon = value
        End Set
    End Property

    ''' <summary>合計科目データクラス</summary>
    Public Property ZaiGokeiKamokuGenpon() As ZaiGokeiKamokuGenponData
        Get
            Return m_ZaiGokeiKamokuGenpon
        End Get
        Set(ByVal value As ZaiGokeiKamokuGenponData)
            m_ZaiGokeiKamokuGenpon = value
        End Set
    End Property

    ''' <summary>帳票引用科目データSetクラス</summary>
    Public Property InsertZaiChohyoInyoKamokuGenpon() As ZaiChohyoInyoKamokuGenponData
        Get
            ' InsertZaiChohyoInyoKamokuGenpon and DeleteZaiChohyoInyoKamokuGenpon have the same
            ' data type as ZaiChohyoInyoKamokuGenpon but are separate fields. Rows held for insert
            ' therefore stay apart from rows held for delete and from the main set. None of the
            ' three is created by the constructor.
            Return m_InsertZaiChohyoInyoKamokuGenpon
        End Get
        Set(ByVal value As ZaiChohyoInyoKamokuGenponData)
            m_InsertZaiChohyoInyoKamokuGenpon = value
        End Set
    End Property

    ''' <summary>帳票引用科目データSetクラス</summary>
    Public Property DeleteZaiChohyoInyoKamokuGenpon() As ZaiChohyoInyoKamokuGenponData
        Get
            Return m_DeleteZaiChohyoInyoKamokuGenpon
        End Get
        Set(ByVal value As ZaiChohyoInyoKamokuGenponData)
            m_DeleteZaiChohyoInyoKamokuGenpon = value
        End Set
    End Property

    ''' <summary>財務科目体系データSetクラス</summary>
    Public Property ZaiKamokuTaikei() As ZaiKamokuTaikeiData
        Get
            Return m_ZaiKamokuTaikei
        End Get
        Set(ByVal value As ZaiKamokuTaikeiData)
            ' Assigning replaces the instance built in the constructor; the old instance is
            ' dropped, not disposed, here.
            m_ZaiKamokuTaikei = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Only the account framework set is built up front, so ZaiKamokuTaikei is not Nothing
        ' right after construction, while every other property starts as Nothing. The setter can
        ' still put Nothing back.
        Me.m_ZaiKamokuTaikei = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKamokuTaikeiData()

    End Sub

#End Region

End Class
