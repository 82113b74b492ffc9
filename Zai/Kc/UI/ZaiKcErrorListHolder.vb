' Holds the state of an input error list check: the period kind as a KiKbn enum value, start and
' end year, month and day, a modified flag, the serial numbers of slips with errors, and the error
' check data. Every property is a plain get and set with no validation, so range checks and
' start-before-end ordering are left to callers. Fields start at their defaults: 0 for the numbers
' and the enum, False for the flag, and Nothing for the array and the check data. Because the
' array and the check data are reference types, the holder and the caller share the same instances
' rather than copies.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Const
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 会計管理用：入力エラーリストチェックのホルダクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKcErrorListHolder
    Inherits DataHolder

#Region " メンバー変数 "

    ''' <summary>期区分</summary>
    Private m_Kikbn As ZaiFwConst.KiKbn
    ''' <summary>期間(年)開始</summary>
    Private m_FromNen As Integer
    ''' <summary>期間(月)開始</summary>
    Private m_FromTsuki As Integer
    ''' <summary>期間(日)開始</summary>
    Private m_FromHi As Integer
    ''' <summary>期間(年)終了</summary>
    Private m_ToNen As Integer
    ''' <summary>期間(月)終了</summary>
    Private m_ToTsuki As Integer
    ''' <summary>期間(日)終了</summary>
    Private m_ToHi As Integer
    ''' <summary>変更されているかどうかを返す。</summary>
    Private m_IsModified As Boolean
    ''' <summary>エラーがある明細のシーケンス入力値配列</summary>
    Private m_ModifiedSerialNumber() As Integer
    ''' <summary>エラーチェックデータ（入力エラーチェック）</summary>
    Private _ShiwakeErrCheckData As ZaiShiwakeErrCheckData

#End Region

#Region " プロパティ "
    ''' <summary>期区分</summary>
    ''' <value></value>
    Public Property Kikbn() As ZaiFwConst.KiKbn
        Get
            Return m_Kikbn
        End Get
        Set(ByVal Value As ZaiFwConst.KiKbn)
            Me.m_Kikbn = Value
        End Set
    End Property

    ''' <summary>期間(年)開始</summary>
    Public Property FromNen() As Integer
        Get
            Return m_FromNen
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromNen = Value
        End Set
    End Property

    ''' <summary>期間(月)開始</summary>
    Public Property FromTsuki() As Integer
        Get
            Return m_FromTsuki
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromTsuki = Value
        End Set
    End Property

    ''' <summary>期間(日)開始</summary>
    Public Property FromHi() As Integer
        Get
            Return m_FromHi
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromHi = Value
        End Set
    End Property

    ''' <summary>期間(年)終了</summary>
    Public Property ToNen() As Integer
        Get
            Return m_ToNen
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToNen = Value
        End Set
    End Property

    ''' <summary>期間(月)終了</summary>
    Public Property ToTsuki() As Integer
        Get
            Return m_ToTsuki
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToTsuki = Value
        End Set
    End Property

    ''' <summary>期間(日)終了</summary>
    Public Property ToHi() As Integer
        Get
            Return m_ToHi
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToHi = Value
        End Set
    End Property

    ''' <summary>変更されているかどうかを返す:規約対応</summary>
    Public Property IsModified() As Boolean
        Get
            Return Me.m_IsModified
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsModified = Value
        End Set
    End Property

    '変更された伝票のシーケンス入力番号（ユーザーが表示しているシーケンス入力番号）
    Public Property ModifiedSerialNumber() As Integer()
        Get
            ' Returns the stored array itself, so changing its elements changes what the holder
            ' holds.
            Return Me.m_ModifiedSerialNumber
        End Get
        Set(ByVal Value As Integer())
            ' Stores the caller's array reference, so later changes the caller makes to its
            ' elements are seen through this holder.
            Me.m_ModifiedSerialNumber = Value
        End Set
    End Property

    ''' <summary>エラーチェックデータ（入力エラーチェック）</summary>
    Public Property ShiwakeErrCheckData() As ZaiShiwakeErrCheckData
        Get
            Return Me._ShiwakeErrCheckData
        End Get
        Set(ByVal Value As ZaiShiwakeErrCheckData)
            Me._ShiwakeErrCheckData = Value
        End Set
    End Property

#End Region

End Class
