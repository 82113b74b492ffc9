' Exposes the automatic inventory-amount calculation logic as typed calls, each passing its
' arguments to the inherited Invoke under a literal operation name and casting the reply.
' GetBasicInfo and GetShohinUriageKamoku fetch inputs, and GetTableData turns basic info plus a
' month range into logic data. GetDispData expands that logic data into display data, and
' GetDispShohinList, CalcZaimuZandaka and UpdateZandakaPopup each take both objects and return
' display data. SaveData and SaveShiwakeDenpyo persist results and report success as a Boolean. No
' state is kept between calls, so the caller carries the logic and display objects forward.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
''' <summary>
''' 自動棚卸額計算ビジネスロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwJidoTanaoroshiKeisanLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 基本情報データを取得する
    ''' </summary>
    ''' <returns>基本情報データ</returns>
    ''' <version>14.00</version>
    Public Function GetBasicInfo(ByVal userContext As Framework.Data.UserContextData) As ZaiBasicInfoData
        ' Sends only the user context; the result is the zaiBasicInfo that GetTableData expects,
        ' and a Nothing reply passes through as Nothing.
        Return DirectCast(Invoke(userContext, "GetBasicInfo"), ZaiBasicInfoData)
    End Function

    ''' <summary>
    ''' 商品売上科目取得
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <returns>商品売上科目データ</returns>
    ''' <version>14.00</version>
    Public Function GetShohinUriageKamoku(ByVal userContext As Framework.Data.UserContextData _
                                          ) As CZaiShohinUriageKamokuData

        ' SaveData declares its parameter as ZaiShohinUriageKamokuData, a differently named type
        ' from this CZai-prefixed return type.
        Return DirectCast(Invoke(userContext, "GetShohinUriageKamoku"), CZaiShohinUriageKamokuData)

    End Function

    ''' <summary>
    ''' テーブルデータの取得
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="zaiBasicInfo">処理月数</param>
    ''' <param name="fromShoriTsuki">処理月開始月</param>
    ''' <param name="toShoriTsuki">処理月終了月</param>
    ''' <param name="shiwakeInputKaishiTsuki">仕訳入力開始月</param>
    ''' <returns>自動棚卸額計算専用データクラス</returns>
    ''' <version>14.00</version>
    Public Function GetTableData(ByVal userContext As Framework.Data.UserContextData, _
                                 ByVal zaiBasicInfo As Zai.Fw.Data.ZaiBasicInfoData, _
                                 ByVal fromShoriTsuki As Integer, _
                                 ByVal toShoriTsuki As Integer, _
                                 ByVal shiwakeInputKaishiTsuki As Integer _
                             ) As ZaiSwJidoTanaoroshiKeisanLogicData

        ' The three months are sent as plain integers in the order from, to, input start, with no
        ' range check, so a from month after the to month reaches the remote logic as given. This
        ' is the only call in this class that yields ZaiSwJidoTanaoroshiKeisanLogicData, so the
        ' display calls below depend on its result.
        Return DirectCast(Invoke(userContext, "GetTableData", zaiBasicInfo, _
                                  fromShoriTsuki, toShoriTsuki, shiwakeInputKaishiTsuki), _
                         ZaiSwJidoTanaoroshiKeisanLogicData)
    End Function

    ''' <summary>
    ''' 表示用データを取得する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="logicData">自動棚卸額計算Logicデータ</param>
    ''' <param name="shoriTsukisu">処理月数</param>
    ''' <returns>展開済み自動棚卸額計算データ</returns>
    ''' <version>14.00</version>
    Public Function GetDispData(ByVal userContext As Framework.Data.UserContextData, _
                                ByVal logicData As ZaiSwJidoTanaoroshiKeisanLogicData, _
                                ByVal shoriTsukisu As Integer _
                                ) As ZaiSwJidoTanaoroshiKeisanData


        ' Builds the first display object from the logic data. shoriTsukisu is the same month
        ' count the later calls take, and a mismatch between calls is not caught here.
        Return DirectCast(Invoke(userContext, "GetDispData", logicData, shoriTsukisu), ZaiSwJidoTanaoroshiKeisanData)

    End Function


    ''' <summary>
    ''' 商品一覧を導出する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="dispData">表示用データ</param>
    ''' <param name="logicData">棚卸額計算証Logicデータ</param>
    ''' <param name="shoriTsukisu">処理月数</param>
    ''' <returns>展開済み棚卸額計算証データ</returns>
    ''' <version>14.00</version>
    Public Function GetDispShohinList(ByVal userContext As Framework.Data.UserContextData, _
                                      ByVal logicData As ZaiSwJidoTanaoroshiKeisanLogicData, _
                                      ByVal dispData As ZaiSwJidoTanaoroshiKeisanData, _
                                      ByVal shoriTsukisu As Integer _
                                      ) As ZaiSwJidoTanaoroshiKeisanData


        ' Sends logicData, dispData and shoriTsukisu in signature order; the new display data
        ' comes back as the return value rather than being written into the argument by this
        ' gateway.
        Return DirectCast(Invoke(userContext, "GetDispShohinList", logicData, dispData, shoriTsukisu), ZaiSwJidoTanaoroshiKeisanData)

    End Function

    ''' <summary>
    ''' 帳簿在庫金額及び在庫残額を計算する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="logicData">自動棚卸額計算Logicデータ</param>
    ''' <param name="dispData">表示用データ</param>
    ''' <param name="shoriTsukisu">処理月数</param>
    ''' <returns>処理済み自動棚卸額計算データ</returns>
    ''' <version>14.00</version>
    Public Function CalcZaimuZandaka(ByVal userContext As Framework.Data.UserContextData, _
                                     ByVal logicData As ZaiSwJidoTanaoroshiKeisanLogicData, _
                                     ByVal dispData As ZaiSwJidoTanaoroshiKeisanData, _
                                     ByVal shoriTsukisu As Integer _
                                     ) As ZaiSwJidoTanaoroshiKeisanData

        ' Takes the same three values as GetDispShohinList. A Nothing reply passes through as
        ' Nothing, so callers chaining these steps should check it before the next call.
        Return DirectCast(Invoke(userContext, "CalcZaimuZandaka", logicData, dispData, shoriTsukisu), ZaiSwJidoTanaoroshiKeisanData)

    End Function

    ''' <summary>
    ''' 仕訳データの更新ポップアップを表示する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="logicData">自動棚卸額計算Logicデータ</param>
    ''' <param name="dispData">表示用データ</param>
    ''' <param name="tannitsuBeforeDataRow">単一伝票情報（変更前）</param>
    ''' <param name="tannitsuAfterDataRow">単一伝票情報（変更後）</param>
    ''' <returns>展開済み自動棚卸額計算データ</returns>
    ''' <version>14.00</version>
    Public Function UpdateZandakaPopup(ByVal userContext As Framework.Data.UserContextData, _
                                       ByVal logicData As ZaiSwJidoTanaoroshiKeisanLogicData, _
                                       ByVal dispData As ZaiSwJidoTanaoroshiKeisanData, _
                                       ByVal tannitsuBeforeDataRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                                       ByVal tannitsuAfterDataRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                                       ByVal dispState As Integer, _
                                       ByVal tsukisu As Integer _
                                       ) As ZaiSwJidoTanaoroshiKeisanData

        ' Sends the unedited and edited journal rows side by side. dispState and tsukisu have no
        ' parameter notes; SaveShiwakeDenpyo documents same-named parameters as display state and
        ' month count, in the opposite order.
        Return DirectCast(Invoke(userContext, "UpdateZandakaPopup", logicData, dispData, tannitsuBeforeDataRow, _
                                 tannitsuAfterDataRow, dispState, tsukisu), ZaiSwJidoTanaoroshiKeisanData)

    End Function

    ''' <summary>
    ''' 課税区分別消費税区分デフォルト設定取得ロジック
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="logicData">自動棚卸額計算Logicデータ</param>
    ''' <param name="dispData">表示用データ</param>
    ''' <param name="targetDate">対象日付</param>
    ''' <param name="yosoKbn">要素区分</param>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <param name="inputKbn">入力区分 消費税表示用として使用する場合は0</param>
    ''' <param name="zeiritsuKbn">税率区分 消費税表示用として使用する場合は0</param>
    ''' <returns>課税区分別消費税区分デフォルト設定情報データクラス</returns>
    ''' <version>14.00</version>
    Public Function GetKazeiKbnbetsuShohizeiKbnDefault(ByVal userContext As Framework.Data.UserContextData, _
                                                      ByVal logicData As ZaiSwJidoTanaoroshiKeisanLogicData, _
                                                      ByVal dispData As ZaiSwJidoTanaoroshiKeisanData, _
                                                      ByVal targetDate As Date, _
                                                      ByVal yosoKbn As String, _
                                                      ByVal kazeiKbn As Integer, _
                                                      ByVal inputKbn As String, _
                                                      ByVal zeiritsuKbn As String _
                                                      ) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        ' All seven values go to Invoke in signature order; kazeiKbn is the only Integer among the
        ' division codes, and the rest are strings. The reply is the Fw2 default-setting output
        ' type, not display or logic data.
        Return DirectCast(Invoke(userContext, "GetKazeiKbnbetsuShohizeiKbnDefault", logicData, dispData, targetDate, yosoKbn, kazeiKbn, inputKbn, zeiritsuKbn), ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData)

    End Function

    '------------------------ 2023/09/27 インボイス制度対応 ADD ------------------------ START -----------------
#Region "インボイス制度対応 2023/09/27 ADD START"
    ''' <summary>
    ''' インボイス制度対応フラグを取得するロジック
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <returns>インボイス制度対応有無</returns>
    ''' <version>00.00.00</version>
    Public Function UseCheck(ByVal userContext As Framework.Data.UserContextData _
                               ) As Boolean

        ' Takes nothing beyond the user context; CType maps a Nothing reply to False, so an empty
        ' answer reads as the feature being off.
        Return CType(Invoke(userContext, "UseCheck"), Boolean)

    End Function
#End Region
    '------------------------ 2023/09/27 インボイス制度対応 ADD ------------------------ END -----------------

    ''' <summary>
    ''' データを保存するロジック
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="basicInfo">基本情報データ</param>
    ''' <param name="shohinUriageKamoku">商品売上科目</param>
    ''' <param name="tsuki">処理月数</param>
    ''' <returns>True：保存した false:保存していない</returns>
    ''' <version>14.00</version>
    Public Function SaveData(ByVal userContext As Framework.Data.UserContextData, _
                              ByVal basicInfo As ZaiBasicInfoData, _
                              ByVal shohinUriageKamoku As ZaiShohinUriageKamokuData, _
                              ByVal tsuki As Integer, _
                              ByVal zandakaCalcFlg As Boolean, _
                              ByVal shiwakeInputKaishiTsuki As Integer _
                              ) As Boolean

        ' Sends the basic info, sales-account data, month count, balance-calculation flag and
        ' journal input start month, in that order. A Nothing reply becomes False through CType,
        ' indistinguishable from "not saved".
        Return CType(Invoke(userContext, "SaveData", basicInfo, shohinUriageKamoku, tsuki, zandakaCalcFlg, shiwakeInputKaishiTsuki), Boolean)

    End Function

    ''' <summary>
    ''' 変更した棚卸金額、伝票日付の仕訳データを更新、作成する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="value">仕訳データ</param>
    ''' <param name="tsukisu">処理月数</param>
    ''' <param name="dispState">表示状態</param>
    ''' <param name="isTanaoroshiKingakuInput">在庫残額を修正フラグ</param>
    ''' <returns>True:保存した False:保存していない</returns>
    ''' <version>14.00</version>
    Public Function SaveShiwakeDenpyo(ByVal userContext As Framework.Data.UserContextData, _
                                      ByVal value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                                      ByVal tsukisu As Integer, _
                                      ByVal dispState As Integer, _
                                      ByVal isTanaoroshiKingakuInput As Boolean _
                                      ) As Boolean

        ' Saves one journal row per call. Here dispState follows tsukisu, the reverse of
        ' UpdateZandakaPopup, so positional edits between the two are easy to mix up. A False
        ' reply and a Nothing reply both read as not saved.
        Return CType(Invoke(userContext, "SaveShiwakeDenpyo", value, tsukisu, dispState, isTanaoroshiKingakuInput), Boolean)

    End Function

End Class
