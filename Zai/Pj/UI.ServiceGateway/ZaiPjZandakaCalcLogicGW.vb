Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' Gateway for the balance screens. It loads, selects and saves balance data and runs the
''' balance and amount conversions remotely, always passing arguments by position.
''' </summary>
Public Class ZaiPjZandakaCalcLogicGW
    Inherits ServiceGatewayBase

    '**************************************
    ' 分類名　：　プロセス呼出し/処理定義  
    ' 関数名　：  ZandakaToHasseiCalc
    ' 機能　：　　残高から発生額を求める
    ' 引数　：　  userContext　　：(I) ユーザーコンテキスト
    '             projectZandaka : (I-O) プロジェクト残高
    '             bumonNaibuID   : (I) 部門内部ID
    '             kamokuNaibuID  : (I) プロジェクト科目内部ID
    '             tsukisu        : (I) 月数
    ' 返り値　：　残高データ(CZaiProjectGokeiZandakaData)
    ' 機能説明：　残高から発生額を求める
    ' 備考　：
    '**************************************
    Public Function ZandakaToHasseiCalc(ByVal userContext As UserContextData, ByVal projectZandaka As CZaiProjectGokeiZandakaData, _
                                        ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer, ByVal tsukisu As Integer) _
                                        As CZaiProjectGokeiZandakaData

        ' The converted data is read only from the return value; this method assigns nothing
        ' back to projectZandaka. The three Integers follow in the order bumonNaibuID,
        ' kamokuNaibuID, tsukisu.
        Return CType(Me.Invoke(userContext, "ZandakaToHasseiCalc", New Object() {projectZandaka, bumonNaibuID, kamokuNaibuID, tsukisu}), CZaiProjectGokeiZandakaData)

    End Function

    '**************************************
    ' 分類名　：　プロセス呼出し/処理定義  
    ' 関数名　：  HasseiToZandakaCalc
    ' 機能　：　　発生額から残高を求める
    ' 引数　：　  userContext　：　　(I) ユーザーコンテキスト
    '             projectZandaka : (I) プロジェクト残高
    '             bumonNaibuID   : (I) 部門内部ID
    '             kamokuNaibuID  : (I) プロジェクト内部ID
    '             tsukisu        : (I) 月数
    '             inputStyle     : 入力する額の区分
    ' 返り値　：　残高データ(CZaiProjectGokeiZandakaData)
    ' 機能説明：　発生額から残高を求める
    ' 備考　：
    '**************************************
    Public Function HasseiToZandakaCalc(ByVal userContext As UserContextData, ByVal projectZandaka As CZaiProjectGokeiZandakaData, _
                                        ByVal bumonNaibuID As Integer, _
                                        ByVal kamokuNaibuID As Integer, _
                                        ByVal tsukisu As Integer, _
                                        ByVal inputStyle As String) As CZaiProjectGokeiZandakaData

        ' Same argument order as ZandakaToHasseiCalc, with inputStyle appended last; inserting
        ' it anywhere else would shift every later argument.
        Return CType(Me.Invoke(userContext, "HasseiToZandakaCalc", New Object() {projectZandaka, bumonNaibuID, kamokuNaibuID, tsukisu, inputStyle}), CZaiProjectGokeiZandakaData)

    End Function

    '**************************************
    ' 分類名  ： プロセス呼出し/処理定義  
    ' 関数名  ： MiseiKojiShisyutsukinCalc
    ' 機能　  ： 未成工事支出金の科目を特定し、その期末残高に合計残高を加算して返す。
    ' 引数    ： userContext            : (I) ユーザーコンテキスト
    '            projectZandaka         : (I) プロジェクト残高
    '            bumonNaibuID           : (I) 部門内部ID
    '            kamokuNaibuID          : (I) プロジェクト内部ID
    '            kanseiDate             : 完成日
    '            furikaeKbn             : 振り替え区分
    '            kanseiDateKessanKbn    : 完成月に決算をする場合True 完成までの合計が表示されている場合False
    '            tsukisu                : 月数
    '            rangeSeizogenka        : 押下された出力範囲
    '            miseiKojiShisyutsukin  : 未成工事支出金
    '            miseiZanShukei         : 未成残累計データ(CZaiProjectGokeiZandakaData)
    ' 返り値  ： 未成工事支出金科目の残高データ(CZaiProjectGokeiZandakaData)
    ' 機能説明：
    ' 備考　  ：
    '**************************************
    Public Function MiseiKojiShisyutsukinCalc(ByVal userContext As UserContextData, ByVal projectZandaka As CZaiProjectGokeiZandakaData, _
                                              ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer, _
                                              ByVal kanseiDate As Date, ByVal furikaeKbn As Boolean, ByVal kanseiDateKessanKbn As Boolean, _
                                              ByVal tsukisu As Integer, ByVal rangeSeizogenka As String, _
                                              ByVal miseiKojiShisyutsukin As String, ByVal miseiZanShukei As CZaiProjectGokeiZandakaData) As CZaiProjectGokeiZandakaData

        ' Ten arguments in a fixed order. kanseiDate is boxed as a Date, then come the two
        ' Boolean flags, tsukisu, the two strings and miseiZanShukei. The compiler would not
        ' catch a swap within the Boolean pair or the String pair.
        Return CType(Me.Invoke(userContext, "MiseiKojiShisyutsukinCalc", New Object() {projectZandaka, bumonNaibuID, kamokuNaibuID, kanseiDate, furikaeKbn, kanseiDateKessanKbn, tsukisu, rangeSeizogenka, miseiKojiShisyutsukin, miseiZanShukei}), CZaiProjectGokeiZandakaData)

    End Function

    '**************************************
    ' 分類名　：　　公開メソッド
    ' 関数名　：　　GetData
    ' 機能　：　　　初期処理
    ' 引数　：　　　userContext　　：ユーザーコンテキスト
    ' 返り値：　　　残高のdataset(ZaiPjZandakaResultData)
    ' 機能説明：
    ' 備考　：
    '**************************************
    Public Function GetData(ByVal userContext As UserContextData) As ZaiPjZandakaResultData

        ' No arguments beyond the user context. The result type is ZaiPjZandakaResultData, not
        ' the CZaiProjectGokeiZandakaData that SelectData returns.
        Return CType(Me.Invoke(userContext, "GetData"), ZaiPjZandakaResultData)

    End Function

    '**************************************
    ' 分類名　：　　公開メソッド
    ' 関数名　：    SelectData()
    ' 機能　：　　　選択処理
    ' 引数　：　　　userContext　　: ユーザーコンテキスト
    '               kikbn          : 起動区分
    '               gokeiKamokuKbn : 合計科目
    '               kessanShiwake  : 決算仕訳
    '               haifuFlg       : False:端数処理をしない　True：端数処理をする
    '               KansetsuhiMeisaiFlg : 間接費明細
    '               fromBumonCode　: 選択したカレントノード部門(From)[6]
    '               toBumonCode　  : 選択したカレントノード部門(To)[6]
    ' 返り値：　　　残高のdataset(CZaiProjectGokeiZandakaData)
    ' 機能説明：
    ' 備考　：
    '**************************************
    Public Function SelectData(ByVal userContext As UserContextData, ByVal kikbn As String, ByVal gokeiKamokuKbn As Boolean, _
                               ByVal kessanShiwake As Boolean, ByVal haifuFlg As Boolean, ByVal KansetsuhiMeisaiFlg As Boolean, _
                               ByVal fromBumonCode As String, ByVal toBumonCode As String) As CZaiProjectGokeiZandakaData

        ' Four Booleans follow kikbn in a fixed order, and swapping any two of them still
        ' compiles. The From and To department codes come last.
        Return CType(Me.Invoke(userContext, "SelectData", New Object() {kikbn, gokeiKamokuKbn, kessanShiwake, haifuFlg, KansetsuhiMeisaiFlg, fromBumonCode, toBumonCode}), CZaiProjectGokeiZandakaData)

    End Function


    '**************************************
    ' 分類名  ： 公開メソッド
    ' 関数名  ： WriteData
    ' 機能　  ： データ更新処理
    ' 引数　　： userContext          ：ユーザーコンテキスト
    '            bumonNaibuID         : 部門内部ID
    '            zaiProjectGokeiZandakaDS : プロジェクト残高データセット
    ' 機能説明：
    ' 備考　　：
    '**************************************
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal bumonNaibuID As Integer, ByVal zaiProjectGokeiZandakaDS As CZaiProjectGokeiZandakaData)
        ' Here bumonNaibuID comes before the dataset, the reverse of the Yosan WriteData
        ' order; keep each gateway in step with its own remote method.
        Invoke(userContext, "WriteData", New Object() {bumonNaibuID, zaiProjectGokeiZandakaDS})
    End Sub

End Class
