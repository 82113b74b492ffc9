' Acts as a single entry point for the data the accounting-data extraction needs. Each method
' creates a new specialised DAC, forwards its arguments unchanged and returns that DAC's dataset
' as it is. Only GetShosaiData makes a choice: it picks a different source depending on the kind
' of user. The class keeps no state, so the methods can be called in any order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' 会計データ抽出DACクラス
''' </summary>
<ClassVersionAttribute("11.0.0")> Public Class ZaiSpKaikeiDataChushutsuDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データ出力指示書データを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="serialNumber">シリアル番号</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetShosaiData(ByVal userContext As UserContextData,
                                 ByVal serialNumber As Integer) As ZaiKaikeiDataExportShijiShosaiData

        ' Client-side users read through
        ' ZaiKaikeiDataExportShijiShosaiUserDac.SelectInfoUserSerialNumber. Every other user falls
        ' through to ZaiSpKaikeiDataExportShijiShosaiDac. Both receive the same userContext and
        ' serialNumber.
        If userContext.User.IsKomonsakiUser Then
            Dim shosaiDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiKaikeiDataExportShijiShosaiUserDac
            Return shosaiDac.SelectInfoUserSerialNumber(userContext, serialNumber)
        End If

        Dim spAccess As New ZaiSpKaikeiDataExportShijiShosaiDac()

        Return spAccess.GetShosaiData(userContext, serialNumber)
    End Function

    ''' <summary>
    ''' 部門従業員・面積の備考を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <returns>部門従業員・面積のデータセット</returns>
    Public Function GetBumonNinzuMensekiData(ByVal userContext As UserContextData, ByVal bumonNaibuID As Integer) As ZaiBumonNinzuMensekiData

        ' bumonNaibuID is passed straight through without checking, so an ID that does not exist
        ' gives whatever that DAC returns for it.
        Dim spAccess As New ZaiSpBumonNinzuMensekiDac()

        Return spAccess.GetBumonNinzuMensekiData(userContext, bumonNaibuID)
    End Function

    ''' <summary>
    ''' 全社従業員データを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kiKbn">集計する期</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetZenshaNinzuData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As ZaiZenshaNinzuData
        ' kiKbn selects the period to total and is forwarded unchanged to ZaiSpZenshaNinzuDac.
        Dim spAccess As New ZaiSpZenshaNinzuDac()

        Return spAccess.GetZenshaNinzuData(userContext, kiKbn)
    End Function

    ''' <summary>
    ''' 資金繰集計データを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="shikinJissekiKbn">集計する区分</param>
    ''' <param name="kiKbn">集計する期</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetShikinGuriMeisaiData(ByVal userContext As UserContextData, ByVal shikinJissekiKbn As String, ByVal kiKbn As Integer) As CZaiShikinGuriMeisaiData
        ' Both shikinJissekiKbn and kiKbn go to ZaiSpShikinGuriMeisaiDac in the same order they
        ' arrive.
        Dim spAccess As New ZaiSpShikinGuriMeisaiDac()

        Return spAccess.GetShikinGuriMeisaiData(userContext, shikinJissekiKbn, kiKbn)
    End Function

    ''' <summary>
    ''' 財務予測の結果からデータ抽出に必要なデータを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetGoukeiKamokuData(ByVal userContext As UserContextData) As ZaiGokeiKamokuData
        ' ZaiSpGokeiKamokuDac returns the M_ZaiGokeiKamoku rows for the context's office and
        ' client, sorted by HyoKbn, LevelKbn, ShukeisakiNaibuID and SeifuKbn. Failures arrive as
        ' Pap05DBException.
        Dim spAccess As New ZaiSpGokeiKamokuDac()

        Return spAccess.GetGoukeiKamokuData(userContext)
    End Function

    ''' <summary>
    ''' 部門情報データを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="bumonCode">取得対象の部門コード</param>
    ''' <param name="bumonLevel">取得対象の部門レベル</param>
    ''' <returns>取得したデータセット</returns>
    Public Function GetBumonInfoData(ByVal userContext As UserContextData, ByVal bumonCode As String, ByVal bumonLevel As Integer) As CmmZaiKomonsakiBumonInfoData
        ' bumonCode and bumonLevel are forwarded together, so the rows returned depend on both
        ' values.
        Dim spAccess As New CmmSpKomonsakiBumonInfoDac()

        Return spAccess.GetBumonInfoData(userContext, bumonCode, bumonLevel)
    End Function

    ''' <summary>
    ''' 抽出条件毎の固定費比率一覧を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kiKbn">集計する期</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetKoteiHiritsuData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As ZaiKoteihiHiritsuData
        ' The fixed-cost ratio list for kiKbn comes entirely from ZaiSpKoteihiHiritsuDac.
        Dim spAccess As New ZaiSpKoteihiHiritsuDac()

        Return spAccess.GetKoteiHiritsuData(userContext, kiKbn)
    End Function

End Class
