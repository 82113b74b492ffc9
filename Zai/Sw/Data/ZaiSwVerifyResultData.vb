Imports System

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


''' <summary>
''' 検証機能　結果データクラス
''' </summary>
''' <remarks></remarks>
''' <history>
''' </history>
Public Class ZaiSwVerifyResultData
    Inherits ResultData
#Region "メンバー"
    ''' <summary>
    ''' 顧問先情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData

    ''' <summary>
    ''' 財務基本情報データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiBasicInfoData As ZaiBasicInfoData

    ''' <summary>
    ''' 課税区分データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKazeiKbnData As ZaiKazeiKbnData

    ''' <summary>
    ''' 課税区分設定マスターデータ  
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKazeiKbnSetteiData As ZaiKazeiKbnSetteiData

    ''' <summary>
    ''' 伝票単位取得数分のデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiShiwakeDenpyoData As ZaiShiwakeDenpyoData

    ''' <summary>
    ''' 履歴データデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiHistoryData As ZaiHistoryData

    ''' <summary>
    ''' 財務税率データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiZeiritsuData As ZaiZeiritsuData

    ''' <summary>
    ''' 財務検証項目チェック設定データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiVerifyItemCheckSetteiData As ZaiVerifyItemCheckSetteiData

    ''' <summary>
    ''' 特別補助科目データＤＳ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiHojoKamokuData As ZaiHojoKamokuData

    ''' <summary>
    ''' Like every member of this class, this starts as Nothing, because none of them is created
    ''' here.
    ''' </summary>
    Private _CmmKomonsakiEarlyShohizeiInfoData As Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 顧問先情報プロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Set(ByVal Value As CmmKomonsakiInfoData)
            ' Every dataset here stays Nothing until assigned. Dispose calls most of them without
            ' a check, so each of those must be set before Dispose runs.
            m_CmmKomonsakiInfoData = (Value)
        End Set
        Get
            ' This returns Nothing until the setter has run at least once.
            CmmKomonsakiInfoData = m_CmmKomonsakiInfoData
        End Get
    End Property

    ''' <remarks></remarks>
    Public Property CmmKomonsakiEarlyShohizeiInfoData() As Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return Me._CmmKomonsakiEarlyShohizeiInfoData
        End Get
        Set(ByVal value As Fw.Data.CmmKomonsakiEarlyShohizeiInfoData)
            ' The value is assigned as given, and Nothing is accepted.
            Me._CmmKomonsakiEarlyShohizeiInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 財務基本情報データセットプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Set(ByVal Value As ZaiBasicInfoData)
            m_ZaiBasicInfoData = Value
        End Set
        Get
            ZaiBasicInfoData = m_ZaiBasicInfoData
        End Get
    End Property

    ''' <summary>
    ''' 課税区分データセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKazeiKbnData() As ZaiKazeiKbnData
        Set(ByVal Value As ZaiKazeiKbnData)
            m_ZaiKazeiKbnData = Value
        End Set
        Get
            ZaiKazeiKbnData = m_ZaiKazeiKbnData
        End Get
    End Property

    ''' <summary>
    ''' 課税区分設定マスターデータのプロパティ  
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiKazeiKbnSetteiData() As ZaiKazeiKbnSetteiData
        Set(ByVal Value As ZaiKazeiKbnSetteiData)
            m_ZaiKazeiKbnSetteiData = Value
        End Set
        Get
            ZaiKazeiKbnSetteiData = m_ZaiKazeiKbnSetteiData
        End Get
    End Property

    ''' <summary>
    ''' 伝票単位取得数分のデータセットプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiShiwakeDenpyoData() As ZaiShiwakeDenpyoData
        Set(ByVal Value As ZaiShiwakeDenpyoData)
            ' The dataset is stored as given, and no check is made on how many vouchers it holds.
            m_ZaiShiwakeDenpyoData = Value
        End Set
        Get
            ZaiShiwakeDenpyoData = m_ZaiShiwakeDenpyoData
        End Get
    End Property

    ''' <summary>
    ''' 履歴データデータセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiHistoryData() As ZaiHistoryData
        Set(ByVal Value As ZaiHistoryData)
            m_ZaiHistoryData = Value
        End Set
        Get
            ZaiHistoryData = m_ZaiHistoryData
        End Get
    End Property

    ''' <summary>
    ''' 財務税率データセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiZeiritsuData() As ZaiZeiritsuData
        Set(ByVal Value As ZaiZeiritsuData)
            ' The value is stored as given. Dispose later calls this dataset without a Nothing
            ' check.
            m_ZaiZeiritsuData = Value
        End Set
        Get
            ZaiZeiritsuData = m_ZaiZeiritsuData
        End Get
    End Property

    ''' <summary>
    ''' 財務検証項目チェック設定データセットのプロパティ  
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiVerifyItemCheckSetteiData() As ZaiVerifyItemCheckSetteiData
        Set(ByVal Value As ZaiVerifyItemCheckSetteiData)
            m_ZaiVerifyItemCheckSetteiData = Value
        End Set
        Get
            ZaiVerifyItemCheckSetteiData = m_ZaiVerifyItemCheckSetteiData
        End Get
    End Property


    ''' <summary>
    ''' 特別補助科目データセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property ZaiHojoKamokuData() As ZaiHojoKamokuData
        Set(ByVal Value As ZaiHojoKamokuData)
            m_ZaiHojoKamokuData = Value
        End Set
        Get
            ZaiHojoKamokuData = m_ZaiHojoKamokuData
        End Get
    End Property
#End Region

    ''' <summary>
    ''' 特例計算割合データ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property TokureiData() As ZaiInvoiceTokureiInfoData

    ''' <summary>
    ''' インボイス処理日付
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DBDateTime() As Date

#Region "public Sub Dispose()"
    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()
        ' These nine datasets are disposed in declaration order with no Nothing check. If any is
        ' unassigned, the call throws and the datasets after it are not released.
        m_CmmKomonsakiInfoData.Dispose()
        m_ZaiBasicInfoData.Dispose()
        m_ZaiKazeiKbnData.Dispose()
        m_ZaiKazeiKbnSetteiData.Dispose()
        m_ZaiShiwakeDenpyoData.Dispose()
        m_ZaiHistoryData.Dispose()
        m_ZaiZeiritsuData.Dispose()
        m_ZaiVerifyItemCheckSetteiData.Dispose()
        m_ZaiHojoKamokuData.Dispose()

        ' TokureiData and the early consumption-tax dataset may stay Nothing until set, so they
        ' are checked before disposal.
        If TokureiData IsNot Nothing Then TokureiData.Dispose()
        If _CmmKomonsakiEarlyShohizeiInfoData IsNot Nothing Then _CmmKomonsakiEarlyShohizeiInfoData.Dispose()
    End Sub
#End Region

End Class
