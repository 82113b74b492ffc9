' Holds what the function-selection process returns: basic financial info, the Bunsan control
' data, advisor info and balance popup data. The first two are created with New when the object is
' constructed, and the other two start as Nothing until assigned. Dispose releases all four, the
' first two unconditionally, so replacing or clearing them through the setters changes what
' Dispose acts on.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 2の機能選択処理　結果データクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.0.1")>
Public Class ZaiSwKinoSelectResultData
    Inherits Framework.Data.ResultData

#Region " メンバー変数 "

    ''' <summary>財務基本情報データ</summary>
    Private m_ZaiBasicInfo As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
    ''' <summary>財務分算フラグ</summary>
    Private m_ZaiBunsanControl As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBunsanControlData
    ''' <summary>顧問先情報データ</summary>
    Private m_CmmKomonsakiInfo As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
    ''' <summary>財務残高ポップアップデータ</summary>
    Private m_ZaiZandakaPopupData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZandakaPopupData

#End Region

#Region " プロパティ "

    ''' <summary>財務基本情報データ プロパティ</summary>
    Public Property ZaiBasicInfo() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData)
            ' The setter replaces the constructed instance without disposing it; only the object
            ' held when Dispose runs is released.
            Me.m_ZaiBasicInfo = Value
        End Set
    End Property
    ''' <summary>財務分算管理データ プロパティ</summary>
    Public Property ZaiBunsanControl() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBunsanControlData
        Get
            Return Me.m_ZaiBunsanControl
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBunsanControlData)
            Me.m_ZaiBunsanControl = Value
        End Set
    End Property
    ''' <summary>顧問先情報データ プロパティ</summary>
    Public Property CmmKomonsakiInfo() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            Return Me.m_CmmKomonsakiInfo
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData)
            Me.m_CmmKomonsakiInfo = Value
        End Set
    End Property
    ''' <summary>財務残高ポップアップデータ プロパティ</summary>
    Public Property ZaiZandakaPopupData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZandakaPopupData
        Get
            Return Me.m_ZaiZandakaPopupData
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZandakaPopupData)
            Me.m_ZaiZandakaPopupData = Value
        End Set
    End Property

#End Region

    Public Sub Dispose()
        ' CmmKomonsakiInfo and ZaiZandakaPopupData may still be Nothing here; each is disposed
        ' only when it has been assigned.
        m_ZaiBasicInfo.Dispose()
        ' These two have no Nothing check, so Dispose requires both properties to still hold an
        ' object; if either has been set to Nothing, this call raises a NullReferenceException.
        m_ZaiBunsanControl.Dispose()
        If m_CmmKomonsakiInfo IsNot Nothing Then m_CmmKomonsakiInfo.Dispose()
        If m_ZaiZandakaPopupData IsNot Nothing Then m_ZaiZandakaPopupData.Dispose()
    End Sub
End Class
