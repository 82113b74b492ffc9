' Holds the state of one ledger balance recalculation as it passes between calls. It keeps the
' ledger result sets and single-amount sets from before and after the recalculation, a processing
' code, and the target account, sub-account and department IDs with that account's debit/credit
' side. A second group holds six more data sets plus period, closing-entry, function and
' account-ID codes. Every member is a plain property over a private field with no checks, so the
' object holds only what callers assign. The three target IDs start at -1 and every other integer
' starts at 0. Dispose releases each of the ten data-set fields that is not Nothing.
Imports System

Imports Jalnorex.Ixvorio.Framework.Data

''' -----------------------------------------------------------------------------
''' クラス名 : ZaiGtMotoZanReCalcData
''' <summary>
''' 元帳再計算データ
''' </summary>
''' -----------------------------------------------------------------------------
''' <remarks>
''' </remarks>
''' <history>
''' </history>
''' -----------------------------------------------------------------------------
Public Class ZaiGtMotoZanReCalcData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "メンバー宣言"

    ''' <summary>再計算前の元帳情報データセット</summary>
    Private m_MotochoBeforeDs As CZaiMotochoResultData
    ''' <summary>再計算後の元帳情報データセット</summary>
    Private m_MotochoAfterDs As CZaiMotochoResultData

    ''' <summary>再計算前の単一金額取得クラス</summary>
    Private m_TanitsuBeforeDs As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
    ''' <summary>再計算後の単一金額取得クラス</summary>
    Private m_TanitsuAfterDs As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData

    ''' <summary>処理区分 0:未確定 1:確定</summary>
    Private m_ShoriKbn As Integer

    ''' <summary>勘定科目内部ID</summary>
    Private _ChoboKamokuNaibuID As Integer = -1
    ''' <summary>補助科目内部ID</summary>
    Private _ChoboHojoNaibuID As Integer = -1
    ''' <summary>部門内部ID</summary>
    Private _ChoboBumonNaibuID As Integer = -1

    ''' <summary>帳簿科目の借方貸方区分 1:借方 2:貸方</summary>
    Private _ChoboKamokuKariKashiKbn As String

#End Region

#Region "プロパティ定義"

    ''' <summary>再計算前の元帳情報データセット</summary>
    Public Property MotochoBeforeDs() As CZaiMotochoResultData
        Get
            ' Returns the stored object itself, which is Nothing until assigned. Dispose later
            ' releases whatever this returns, so a caller that keeps the reference past Dispose
            ' holds a disposed set.
            Return Me.m_MotochoBeforeDs
        End Get
        Set(ByVal value As CZaiMotochoResultData)
            ' Assigning a new set does not dispose the one it replaces. Only the set held when
            ' Dispose runs is released.
            Me.m_MotochoBeforeDs = value
        End Set
    End Property

    ''' <summary>再計算後の元帳情報データセット</summary>
    Public Property MotochoAfterDs() As CZaiMotochoResultData
        Get
            ' Kept in its own field, apart from MotochoBeforeDs. If both are given the same
            ' object, Dispose calls Dispose on it twice.
            Return Me.m_MotochoAfterDs
        End Get
        Set(ByVal value As CZaiMotochoResultData)
            ' Like the before set, a replaced after set is not released here.
            Me.m_MotochoAfterDs = value
        End Set
    End Property


    ''' <summary>再計算前の単一金額取得クラス</summary>
    Public Property TanitsuBeforeDs() As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
        Get
            ' Like the ledger sets, each single-amount set is Nothing until assigned and is one of
            ' the fields Dispose releases.
            Return Me.m_TanitsuBeforeDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData)
            Me.m_TanitsuBeforeDs = value
        End Set
    End Property

    ''' <summary>再計算後の単一金額取得クラス</summary>
    Public Property TanitsuAfterDs() As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
        Get
            Return Me.m_TanitsuAfterDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData)
            Me.m_TanitsuAfterDs = value
        End Set
    End Property

    ''' <summary>処理区分 0:未確定 1:確定</summary>
    Public Property ShoriKbn() As Integer
        Get
            ' Per the field comment, 0 means unconfirmed and 1 means confirmed. The setter accepts
            ' any Integer, and the value reads 0 until set.
            Return Me.m_ShoriKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_ShoriKbn = value
        End Set
    End Property

    ''' <summary>勘定科目内部ID</summary>
    Public Property ChoboKamokuNaibuID() As Integer
        Get
            ' Reads -1, not 0, until a value is assigned. The sub-account and department IDs below
            ' start the same way, while the other integer IDs in this class start at 0.
            Return Me._ChoboKamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            Me._ChoboKamokuNaibuID = value
        End Set
    End Property

    ''' <summary>補助科目内部ID</summary>
    Public Property ChoboHojoNaibuID() As Integer
        Get
            Return Me._ChoboHojoNaibuID
        End Get
        Set(ByVal value As Integer)
            Me._ChoboHojoNaibuID = value
        End Set
    End Property

    ''' <summary>部門内部ID</summary>
    Public Property ChoboBumonNaibuID() As Integer
        Get
            Return Me._ChoboBumonNaibuID
        End Get
        Set(ByVal value As Integer)
            Me._ChoboBumonNaibuID = value
        End Set
    End Property

    ''' <summary>帳簿科目の借方貸方区分 1:借方 2:貸方</summary>
    Public Property ChoboKamokuKariKashiKbn() As String
        Get
            ' Stored as a String, so the side is held as text such as "1" or "2" and compares as
            ' text. It reads Nothing until assigned.
            Return Me._ChoboKamokuKariKashiKbn
        End Get
        Set(ByVal value As String)
            Me._ChoboKamokuKariKashiKbn = value
        End Set
    End Property

#Region "2022 Upd Start"
    ''' <summary>更新前のデータセット</summary>
    Private m_KomonsakiInfoDs As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
    ''' <summary>更新前のデータセット</summary>
    Private m_BasicInfoDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
    ''' <summary>更新前のデータセット</summary>
    Private m_KamokuDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData
    ''' <summary>更新前のデータセット</summary>
    Private m_KazeiKbnDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnData
    ''' <summary>更新前のデータセット</summary>
    Private m_ZeiritsuDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZeiritsuData
    ''' <summary>更新前のデータセット</summary>
    Private m_YosoShikibetsuDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoShikibetsuData
#End Region

    ''' <summary>
    ''' A plain Integer reached only through KiKbn, starting at 0.
    ''' </summary>
    Private m_KiKbn As Integer
    ''' <summary>決算仕訳区分</summary>
    Private m_KessanShiwakeKbn As Integer
    ''' <summary>機能区分</summary>
    Private m_KinouKbn As Integer
    ''' <summary>借方払科目内部ID</summary>
    Private m_KariBaraiNaibuID As Integer
    ''' <summary>貸方受科目内部ID</summary>
    Private m_KariUkeNaibuID As Integer

#End Region

#Region "プロパティ定義"

#Region "2022 Add Start"
    ''' <summary>
    ''' Stores any Integer without a range check and reads 0 until set.
    ''' </summary>
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_KiKbn = value
        End Set
    End Property
    ''' <summary>更新後の決算仕訳区分プロパティ</summary>
    Public Property KessanShiwakeKbn() As Integer
        Get
            ' Reads 0 until set, like the other integer codes in this group.
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_KessanShiwakeKbn = value
        End Set
    End Property
    ''' <summary>
    ''' Accepts any Integer and reads 0 until set.
    ''' </summary>
    Public Property KinouKbn() As Integer
        Get
            Return Me.m_KinouKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_KinouKbn = value
        End Set
    End Property
    ''' <summary>借方払科目内部IDプロパティ</summary>
    Public Property KariBaraiNaibuID() As Integer
        Get
            ' Starts at 0, unlike the three Chobo IDs above, which start at -1.
            Return Me.m_KariBaraiNaibuID
        End Get
        Set(ByVal value As Integer)
            Me.m_KariBaraiNaibuID = value
        End Set
    End Property
    ''' <summary>貸方受科目内部IDプロパティ</summary>
    Public Property KariUkeNaibuID() As Integer
        Get
            ' Also starts at 0 and is stored as given.
            Return Me.m_KariUkeNaibuID
        End Get
        Set(ByVal value As Integer)
            Me.m_KariUkeNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' This set and the five master sets below start as Nothing. Each one assigned here is released
    ''' by Dispose, and replacing one does not dispose the earlier object.
    ''' </summary>
    Public Property KomonsakiInfoDs() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            Return Me.m_KomonsakiInfoDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData)
            Me.m_KomonsakiInfoDs = value
        End Set
    End Property
    ''' <summary>
    ''' Stored and returned as the same object, with no copy made.
    ''' </summary>
    Public Property BasicInfoDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
        Get
            Return Me.m_BasicInfoDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData)
            Me.m_BasicInfoDs = value
        End Set
    End Property
    Public Property KamokuDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            Return Me.m_KamokuDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData)
            Me.m_KamokuDs = value
        End Set
    End Property
    Public Property KazeiKbnDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnData
        Get
            Return Me.m_KazeiKbnDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnData)
            Me.m_KazeiKbnDs = value
        End Set
    End Property
    Public Property ZeiritsuDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZeiritsuData
        Get
            Return Me.m_ZeiritsuDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZeiritsuData)
            Me.m_ZeiritsuDs = value
        End Set
    End Property
    Public Property YosoShikibetsuDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoShikibetsuData
        Get
            Return Me.m_YosoShikibetsuDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoShikibetsuData)
            Me.m_YosoShikibetsuDs = value
        End Set
    End Property
#End Region

#End Region

#Region "Dispose処理"

    ''' <summary>
    ''' Disposes each of the ten held sets in turn. A set that has not been assigned is
    ''' skipped, and the sets after it are still disposed.
    ''' </summary>
    Public Overloads Sub Dispose()

        '' Disposeの処理
        If Me.m_MotochoBeforeDs IsNot Nothing Then Me.m_MotochoBeforeDs.Dispose()
        If Me.m_MotochoAfterDs IsNot Nothing Then Me.m_MotochoAfterDs.Dispose()
        If Me.m_TanitsuBeforeDs IsNot Nothing Then Me.m_TanitsuBeforeDs.Dispose()
        If Me.m_TanitsuAfterDs IsNot Nothing Then Me.m_TanitsuAfterDs.Dispose()
        ' The six sets of the second group are released after the four recalculation sets, each
        ' guarded by its own Nothing test.
        If Me.m_KomonsakiInfoDs IsNot Nothing Then Me.m_KomonsakiInfoDs.Dispose()
        If Me.m_BasicInfoDs IsNot Nothing Then Me.m_BasicInfoDs.Dispose()
        If Me.m_KamokuDs IsNot Nothing Then Me.m_KamokuDs.Dispose()
        If Me.m_KazeiKbnDs IsNot Nothing Then Me.m_KazeiKbnDs.Dispose()
        If Me.m_ZeiritsuDs IsNot Nothing Then Me.m_ZeiritsuDs.Dispose()
        ' The fields are not cleared after disposal, so the properties still return the disposed
        ' objects, and a second Dispose call disposes them again.
        If Me.m_YosoShikibetsuDs IsNot Nothing Then Me.m_YosoShikibetsuDs.Dispose()

    End Sub

#End Region

End Class
