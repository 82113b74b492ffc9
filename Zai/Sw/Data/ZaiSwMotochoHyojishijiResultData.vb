Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 元帳表示における指示の処理データクラス
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
''' </history>
Public Class ZaiSwMotochoHyojiShijiResultData
    Inherits ResultData

#Region "変数宣言"

    ''' <summary>
    ''' 顧問先基本情報データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiInfo As New CmmKomonsakiInfoData

    ''' <summary>
    ''' 財務　基本情報データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiBasicInfo As New ZaiBasicInfoData

    ''' <summary>
    ''' 課税区分データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKazeiKbn As New ZaiKazeiKbnData

    ''' <summary>
    ''' 元帳検索パターンデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiMotoChoSearchPattern As New ZaiMotoChoSearchPatternData
    ''' <summary>
    ''' 区分名称データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKbnNameInfo As New ZaiKbnNameInfoData
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 顧問先基本情報データセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Set(ByVal Value As CmmKomonsakiInfoData)
            ' Assigning here, or through the other dataset setters, drops the instance created
            ' with the field without disposing it.
            m_CmmKomonsakiInfo = Value
        End Set
        Get
            CmmKomonsakiInfo = m_CmmKomonsakiInfo
        End Get
    End Property

    ''' <summary>
    ''' 財務　基本設定データセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Set(ByVal Value As ZaiBasicInfoData)
            m_ZaiBasicInfo = Value
        End Set
        Get
            ZaiBasicInfo = m_ZaiBasicInfo
        End Get
    End Property

    ''' <summary>
    ''' 課税区分データセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiKazeiKbn() As ZaiKazeiKbnData
        Set(ByVal Value As ZaiKazeiKbnData)
            m_ZaiKazeiKbn = Value
        End Set
        Get
            ZaiKazeiKbn = m_ZaiKazeiKbn
        End Get
    End Property

    ''' <summary>
    ''' 元帳検索パターンデータセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiMotoChoSearchPattern() As ZaiMotoChoSearchPatternData
        Set(ByVal Value As ZaiMotoChoSearchPatternData)
            ' The dataset is stored as given, with no Nothing check.
            m_ZaiMotoChoSearchPattern = Value
        End Set
        Get
            ZaiMotoChoSearchPattern = m_ZaiMotoChoSearchPattern
        End Get
    End Property

    ''' <summary>
    ''' 特例計算割合データ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property TokureiData() As ZaiInvoiceTokureiInfoData

    ''' <summary>
    ''' 区分名称データセットプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiKbnNameData() As ZaiKbnNameInfoData
        Set(ByVal Value As ZaiKbnNameInfoData)
            ' The property name differs from its field: ZaiKbnNameData stores into
            ' m_ZaiKbnNameInfo.
            m_ZaiKbnNameInfo = Value
        End Set
        Get
            ZaiKbnNameData = m_ZaiKbnNameInfo
        End Get
    End Property

#End Region

#Region "public Sub Dispose()"
    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()
        ' The four datasets created with the class are disposed without a Nothing check, so a
        ' setter given Nothing makes this throw before the later calls run.
        Me.m_CmmKomonsakiInfo.Dispose()
        Me.m_ZaiBasicInfo.Dispose()
        Me.m_ZaiKazeiKbn.Dispose()
        Me.m_ZaiMotoChoSearchPattern.Dispose()
        If Me.m_ZaiKbnNameInfo IsNot Nothing Then Me.m_ZaiKbnNameInfo.Dispose()

        ' TokureiData is an auto-property that starts as Nothing, so it is checked before
        ' disposal.
        If TokureiData IsNot Nothing Then TokureiData.Dispose()
    End Sub
#End Region

End Class
