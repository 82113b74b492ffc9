' Gathers and stores the data for a securities-report input screen, always keyed on an office ID
' and a client's internal ID. GetData reads each entity through its own data access object and
' packs the results into one ZaiKsInputResultData. SetData takes that same result type and passes
' it with the user context to ZaiKsInputResultDac.DeleteInsertData. ZaiKsInputDataCreate forwards
' its arguments to ZaiKsInputResultDac.SelectZaiKsInput and returns the DataSet. The two region
' methods reload single entities with the same key. No state is kept between calls, because each
' method creates its own data access objects.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess

''' <summary>
''' 有報記載入力画面　ビジネスロジックコンポーネントの機能を提供する（ユーザーカスタマイズ可）モジュール
''' </summary>
Partial Public Class ZaiKsInputBusinessLogic

   ''' <summary>
   ''' Runs ten independent reads one after another with no transaction shown, so the entities can
   ''' come from slightly different moments; if any read throws, the exception propagates and the
   ''' partly filled result is discarded.
   ''' </summary>
   Public Function GetData(ByVal userContext As UserContextData) As ZaiKsInputResultData
      ' Each property of this object receives one entity below, so the caller gets every table
      ' needed by the screen in a single call.
      Dim result As New ZaiKsInputResultData()

      'CMM_KOMONSAKI_INFO　ビジネスエンティティの取得
      Dim CmmKomonsakiInfoDac As New Fw.DataAccess.CmmKomonsakiInfoDac
      ' Every read below uses userContext.JimushoID and userContext.Komonsaki.NaibuID as the key,
      ' with Nothing, Nothing, 0 as the remaining arguments; a Nothing Komonsaki throws a
      ' NullReferenceException here, before any data is read.
      Dim CmmKomonsakiInfoData As CmmKomonsakiInfoData = CmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      ' Stored without any null check, so whatever SelectInfo returns reaches the caller as it is;
      ' the same holds for every assignment below.
      result.CmmKomonsakiInfoData = CmmKomonsakiInfoData

      'ZAI_BASIC_INFO　ビジネスエンティティの取得
      Dim zaiBasicInfoDac As New ZaiBasicInfoDac()
      Dim zaiBasicInfo As ZaiBasicInfoData = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiBasicInfoData = zaiBasicInfo

      'ZAI_KESSANSHO　ビジネスエンティティの取得
      Dim zaiKessanshoDac As New ZaiKessanshoDac()
      Dim zaiKessanshoData As ZaiKessanshoData = zaiKessanshoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiKessanshoData = zaiKessanshoData

      'ZAI_OUTPUT_STYLE　ビジネスエンティティの取得
      Dim zaiOutputStyleDac As New ZaiOutputStyleDac()
      Dim zaiOutputStyleData As ZaiOutputStyleData = zaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiOutputStyleData = zaiOutputStyleData

      'ZAI_KESSANSHO_YAKUIN_KANSAYAKU　ビジネスエンティティの取得
      Dim zaiKessanshoYakuinKansayakuDac As New ZaiKessanshoYakuinKansayakuDac()
      Dim zaiKessanshoYakuinKansayakuData As ZaiKessanshoYakuinKansayakuData = zaiKessanshoYakuinKansayakuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiKessanshoYakuinKansayakuData = zaiKessanshoYakuinKansayakuData

      'ZAI_KESSANSHO_KABUNUSHI　ビジネスエンティティの取得
      Dim zaiKessanshoKabunushiDac As New ZaiKessanshoKabunushiDac()
      Dim zaiKessanshoKabunushiData As ZaiKessanshoKabunushiData = zaiKessanshoKabunushiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiKessanshoKabunushiData = zaiKessanshoKabunushiData

      'ZAI_KESSANSHO_RIEKIKIN_SHOBUN　ビジネスエンティティの取得
      Dim zaiKessanshoRiekikinShobunDac As New ZaiKessanshoRiekikinShobunDac()
      Dim zaiKessanshoRiekikinShobunData As ZaiKessanshoRiekikinShobunData = zaiKessanshoRiekikinShobunDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiKessanshoRiekikinShobunData = zaiKessanshoRiekikinShobunData

      'ZAI_KESSANSHO_RIEKIKIN_SHOBUN_NAME　ビジネスエンティティの取得
      Dim zaiKessanshoRiekikinShobunNameDac As New ZaiKessanshoRiekikinShobunNameDac()
      Dim zaiKessanshoRiekikinShobunNameData As ZaiKessanshoRiekikinShobunNameData = zaiKessanshoRiekikinShobunNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiKessanshoRiekikinShobunNameData = zaiKessanshoRiekikinShobunNameData

      'ZAI_KESSANSHO_CHUKI_DAI　ビジネスエンティティの取得
      Dim zaiKsKessanshoChukiDaiDac As New ZaiKsKessanshoChukiDaiDac()
      ' The two Chuki reads use the ZaiKs-specific DACs and call SelectInfoOrderByDisplayOrder
      ' instead of SelectInfo, while keeping the same key and trailing arguments.
      Dim zaiKessanshoChukiDaiData As ZaiKessanshoChukiDaiData = zaiKsKessanshoChukiDaiDac.SelectInfoOrderByDisplayOrder(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiKessanshoChukiDaiData = zaiKessanshoChukiDaiData

      'ZAI_KESSANSHO_CHUKI_SHO　ビジネスエンティティの取得
      Dim zaiKsKessanshoChukiShoDac As New ZaiKsKessanshoChukiShoDac()
      ' The Sho read follows the Dai read, and both are stored in separate properties; nothing
      ' here links Sho rows to their Dai rows.
      Dim zaiKessanshoChukiShoData As ZaiKessanshoChukiShoData = zaiKsKessanshoChukiShoDac.SelectInfoOrderByDisplayOrder(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
      result.ZaiKessanshoChukiShoData = zaiKessanshoChukiShoData

      ' Returned with all ten properties assigned in the order read.
      Return result
   End Function

   ''' <summary>
   ''' 当入力画面データソースを保存します
   ''' </summary>
   ''' <param name="userContext">ログインユーザー操作情報</param>
   ''' <param name="resultData">常設型有報記載入力画面　データクラス</param>
   ''' <remarks></remarks>
   Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiKsInputResultData)
      ' A new DAC is created for each save, so nothing carries over between saves.
      Dim dac As New ZaiKsInputResultDac
      ' The whole result object, shaped as GetData fills it, is handed over unchanged; this method
      ' does no checks and no partial writes of its own.
      dac.DeleteInsertData(userContext, resultData)
   End Sub

   ''' <summary>
   ''' 　数量　セレクト処理メソッド
   ''' </summary>
   ''' <param name="userContext"></param>
   ''' <param name="ShoOutputKbn"></param>
   ''' <param name="JimushoID"></param>
   ''' <param name="NaibuID"></param>
   ''' <param name="intDaiKomokuID"></param>
   ''' <param name="intShoKomokuID"></param>
   ''' <returns></returns>
   ''' <remarks></remarks>
   Public Function ZaiKsInputDataCreate(ByVal userContext As UserContextData, ByVal ShoOutputKbn As Boolean, ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal intDaiKomokuID As Integer, ByVal intShoKomokuID As Integer) As DataSet

      Dim CoreDac As New ZaiKsInputResultDac()
      Dim CoreDs As New DataSet()
      ' Unlike the other methods, JimushoID and NaibuID come from the parameters rather than from
      ' userContext, so the caller decides the key; every argument is forwarded unchanged, and the
      ' return value of SelectZaiKsInput replaces the empty DataSet.
      CoreDs = CoreDac.SelectZaiKsInput(userContext, ShoOutputKbn, JimushoID, NaibuID, intDaiKomokuID, intShoKomokuID)
      Return CoreDs
   End Function

#Region "利益金処分名称元本 選択処理"

   ''' <summary>
   ''' 利益金処分名称元本　選択処理メソッド
   ''' </summary>
   ''' <returns>利益金処分名称元本　データクラス</returns>
   ''' <param name="userContext">ログインユーザー操作情報</param>
   ''' <remarks>
   ''' </remarks>
   Public Function GetRiekikinShobunNameGenpon(userContext As Framework.Data.UserContextData) As ZaiKessanshoRiekikinShobunNameGenponData

      '・ビジネスエンティティの作成処理
      Dim ZaiKessanshoRiekikinShobunNameGenponDac As New ZaiKessanshoRiekikinShobunNameGenponDac
      '・ビジネスエンティティの作成処理
      Dim ZaiKessanshoRiekikinShobunNameGenponData As ZaiKessanshoRiekikinShobunNameGenponData
      '・データアクセスコンポーネントの作成処理
      ZaiKessanshoRiekikinShobunNameGenponData = ZaiKessanshoRiekikinShobunNameGenponDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

      '・戻り値にデータクラスを返却する
      Return ZaiKessanshoRiekikinShobunNameGenponData
   End Function

#End Region

#Region "出力様式 選択処理"

   ''' <summary>
   ''' 出力様式　選択処理メソッド
   ''' </summary>
   ''' <returns>出力様式　データクラス</returns>
   ''' <param name="userContext">ログインユーザー操作情報</param>
   ''' <remarks>
   ''' </remarks>
   Public Function GetOutputStyleData(userContext As Framework.Data.UserContextData) As ZaiOutputStyleData

      '・ビジネスエンティティの作成処理
      Dim ZaiOutputStyleDac As New ZaiOutputStyleDac
      '・ビジネスエンティティの作成処理
      Dim ZaiOutputStyleData As ZaiOutputStyleData
      '・データアクセスコンポーネントの作成処理
      ZaiOutputStyleData = ZaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

      '・戻り値にデータクラスを返却する
      Return ZaiOutputStyleData
   End Function

#End Region
End Class
