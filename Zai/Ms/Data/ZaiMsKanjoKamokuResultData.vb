' Gathers the data a ResultData result returns for the account screen: basic info, account data,
' two CmmKomonsaki info objects, ZaiYoso data, name master, tax rate, taxation class, history
' master and invoice special-case data. That is ten references in all, each Nothing until set, and
' every property simply passes through to its backing field. Dispose works in two passes: it
' disposes each object that is present, then sets all ten references to Nothing, so a repeated
' call releases nothing. Because Dispose releases whatever the setters were given, assigning an
' object here hands its lifetime to this result.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiMsKanjoKamokuResultData
    Inherits ResultData

    ''' <summary>基本情報データ</summary>
    Private m_ZaiBasicInfoData As ZaiBasicInfoData

    ''' <summary>勘定科目データ</summary>
    Private m_ZaiKanjoKamokuData As ZaiKanjoKamokuData

    ''' <summary>購入先情報データ(業務区分固定、対応No.441)</summary>
    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData

    ''' <summary>購入先情報データ(確定申告 or 早期還付)(業務区分変動、対応No.441)</summary>
    Private _CmmKomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData

    ''' <summary>摘要データ(定型、定型文共有)</summary>
    Private m_ZaiYosoData As ZaiYosoData

    ''' <summary>名称マスタデータ</summary>
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData

    ''' <summary>消費税率マスターデータ</summary>
    Private m_ZaiZeiritsuData As ZaiZeiritsuData

    ''' <summary>課税区分データ</summary>
    Private m_ZaiKazeiKbnData As ZaiKazeiKbnData

    ''' <summary>履歴管理マスターデータ(対応No.441)</summary>
    Private _ZaiHistoryMasterData As ZaiHistoryMasterData

    ''' <summary>適格請求書保存方式特例情報データ</summary>
    Private _InvoiceTokureiInfoData As ZaiInvoiceTokureiInfoData

    ''' <summary>
    ''' ZaiBasicInfoDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Get
            ' Getters return the stored reference itself. Changes made through it affect the same
            ' object that this result will later dispose.
            Return m_ZaiBasicInfoData
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_ZaiBasicInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKanjoKamokuDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKanjoKamokuData() As ZaiKanjoKamokuData
        Get
            ' This setter, like the others here, accepts any value, including Nothing, without
            ' disposing the object it replaces.
            Return m_ZaiKanjoKamokuData
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamokuData = value
        End Set
    End Property

    ''' <summary>
    ''' CmmKomonsakiInfoDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfoData
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 購入先情報データ(確定申告 or 早期還付)(業務区分変動、対応No.441)にアクセスする
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiEarlyShohizeiInfoData() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            ' Backed by the underscore-named field. Dispose reaches it through this property,
            ' which has the same effect as touching the field directly.
            Return Me._CmmKomonsakiEarlyShohizeiInfoData
        End Get
        Set(ByVal value As CmmKomonsakiEarlyShohizeiInfoData)
            Me._CmmKomonsakiEarlyShohizeiInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiYosoDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiYosoData() As ZaiYosoData
        Get
            Return m_ZaiYosoData
        End Get
        Set(ByVal value As ZaiYosoData)
            m_ZaiYosoData = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKbnNameInfoDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(ByVal value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiZeiritsuDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiZeiritsuData() As ZaiZeiritsuData
        Get
            Return m_ZaiZeiritsuData
        End Get
        Set(ByVal value As ZaiZeiritsuData)
            m_ZaiZeiritsuData = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKazeiKbnDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKazeiKbnData() As ZaiKazeiKbnData
        Get
            Return m_ZaiKazeiKbnData
        End Get
        Set(ByVal value As ZaiKazeiKbnData)
            m_ZaiKazeiKbnData = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiHistoryMasterDataオブジェクトを取得する（対応No.441）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiHistoryMasterData() As ZaiHistoryMasterData
        Get
            Return Me._ZaiHistoryMasterData
        End Get
        Set(ByVal value As ZaiHistoryMasterData)
            Me._ZaiHistoryMasterData = value
        End Set
    End Property

    ''' <summary>適格請求書保存方式特例情報データ</summary>
    Public Property InvoiceTokureiInfoData() As ZaiInvoiceTokureiInfoData
        Get
            Return Me._InvoiceTokureiInfoData
        End Get
        Set(ByVal value As ZaiInvoiceTokureiInfoData)
            Me._InvoiceTokureiInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' リソースを明示的に破棄する
    ''' </summary>
    ''' <remarks>対応No.441</remarks>
    Public Overloads Sub Dispose()

        'ZaiBasicInfoDataの破棄
        If Not Me.m_ZaiBasicInfoData Is Nothing Then
            ' Each disposal is guarded by a Nothing check, so objects that were never assigned are
            ' skipped.
            Me.m_ZaiBasicInfoData.Dispose()
        End If

        'ZaiKanjoKamokuDataの破棄
        If Not Me.m_ZaiKanjoKamokuData Is Nothing Then
            Me.m_ZaiKanjoKamokuData.Dispose()
        End If

        'CmmKomonsakiInfoDataの破棄
        If Not Me.m_CmmKomonsakiInfoData Is Nothing Then
            Me.m_CmmKomonsakiInfoData.Dispose()
        End If

        '購入先情報データ(確定申告 or 早期還付)(業務区分変動、対応No.441)の破棄
        If Not Me.CmmKomonsakiEarlyShohizeiInfoData Is Nothing Then
            ' Read through the property getter, which returns the backing field unchanged.
            Me.CmmKomonsakiEarlyShohizeiInfoData.Dispose()
        End If

        'ZaiYosoDataの破棄
        If Not Me.m_ZaiYosoData Is Nothing Then
            Me.m_ZaiYosoData.Dispose()
        End If

        'ZaiKbnNameInfoDataの破棄
        If Not Me.m_ZaiKbnNameInfoData Is Nothing Then
            Me.m_ZaiKbnNameInfoData.Dispose()
        End If

        'ZaiZeiritsuDataの破棄
        If Not Me.m_ZaiZeiritsuData Is Nothing Then
            Me.m_ZaiZeiritsuData.Dispose()
        End If

        'ZaiKazeiKbnDataの破棄
        If Not Me.m_ZaiKazeiKbnData Is Nothing Then
            Me.m_ZaiKazeiKbnData.Dispose()
        End If

        'ZaiHistoryMasterDataの破棄
        If Not Me.ZaiHistoryMasterData Is Nothing Then
            ' Same as above: the property getter hands back the backing field, so this disposes
            ' the stored history master object.
            Me.ZaiHistoryMasterData.Dispose()
        End If

        '適格請求書保存方式特例情報データの破棄
        If Not Me.InvoiceTokureiInfoData Is Nothing Then
            ' This is the last disposal. If any earlier Dispose throws, this one and the clearing
            ' below do not run, and all references stay set.
            Me.InvoiceTokureiInfoData.Dispose()
        End If

        ' Clearing happens only after every present object is disposed. From here on the getters
        ' return Nothing, and a second Dispose call fails all ten checks and does nothing.
        Me.m_ZaiBasicInfoData = Nothing
        Me.m_ZaiKanjoKamokuData = Nothing
        Me.m_CmmKomonsakiInfoData = Nothing
        ' Cleared through the property setters, which write the backing fields directly.
        Me.CmmKomonsakiEarlyShohizeiInfoData = Nothing
        Me.m_ZaiYosoData = Nothing
        Me.m_ZaiKbnNameInfoData = Nothing
        Me.m_ZaiZeiritsuData = Nothing
        Me.m_ZaiKazeiKbnData = Nothing
        Me.ZaiHistoryMasterData = Nothing
        Me.InvoiceTokureiInfoData = Nothing
    End Sub

End Class
