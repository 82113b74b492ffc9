' Builds the data for the settlement items cover report. CreateReportData first calls GetData,
' which fills the private fields with the client's company row, the matching month rows, the
' submission era, year and month, and the office row. It then copies those fields into a new
' result object. The fields are shared instance state overwritten on each call, so the values
' reported are always those loaded by the GetData call just made.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

<Framework.Library.Attribute.ClassVersion("1.8.0")> _
Public Class ZaiKbKessanKomokuHyoshiOutputCreateLogic
    Inherits BusinessLogicBase

#Region "プライベート変数定義"
#Region "データビュー"
    ''' <summary>出力情報データ</summary>
    Private komonsakiInfoData As Fw.Data.CmmKomonsakiInfoData
    ''' <summary>出力情報データ行</summary>
    Private komonsakiInfoDataRow As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
    ''' <summary>月数基本情報データ</summary>
    Private tsukisuData As Fw.Data.CZaiTsukisuData
    ''' <summary>月数基本情報データ行</summary>
    Private tsukisuDataRow() As Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>事務所情報データ</summary>
    Private jimushoInfoData As Fw.Data.CmmJimushoInfoData
    ''' <summary>事務所情報データ行</summary>
    Private jimushoInfoDataRow As Fw.Data.CmmJimushoInfoData.M_CmmJimushoInfoRow
#End Region
#Region "画面情報"
    ''' <summary>提出年号</summary>
    Private teishutsuGengo As String
    ''' <summary>提出年</summary>
    Private teishutsuYY As Integer
    ''' <summary>提出月</summary>
    Private teishutsuMM As Integer
#End Region
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

#End Region

#Region "公開関数の定義"
    ''' <summary>
    ''' レポートデータの作成を行う
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>レポートデータ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal tsukisu As Integer _
    ) As Kb.Data.ZaiKbKessanKomokuHyoshiOutputResultData
        ' レポートデータに格納する変数を作成する
        Dim reportData As New Kb.Data.ZaiKbKessanKomokuHyoshiOutputResultData

        ' データを所得する
        Call GetData(userContext, tsukisu)

        ' レポートデータに設定を行う
        ' 会社情報
        reportData.Kisu = komonsakiInfoDataRow.Kisu ' 期数

        ' 画面条件
        reportData.TeishutsuGengo = teishutsuGengo      ' 提出年号
        ' The year and month come from the period end date of the matching month row, converted to
        ' the Japanese calendar in GetData.
        reportData.TeishutsuYY = teishutsuYY            ' 提出年
        reportData.TeishutsuMM = teishutsuMM            ' 提出月

        ' 事務所情報
        reportData.JimushoName = jimushoInfoDataRow.JimushoName

        ' 出力データの設定
        reportData.OutputDataFlg = True

        ' OutputDataFlg is True on every return. If a lookup finds no row, GetData throws, and no
        ' result is returned.
        Return reportData
    End Function
#End Region

#Region "データを所得する"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <remarks></remarks>
    Private Sub GetData( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal tsukisu As Integer _
    )

        ' ---------------------
        ' 会社情報を取得 
        ' ---------------------
        Dim komonsakiInfoDac As New Fw.DataAccess.CmmKomonsakiInfoDac

        ' The company data is selected by office ID and the client's internal ID, and only the
        ' first returned row is kept. An empty result makes Rows(0) throw an
        ' IndexOutOfRangeException.
        komonsakiInfoData = CType(komonsakiInfoDac.SelectInfo( _
              userContext.JimushoID, _
              userContext.Komonsaki.NaibuID, _
              Nothing, _
              Nothing, _
              0), _
           Fw.Data.CmmKomonsakiInfoData)

        ' 行を取得する
        komonsakiInfoDataRow = CType(komonsakiInfoData.M_CmmKomonsakiInfo.Rows(0), Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow)

        ' -----------------------------------
        ' ZaiFw 月数情報 
        ' 取得処理を行う
        ' -----------------------------------
        Dim tsukisuLogic As New Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        ' The month rows are then narrowed to the requested month count. For example, tsukisu 12
        ' gives the filter "KiKbn = 1 AND Tsukisu = 12 AND YukoKbn = True". Select returns the
        ' matches as typed rows, or an empty array when nothing matches.
        tsukisuData = tsukisuLogic.GetTsukiInfo( _
            userContext, 1)

        ' 該当月数の情報を取得する
        tsukisuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", tsukisu)), Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())

        ' 提出年号・提出年・提出月の取得
        Dim dateUtil As New Framework.Library.DateUtil
        ' Only the first matching row's KikanTo is used. If no row matched, index 0 throws here.
        Dim japanEra As Framework.Library.JapaneseEra = dateUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)

        ' 戻り値へ設定
        teishutsuGengo = japanEra.Era
        teishutsuYY = japanEra.Year
        teishutsuMM = japanEra.Month

        ' -----------------------------
        ' ZaiFw 事務所情報 取得処理
        ' -----------------------------
        Dim jimushoInfoDac As New Fw.DataAccess.CmmJimushoInfoDac
        ' The office data is fetched with the same office and client keys as the company data.
        jimushoInfoData = CType(jimushoInfoDac.SelectInfo( _
            userContext.JimushoID, _
            userContext.Komonsaki.NaibuID, _
            Nothing, _
            Nothing, _
            0), _
         Fw.Data.CmmJimushoInfoData)

        ' ClearJimushoName works on the dataset before the row is taken, so whatever it changes
        ' shows up in the JimushoName copied into the report.
        Call Fw.BusinessLogic.ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)

        ' 行を取得する
        jimushoInfoDataRow = CType(jimushoInfoData.M_CmmJimushoInfo.Rows(0), Fw.Data.CmmJimushoInfoData.M_CmmJimushoInfoRow)
    End Sub
#End Region


End Class
