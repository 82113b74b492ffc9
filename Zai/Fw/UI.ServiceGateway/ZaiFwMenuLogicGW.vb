' Menu-level calls: system information, distributed input control setup and cleanup, client and
' sales-result data, abnormal-end user listing and restore, fintech settings, sub-input categories
' and name-match data. Every method hands the user context, an operation name and any arguments to
' the inherited Invoke and, for functions, DirectCasts the reply; the class keeps no fields. The
' Sub methods discard whatever Invoke returns. Some methods call MyBase.Invoke and others
' Me.Invoke; since this class declares no Invoke of its own, both reach the base method unless a
' subclass overrides it.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwMenuLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetSystemInfoData : システム情報を取得する "

  ''' <summary>
  ''' システム情報を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>システム情報データDS</returns>
  Public Function GetSystemInfoData(ByVal UserContext As UserContextData) As ZaiSystemInfoData
    Return DirectCast(Me.Invoke(UserContext, "GetSystemInfoData"), ZaiSystemInfoData)
  End Function

#End Region

#Region " GetBunsanControl : 分散制御情報を取得する "

  ''' <summary>
  ''' 分散制御情報を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>分散制御情報</returns>
  Public Function GetBunsanControl(ByVal UserContext As UserContextData) As ZaiBunsanControlData
    ' Expects ZaiBunsanControlData, the same type InsertBunsanControl sends, so a dataset read
    ' here has the shape that method accepts.
    Return DirectCast(Me.Invoke(UserContext, "GetBunsanControl"), ZaiBunsanControlData)
  End Function

#End Region

#Region " IsBunsanUser : 分散制御ユーザかどうか確認する "

  ''' <summary>
  ''' 分散制御ユーザかどうか確認する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>分散制御ユーザの場合は、True</returns>
  Public Function IsBunsanUser(ByVal UserContext As UserContextData) As Boolean
    ' The reply must be a boxed Boolean; DirectCast does not turn an Integer 0 or 1 or the string
    ' "True" into a Boolean and throws InvalidCastException instead.
    Return DirectCast(Me.Invoke(UserContext, "IsBunsanUser"), Boolean)
  End Function

#End Region

#Region " InsertBunsanControl : 分散入力制御テーブルの生成 "

  ''' <summary>
  ''' 分散入力制御テーブルの生成
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="Value">分散制御データ</param>
  ''' <returns>更新した行数</returns>
  Public Function InsertBunsanControl(ByVal UserContext As UserContextData, _
                                      ByVal Value As ZaiBunsanControlData) As Integer
    ' Value is sent as the only argument after the operation name, and the reply must be a boxed
    ' Integer.
    Return DirectCast(Me.Invoke(UserContext, "InsertBunsanControl", Value), Integer)
  End Function

#End Region

#Region " SetBunsanControl : 分散入力制御情報を設定する "

  ''' <summary>
  ''' 分散入力制御情報を設定する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>分散制御戻り値データDS</returns>
  Public Function SetBunsanControl(ByVal UserContext As UserContextData, _
                                   ByVal isMultiUserEnable As Boolean) As ZaiFwSetBunsanControlData
    ' isMultiUserEnable is the only argument, and the reply is a ZaiFwSetBunsanControlData dataset
    ' rather than a count.
    Return DirectCast(MyBase.Invoke(UserContext, "SetBunsanControl", isMultiUserEnable), ZaiFwSetBunsanControlData)
  End Function

#End Region

#Region " DeleteBunsanControl : 分散入力制御テーブルのデータを削除する "

  ''' <summary>
  ''' 分散入力制御テーブルのデータを削除する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="UserID">ユーザーID</param>
  ''' <returns>削除した行数</returns>
  Public Function DeleteBunsanControl(ByVal UserContext As UserContextData, _
                                      ByVal UserID As String) As Integer
    ' UserID is sent in addition to the user context, and nothing here checks that the two refer
    ' to the same user.
    Return DirectCast(Me.Invoke(UserContext, "DeleteBunsanControl", UserID), Integer)
  End Function

#End Region

#Region " GetCmmKomonsakiInfoData : 顧問先情報を取得する(消費税) "

  ''' <summary>
  ''' 顧問先情報を取得する(消費税)
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>顧問先情報データDS</returns>
  Public Function GetCmmKomonsakiInfoData(ByVal UserContext As UserContextData) As CmmKomonsakiInfoData
    ' Names a different operation from ZaiFwKomonsakiInfoLogicGW.GetKomonsakiInfoData but expects
    ' the same CmmKomonsakiInfoData type back.
    Return DirectCast(Me.Invoke(UserContext, "GetCmmKomonsakiInfoData"), CmmKomonsakiInfoData)
  End Function

#End Region

#Region " GetCmmKomonsakiEigyoSeisekiData : 顧問先情報・営業成績情報を取得する "

  ''' <summary>
  ''' 顧問先情報・営業成績情報を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>データセット</returns>
  Public Function GetCmmKomonsakiEigyoSeisekiData(ByVal UserContext As UserContextData, _
                                                  ByVal Kisu As Integer) As CmmKomonsakiEigyoSeisekiData
    ' Kisu is forwarded unchecked, so 0 or a negative value is sent as it is.
    Return DirectCast(Me.Invoke(UserContext, "GetCmmKomonsakiEigyoSeisekiData", Kisu), CmmKomonsakiEigyoSeisekiData)
  End Function

#End Region

#Region " InsertInfoCmmEigyoSeisekiData "

  Public Sub InsertInfoCmmEigyoSeisekiData(ByVal UserContext As UserContextData, ByVal ds As DataSet)
    ' The Invoke reply is discarded, so the caller gets no count back and learns of a failure only
    ' if Invoke throws.
    Me.Invoke(UserContext, "InsertInfoCmmEigyoSeisekiData", ds)
  End Sub

#End Region

#Region " UpdateInfoCmmEigyoSeisekiData "

  Public Sub UpdateInfoCmmEigyoSeisekiData(ByVal UserContext As UserContextData, ByVal ds As DataSet)
    ' Accepts any DataSet, unlike the typed parameters elsewhere, so nothing here checks the shape
    ' of its tables before sending.
    Me.Invoke(UserContext, "UpdateInfoCmmEigyoSeisekiData", ds)
  End Sub

#End Region

#Region " SetKaikeiDataChushutsuDefaultData : 会計データ抽出不可テーブルの取得 "

  Public Sub SetKaikeiDataChushutsuDefaultData(ByVal UserContext As UserContextData)
    ' Sends only the user context; any reply from Invoke is discarded, so the caller receives no
    ' data from this call.
    Me.Invoke(UserContext, "SetKaikeiDataChushutsuDefaultData")
  End Sub

#End Region

#Region " GetAbnormalEndUserList : 異常終了ユーザ一覧の取得 "

  ''' <summary>
  ''' 異常終了ユーザ一覧の取得
  ''' </summary>
  Public Function GetAbnormalEndUserList(ByVal usercontext As UserContextData, _
                                         ByVal isMainInputKbn As Boolean) As DataSet
    ' isMainInputKbn is the only argument; a reply of any DataSet subclass passes the DirectCast.
    Return DirectCast(Me.Invoke(usercontext, "GetAbnormalEndUserList", isMainInputKbn), DataSet)
  End Function

#End Region

#Region " GetAbnormalEndUserByTsukisu : 指定月数内での異常終了ユーザの取得 "

  ''' <summary>
  ''' 指定月数内での異常終了ユーザの取得
  ''' </summary>
  ''' <param name="usercontext">ユーザコンテキスト</param>
  ''' <returns>異常終了ユーザ一覧</returns>
  Public Function GetAbnormalEndUserByTsukisu(ByVal usercontext As UserContextData) As DataSet
    ' No month count is sent, although the name mentions one; the request carries only the user
    ' context.
    Return DirectCast(MyBase.Invoke(usercontext, "GetAbnormalEndUserByTsukisu"), DataSet)
  End Function

#End Region

#Region " AbnormalEndRestore : 異常終了処理の復元 "

  Public Sub AbnormalEndRestore(ByVal userContext As UserContextData, _
                                ByVal isMultiUserEnable As Boolean, _
                                ByVal userID As String)
    ' Arguments go out in the order isMultiUserEnable, then userID, and the reply is ignored.
    MyBase.Invoke(userContext, "AbnormalEndRestore", isMultiUserEnable, userID)
  End Sub

#End Region

#Region " GetReflectWaitingBunsanShiwakeCount : 反映待ち仕訳件数の取得 "

  ''' <summary>
  ''' 反映待ち仕訳件数の取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>反映待ち仕訳件数</returns>
  Public Function GetReflectWaitingBunsanShiwakeCount(ByVal userContext As UserContextData) As Integer
    ' Example: a reply of a boxed Integer 5 returns 5, while a numeric string "5" throws
    ' InvalidCastException under DirectCast.
    Return DirectCast(Me.Invoke(userContext, "GetReflectWaitingBunsanShiwakeCount"), Integer)
  End Function

#End Region

#Region " GetFintechInfo : fintech設定を取得する"

  Public Function GetFintechInfo(ByVal userContext As UserContextData) As ZaiFintechInfoData
    ' Expects ZaiFintechInfoData, the same type SetFintechInfo sends back, so a dataset read here
    ' can be edited and passed to that method.
    Return DirectCast(Me.Invoke(userContext, "GetFintechInfo"), ZaiFintechInfoData)
  End Function

#End Region

#Region " SetFintechInfo : fintech設定を保存する"

  Public Function SetFintechInfo(ByVal userContext As UserContextData, ByVal ds As ZaiFintechInfoData) As Integer
    ' The dataset is the one argument, and the Integer reply is returned as received.
    Return DirectCast(Me.Invoke(userContext, "SetFintechInfo", ds), Integer)
  End Function

#End Region

#Region " GetPjKazeiShohizeiKeisanCheck : プロと側の権限チェック"

  Public Function GetPjKazeiShohizeiKeisanCheck(ByVal userContext As UserContextData) As Boolean
    ' The reply must be a boxed Boolean, or DirectCast throws InvalidCastException.
    Return DirectCast(Me.Invoke(userContext, "GetPjKazeiShohizeiKeisanCheck"), Boolean)
  End Function

#End Region

#Region " RemoveSubInputKbn : サブ入力区分を削除する "

  Public Function RemoveSubInputKbn(ByVal userContext As UserContextData) As Integer
    ' Returns an Integer, while SetSubInputKbn returns a String; each reply must already be of
    ' that type, since DirectCast does not convert.
    Return DirectCast(MyBase.Invoke(userContext, "RemoveSubInputKbn"), Integer)
  End Function

#End Region

#Region " SetSubInputKbn : サブ入力区分をセットする "

  Public Function SetSubInputKbn(ByVal userContext As UserContextData) As String
    ' A Nothing reply comes back as Nothing, because DirectCast to a reference type passes Nothing
    ' through.
    Return DirectCast(MyBase.Invoke(userContext, "SetSubInputKbn"), String)
  End Function

#End Region

#Region "CheckKomonsakiEarlyShohizeiRecord : レコードの有無を返却"  'V2017で追加

  Public Function CheckKomonsakiEarlyShohizeiRecord(ByVal usercontext As UserContextData) As Integer
    ' The Integer is returned as received and is not reduced to a yes or no here, so each caller
    ' decides how a non-zero value is read.
    Return DirectCast(MyBase.Invoke(usercontext, "CheckKomonsakiEarlyShohizeiRecord"), Integer)
  End Function

#End Region

  ''' <summary>
  ''' 名前類似出帳
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>名前類似出帳DS</returns>
  Public Function GetNameMatchSuitocho(ByVal userContext As UserContextData) As CZaiNameMatchSuitochoData
    ' Sends only the user context, and a reply of any type other than CZaiNameMatchSuitochoData or
    ' a subclass of it throws InvalidCastException.
    Return DirectCast(Me.Invoke(userContext, "GetNameMatchSuitocho"), CZaiNameMatchSuitochoData)
  End Function

End Class
