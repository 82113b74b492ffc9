' Passes balance lookups and balance-table builds on to named operations through the inherited
' Invoke of ServiceGatewayBase. No method here computes anything itself. Each one passes the user
' context, an operation name and its own arguments, in declaration order, and returns the result
' as its declared data type. Only the first two methods carry a caller's SqlConnection,
' SqlTransaction and data version, so those operations can join work the caller already has open.
' The other methods send only business keys such as the period division, department internal ID
' arrays and flags.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data.SqlClient

''' <summary>
''' 残高情報に関するロジック呼出すためサービスゲートウェー
''' </summary>
Public Class ZaiFw2ZandakaLogicGW
    Inherits ServiceGatewayBase

#Region "科目残高情報取得処理 GetKamokuZandakaInfo・呼出元:減価償却自動仕訳"

    ''' <summary>
    ''' 指定された年度、四半期の科目残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    Public Function GetKamokuZandakaInfo(ByVal userContext As UserContextData,
                                         ByVal kiKbn As Integer, ByVal con As SqlConnection,
                                         ByVal trans As SqlTransaction, ByVal dataVersion As Integer) As CZaiKamokuZandakaData

        ' The operation is chosen by the string "GetKamokuZandakaInfo", not by this function's
        ' name, so renaming either one alone changes which operation runs. The caller's connection
        ' and transaction are forwarded as they are, and the argument order here must match the
        ' order the operation expects.
        Return Invoke(userContext, "GetKamokuZandakaInfo", kiKbn, con, trans, dataVersion)
    End Function

#End Region

#Region "補助科目残高情報取得処理 GetHojoZandakaInfo・呼出元：減価償却自動仕訳"

    ''' <summary>
    ''' 指定された年度、四半期の補助科目残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    Public Function GetHojoZandakaInfo(ByVal userContext As UserContextData,
                                     ByVal kiKbn As Integer, ByVal con As SqlConnection,
                                     ByVal trans As SqlTransaction, ByVal dataVersion As Integer) As CZaiKamokuZandakaData

        ' Same argument list as GetKamokuZandakaInfo, including the caller's connection,
        ' transaction and dataVersion, but a different operation name. The declared return type is
        ' the same CZaiKamokuZandakaData.
        Return Invoke(userContext, "GetHojoZandakaInfo", kiKbn, con, trans, dataVersion)
    End Function

#End Region

#Region "科目・補助科目残高テーブル生成 CreateKanjoAndHojoZandakaTable"
    ''' <summary>
    ''' 科目・補助科目残高テーブル生成
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param> 
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>科目・補助科目残高データセット</returns>
    Public Function CreateKanjoAndHojoZandakaTable(ByVal userContext As UserContextData, ByVal kiKbn As Integer) _
                                                As CZaiKamokuZandakaData

        ' Only the period division goes with the call, with no connection or transaction. Whatever
        ' Invoke yields is returned as CZaiKamokuZandakaData.
        Return Invoke(userContext, "CreateKanjoAndHojoZandakaTable", kiKbn)

    End Function


    ''' <summary>
    ''' 科目・補助科目残高テーブル生成
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param> 
    ''' <param name="kikbn">期区分</param>
    ''' <returns>科目・補助科目残高データセット</returns>
    Public Function CreateKanjoAndHojoZandakaTableEx(ByVal userContext As UserContextData, ByVal kikbn As Integer) _
                                                As CZaiKamokuZandakaData

        ' Same signature as CreateKanjoAndHojoZandakaTable. Only the operation name differs, with
        ' its "Ex" suffix, so the two are told apart solely by this string. The parameter is
        ' spelled kikbn here, unlike kiKbn in the sibling.
        Return Invoke(userContext, "CreateKanjoAndHojoZandakaTableEx", kikbn)

    End Function

#End Region

#Region "部門残高取得処理 GetBumonZandakaInfo・呼出元：減価償却自動仕訳"
    ''' <summary>
    ''' 指定された年度、四半期の部門科目の残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    ''' <param name="zandakaBumonNaibuID">部門内部ID</param>
    Public Function GetBumonZandakaInfo(ByVal userContext As UserContextData,
                                         ByVal kiKbn As Integer,
                                         ByVal zandakaBumonNaibuID() As Integer) As CZaiBumonZandakaData

        ' The department internal ID array is sent as one argument after kiKbn. The result is
        ' returned as CZaiBumonZandakaData.
        Return Invoke(userContext, "GetBumonZandakaInfo", kiKbn, zandakaBumonNaibuID)
    End Function
#End Region

#Region "部門補助残高取得 GetBumonHojoZandakaInfo"
    ''' <summary>
    ''' 指定された年度、四半期の部門科目の残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    ''' <param name="zandakaBumonNaibuID">部門内部ID</param>
    Public Function GetBumonHojoZandakaInfo(ByVal userContext As UserContextData,
                                         ByVal kiKbn As Integer,
                                         ByVal zandakaBumonNaibuID() As Integer) As CZaiBumonHojoZandakaData

        ' Takes the same arguments as GetBumonZandakaInfo but names a different operation and
        ' returns CZaiBumonHojoZandakaData instead.
        Return Invoke(userContext, "GetBumonHojoZandakaInfo", kiKbn, zandakaBumonNaibuID)
    End Function
#End Region

#Region "合計科目残高情報取得処理 GetGokeiKamokuZandakaInfo・呼出元：四半期締め処理"
    ''' <summary>
    ''' 指定された年度、四半期の科目残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    Public Function GetGokeiKamokuZandakaInfo(ByVal userContext As UserContextData,
                                              ByVal kiKbn As Integer) As CZaiGokeiKamokuZandakaData

        ' Takes only the period division. The result is returned as CZaiGokeiKamokuZandakaData.
        Return Invoke(userContext, "GetGokeiKamokuZandakaInfo", kiKbn)

    End Function
#End Region

#Region "合計科目（消費税明細）残高情報取得処理 GetGokeiKamokuZandakaInfoEx・呼出元：四半期締め処理"
    ''' <summary>
    ''' 指定された年度、四半期の科目残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    Public Function GetGokeiKamokuZandakaInfoEx(ByVal userContext As UserContextData,
                                              ByVal kiKbn As Integer, ByVal isItem As Integer) As CZaiGokeiKamokuZandakaExData

        ' isItem is an Integer, not a Boolean, and is forwarded after kiKbn without any check. The
        ' result type is the Ex data set, CZaiGokeiKamokuZandakaExData.
        Return Invoke(userContext, "GetGokeiKamokuZandakaInfoEx", kiKbn, isItem)

    End Function
#End Region

#Region "合計科目の残高取得(複合振替の対象データを取得) GetGokeiKamokuInfoFukugokanjo"
    ''' <summary>
    ''' 指定された年度、四半期の科目残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    ''' <param name="fukugokanjoOutputKbn">複合科目範囲データ出力区分(True:出力する / False:出力しない)</param>
    Public Function GetGokeiKamokuInfoFukugokanjo(ByVal userContext As UserContextData,
                                                  ByVal kiKbn As Integer,
                                                  ByVal fukugokanjoOutputKbn As Boolean) As CZaiGokeiKamokuZandakaData

        ' The Boolean output flag goes with the call after kiKbn. The declared return type is the
        ' same as for GetGokeiKamokuZandakaInfo.
        Return Invoke(userContext, "GetGokeiKamokuInfoFukugokanjo", kiKbn, fukugokanjoOutputKbn)
    End Function

#End Region

#Region "合計部門残高取得処理 GetGokeiBumonZandakaInfo・呼出元：四半期締め処理"
    ''' <summary>
    ''' 指定された年度、四半期の部門科目の残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    Public Function GetGokeiBumonZandakaInfo( _
         ByVal userContext As UserContextData, _
         ByVal kiKbn As Integer, _
         ByVal bumonNaibuID() As Integer, _
         ByVal kessanShiwake As String, _
         ByVal haifuFlg As Boolean _
         ) _
         As CZaiBumonGokeiZandakaData

        ' Four arguments are forwarded in this order: period division, department ID array,
        ' kessanShiwake string, haifuFlg. The data set that comes back can be passed to
        ' AddGokeiBumonZandakaInfo.
        Return Invoke(userContext, "GetGokeiBumonZandakaInfo", kiKbn, bumonNaibuID, kessanShiwake, haifuFlg)
    End Function

#End Region

#Region "合計部門残高取得処理 AddGokeiBumonZandakaInfo・呼出元：四半期繰越締め処理"
    ''' <summary>
    ''' 指定された年度、四半期の部門科目の残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    Public Function AddGokeiBumonZandakaInfo( _
         ByVal userContext As UserContextData, _
         ByVal bumonNaibuID() As Integer, _
        ByVal zaiBumonGokeiZandakaDS As CZaiBumonGokeiZandakaData, _
         ByVal haifuFlg As Boolean _
         ) _
         As CZaiBumonGokeiZandakaData

        ' Unlike the other methods, this one takes an existing CZaiBumonGokeiZandakaData and sends
        ' it with the department IDs and haifuFlg. It returns a value of the same type and takes
        ' no period division.
        Return Invoke(userContext, "AddGokeiBumonZandakaInfo", bumonNaibuID, zaiBumonGokeiZandakaDS, haifuFlg)
    End Function

#End Region

#Region "指定科目の残高情報取得処理 GetZandakaInfo・呼出元：その他処理グループの残高確認"

    ''' <summary>
    ''' 指定科目を条件に残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="parmZandaka">指定科目残高クラス</param>
    Public Function GetZandakaInfo( _
            ByVal userContext As UserContextData, _
            ByVal parmZandaka As ZaiFw2AppointZandakaData) _
        As ZaiFw2AppointZandakaResultData

        ' The whole condition is sent as one ZaiFw2AppointZandakaData object. The result is
        ' returned as ZaiFw2AppointZandakaResultData.
        Return Invoke(userContext, "GetZandakaInfo", parmZandaka)
    End Function

#End Region

#Region "部門残高取得処理(付替処理) GetBumonZandakaHaifuInfo"
    ''' <summary>
    ''' 指定された年度、四半期の部門科目の残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    ''' <param name="zandakaBumonNaibuID">部門内部ID</param>
    Public Function GetBumonZandakaHaifuInfo(ByVal userContext As UserContextData,
                                         ByVal kiKbn As Integer,
                                         ByVal zandakaBumonNaibuID() As Integer, _
                                         ByVal kessanShiwake As String, _
                                         ByVal haifuFlg As Boolean) As CZaiBumonZandakaData

        ' Has the same parameter list and order as GetGokeiBumonZandakaInfo, but a different
        ' operation name and the CZaiBumonZandakaData return type.
        Return Invoke(userContext, "GetBumonZandakaHaifuInfo", kiKbn, zandakaBumonNaibuID, kessanShiwake, haifuFlg)
    End Function
#End Region

#Region "行数の異なる複数データセット共有化用GW：科目残高情報＆甲乙丙情報取得処理呼出用"
    ''' <summary>
    ''' 指定された年度、四半期の科目残高を返す
    ''' </summary>
    ''' <param name="userContext">アプリケーションのユーザコンテキスト</param>
    ''' <param name="kiKbn">四半期区分</param>
    Public Function GetKamokuZandakaAndKoteihiInfo(ByVal userContext As UserContextData, _
                                                   ByVal kiKbn As Integer) As CZaiKamokuZandakaAndKoteihiData

        ' Takes only the period division. The combined data set is returned as
        ' CZaiKamokuZandakaAndKoteihiData.
        Return Invoke(userContext, "GetKamokuZandakaAndKoteihiInfo", kiKbn)
    End Function
#End Region

End Class
