' Holds what the bulk account-system change screen shows on first display: the account system
' dataset, the account count, builder info, basic info and the division master. Each value sits in
' a private field behind a get/set property. Dispose releases the four dataset objects one after
' another.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 勘定科目体系一括変更画面のデータクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiSpKamokuTaikeiHenkoData
    Inherits Framework.Data.ResultData

    Private m_InitKamokuTaikeiData As ZaiKamokuTaikeiData                   '初期表示用-勘定科目体系データ
    ''' <summary>
    ''' Plain Int32 count that stays 0 until set; Dispose has nothing to release for it.
    ''' </summary>
    Private m_InitKamokuCount As Int32                                      '初期表示用-科目数
    Private m_InitKomonsakiInfoData As CmmKomonsakiInfoData                 '初期表示用-工務店情報データ
    Private m_InitBasicInfoData As ZaiBasicInfoData                         '初期表示用-基本情報データ
    Private m_KbnNameInfoData As ZaiKbnNameInfoData                         '区分マスタデータ

    ''' <summary>
    ''' Each field is disposed with no null check, so all four must be assigned before this runs; an
    ''' exception from an earlier call skips the later ones, and the references are not cleared
    ''' afterwards.
    ''' </summary>
    Public Sub Dispose()
        Me.m_InitKamokuTaikeiData.Dispose()
        Me.m_InitKomonsakiInfoData.Dispose()
        Me.m_InitBasicInfoData.Dispose()
        Me.m_KbnNameInfoData.Dispose()
    End Sub

    ''' <summary>初期表示用-勘定科目体系データ</summary>
    Public Property InitKamokuTaikeiData() As ZaiKamokuTaikeiData
        Get
            Return Me.m_InitKamokuTaikeiData
        End Get
        Set(ByVal Value As ZaiKamokuTaikeiData)
            Me.m_InitKamokuTaikeiData = Value
        End Set
    End Property

    ''' <summary>初期表示用-科目数</summary>
    Public Property InitKamokuCount() As Int32
        Get
            Return Me.m_InitKamokuCount
        End Get
        Set(ByVal Value As Int32)
            Me.m_InitKamokuCount = Value
        End Set
    End Property

    ''' <summary>初期表示用-工務店情報データ</summary>
    Public Property InitKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return Me.m_InitKomonsakiInfoData
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            Me.m_InitKomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>初期表示用基本情報データ</summary>
    Public Property InitBasicInfoData() As ZaiBasicInfoData
        Get
            Return Me.m_InitBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_InitBasicInfoData = Value
        End Set
    End Property

    ''' <summary>区分マスタデータプロパティ</summary>
    Public Property KbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return Me.m_KbnNameInfoData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            Me.m_KbnNameInfoData = Value
        End Set
    End Property

End Class
