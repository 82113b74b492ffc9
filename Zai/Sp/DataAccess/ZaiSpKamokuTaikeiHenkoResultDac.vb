' Reads the original (Genpon) master rows of one chosen account system and writes them over the
' current masters of the logged-in office and client. GetData gathers the originals for the given
' KamokuTaikeiNaibuID into one ZaiSpKamokuTaikeiHenkoResultData, together with current account,
' element and basic-info data. UpdateData takes that same object and, inside one transaction,
' deletes each current master for the office (JimushoID) and client (Komonsaki.NaibuID) and
' inserts the gathered rows in its place. Three Boolean flags choose which optional tables are
' read and replaced. UpdateData writes optional tables from properties that GetData fills only
' when the matching flag is True, so both calls need the same flag values, in that order. Each
' private Select method hands ExecSelect one of the factories below to build the typed DataSet it
' fills.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' 科目体系変更結果用Dacクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpKamokuTaikeiHenkoResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' Factory passed to ExecSelect by SelectKanjoKamokuGenpon. It returns an empty typed dataset
    ''' whose table is case-sensitive, so string comparisons inside that DataTable (Select filters,
    ''' sorting, unique keys) tell upper and lower case apart. The five factories below repeat this
    ''' for their own table.
    ''' </summary>
    Private Function GetKanjoKamokuData() As DataSet
        Dim resultData As New ZaiKanjoKamokuData
        resultData.M_ZaiKanjoKamoku.CaseSensitive = True
        Return resultData
    End Function

    ''' <summary>
    ''' Factory for SelectChohyoOrderGenpon, with the same case-sensitive table.
    ''' </summary>
    Private Function GetChohyoOrderData() As DataSet
        Dim resultData As New ZaiChohyoOrderData
        resultData.M_ZaiChohyoOrder.CaseSensitive = True
        Return resultData
    End Function

    ''' <summary>
    ''' Factory for SelectGokeiUchiwakeGenpon.
    ''' </summary>
    Private Function GetGokeiUchiwakeData() As DataSet
        Dim resultData As New ZaiGokeiUchiwakeData
        resultData.M_ZaiGokeiUchiwake.CaseSensitive = True
        Return resultData
    End Function

    ''' <summary>
    ''' Factory for SelectGokeiKamokuGenpon.
    ''' </summary>
    Private Function GetGokeiKamokuData() As DataSet
        Dim resultData As New ZaiGokeiKamokuData
        resultData.M_ZaiGokeiKamoku.CaseSensitive = True
        Return resultData
    End Function

    ''' <summary>
    ''' Factory for SelectChohyoInyoKamokuGenpon.
    ''' </summary>
    Private Function GetChohyoInyoKamokuData() As DataSet
        Dim resultData As New ZaiChohyoInyoKamokuData
        resultData.M_ZaiChohyoInyoKamoku.CaseSensitive = True
        Return resultData
    End Function

    ''' <summary>
    ''' Factory for SelectTekiyoRensoGenpon.
    ''' </summary>
    Private Function GetTekiyoRensoData() As DataSet
        Dim resultData As New ZaiTekiyoRensoData
        resultData.M_ZaiTekiyoRenso.CaseSensitive = True
        Return resultData
    End Function

    ''' <summary>
    ''' 選択された科目体系に変更後の情報を取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="shutsuryokuKbn">出力構成変更対象モードフラグ</param>
    ''' <param name="uchiwakeKbn">内訳書変更対象モードフラグ</param>
    ''' <param name="rensoKbn">摘要連想変更対象モードフラグ</param>
    ''' <returns>科目体系変更データセット</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData, _
                            ByVal kamokuTaikeiNaibuID As Integer, _
                            ByVal shutsuryokuKbn As Boolean, _
                            ByVal uchiwakeKbn As Boolean, _
                            ByVal rensoKbn As Boolean) As ZaiSpKamokuTaikeiHenkoResultData

        '戻り値
        Dim resultData As New ZaiSpKamokuTaikeiHenkoResultData

        ' 勘定科目原本検索
        resultData.KanjoKamokuGenpon = Me.SelectKanjoKamokuGenpon(userContext, kamokuTaikeiNaibuID)


        ' 勘定科目情報検索
        resultData.KanjoKamoku = New ZaiKanjoKamokuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        ' 要素識別データ
        resultData.YosoShikibetsu = New ZaiYosoShikibetsuDac().SelectInfoByKamoku(userContext.JimushoID, "RangeSeizogenka", Nothing, Nothing, userContext.SubSystemVersion)

        ' ChohyoOrderGenpon is read only in output-layout mode. GokeiKamokuGenpon and
        ' ChohyoInyoKamokuGenpon below are read whatever the flags are, but UpdateData writes them
        ' only under shutsuryokuKbn, together with this table.
        If shutsuryokuKbn = True Then
            ' 帳票順序原本検索
            resultData.ChohyoOrderGenpon = Me.SelectChohyoOrderGenpon(userContext, kamokuTaikeiNaibuID)
        End If

        ' GokeiUchiwakeGenpon is left unset unless uchiwakeKbn is True, so UpdateData must get the
        ' same flag value.
        If uchiwakeKbn = True Then
            ' 合計内訳原本検索
            resultData.GokeiUchiwakeGenpon = Me.SelectGokeiUchiwakeGenpon(userContext, kamokuTaikeiNaibuID)
        End If

        ' 合計科目原本検索
        resultData.GokeiKamokuGenpon = Me.SelectGokeiKamokuGenpon(userContext, kamokuTaikeiNaibuID)

        ' 帳票印字対象科目原本検索
        resultData.ChohyoInyoKamokuGenpon = Me.SelectChohyoInyoKamokuGenpon(userContext, kamokuTaikeiNaibuID)

        ' TekiyoRensoGenpon is filled only in this mode, which matches the rensoKbn branch of
        ' UpdateData.
        If rensoKbn = True Then
            ' 摘要連想原本検索
            resultData.TekiyoRensoGenpon = Me.SelectTekiyoRensoGenpon(userContext, kamokuTaikeiNaibuID)
        End If

        ' 自治体基本情報
        resultData.BasicInfoData = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        ' The returned object is the input UpdateData expects. KanjoKamoku and YosoShikibetsu hold
        ' current data read here, but UpdateData does not write them back; it inserts only the
        ' Genpon sets and BasicInfoData.
        Return resultData
    End Function

    ''' <summary>
    ''' データの更新をおこないます
    ''' </summary>
    ''' <param name="resultData">科目体系変更結果</param>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shutsuryokuKbn">出力構成に変更</param>
    ''' <param name="uchiwakeKbn">内訳書に変更</param>
    ''' <param name="rensoKbn">摘要連想に変更</param>
    ''' <remarks></remarks>
    Public Sub UpdateData(ByVal resultData As ZaiSpKamokuTaikeiHenkoResultData, _
                          ByVal userContext As UserContextData, _
                          ByVal shutsuryokuKbn As Boolean, _
                          ByVal uchiwakeKbn As Boolean, _
                          ByVal rensoKbn As Boolean, _
                          historyMasterData As ZaiHistoryMasterData)

        ' All DACs below share the one connection and transaction opened here, so every delete and
        ' insert commits together or rolls back together.
        Dim kanjoKamokuDac As New ZaiKanjoKamokuDac
        Dim chohyoOrderDac As New ZaiChohyoOrderDac
        Dim gokeiUchiwakeDac As New ZaiGokeiUchiwakeDac
        Dim gokeiKamokuDac As New ZaiGokeiKamokuDac
        Dim chohyoInyoKamokuDac As New ZaiChohyoInyoKamokuDac
        Dim tekiyoRensoDac As New ZaiTekiyoRensoDac
        Dim basicInfoDac As New ZaiBasicInfoDac
        Dim con As SqlClient.SqlConnection
        Dim trans As SqlClient.SqlTransaction
        Try
            ' If Connection.Create, Open or BeginTransaction fails, control skips the inner
            ' handler, so no rollback is tried and the outer handler wraps the error.
            con = Connection.Create("Pap05DB")
            con.Open()
            trans = con.BeginTransaction()
            ' Each table is replaced by a delete of the current rows for the office and client,
            ' then an insert of the original rows. The delete comes first so that afterwards the
            ' table holds only the new rows.
            Try

                '1.前回の現行データを削除
                ' 勘定科目マスタ(現行) 洗い替え
                kanjoKamokuDac.DeleteInfo(userContext.JimushoID, _
                                          userContext.Komonsaki.NaibuID, _
                                          con, trans, userContext.SubSystemVersion)

                '2.変更後の原本を登録する
                ' 勘定科目マスタ(現行) 原本
                kanjoKamokuDac.InsertInfo(resultData.KanjoKamokuGenpon, _
                                          con, trans, userContext.SubSystemVersion, _
                                          userContext.User.UserID)

                '基本化履歴マスタにinsert
                If historyMasterData IsNot Nothing Then
                    ' Skipped for Nothing or for an empty table, so an empty history dataset
                    ' leaves the history master unchanged.
                    If historyMasterData.M_ZaiHistoryMaster.Rows.Count <> 0 Then
                        Dim historyMasterDAc As New ZaiHistoryMasterDac
                        ' This removes the column from the caller's own dataset.
                        ' DataColumnCollection.Remove throws ArgumentException when the column is
                        ' absent, so the same dataset cannot go through a second call, and that
                        ' exception would roll back the whole transaction.
                        historyMasterData.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
                        ' Runs inside the same transaction, so a later failure in this method also
                        ' removes these history rows.
                        historyMasterDAc.InsertInfoBulkCopy(historyMasterData, con, trans, userContext.SubSystemVersion, _
                                                         userContext.User.UserID)
                    End If
                End If


                ' Output-layout mode replaces three tables together: report order, total accounts,
                ' and report print-target accounts.
                If shutsuryokuKbn = True Then
                    ' 帳票順序マスタ(現行) 洗い替え
                    chohyoOrderDac.DeleteInfo(userContext.JimushoID, _
                                              userContext.Komonsaki.NaibuID, _
                                              con, trans, userContext.SubSystemVersion)
                    ' 帳票順序マスタ(現行) 原本
                    chohyoOrderDac.InsertInfo(resultData.ChohyoOrderGenpon, _
                                              con, trans, userContext.SubSystemVersion, _
                                              userContext.User.UserID)
                    ' 合計科目マスタ(現行) 洗い替え
                    gokeiKamokuDac.DeleteInfo(userContext.JimushoID, _
                                              userContext.Komonsaki.NaibuID, _
                                              con, trans, userContext.SubSystemVersion)
                    ' 合計科目マスタ(現行) 原本
                    gokeiKamokuDac.InsertInfo(resultData.GokeiKamokuGenpon, _
                                              con, trans, userContext.SubSystemVersion, _
                                              userContext.User.UserID)
                    ' 帳票印字対象科目 洗い替え
                    chohyoInyoKamokuDac.DeleteInfo(userContext.JimushoID, _
                                                   userContext.Komonsaki.NaibuID, _
                                                   con, trans, userContext.SubSystemVersion)
                    ' 帳票印字対象科目 原本
                    chohyoInyoKamokuDac.InsertInfo(resultData.ChohyoInyoKamokuGenpon, _
                                                   con, trans, userContext.SubSystemVersion, _
                                                   userContext.User.UserID)
                End If

                ' Writes GokeiUchiwakeGenpon, which GetData fills only when its own uchiwakeKbn
                ' was True.
                If uchiwakeKbn = True Then
                    ' 合計内訳マスタ(現行)
                    gokeiUchiwakeDac.DeleteInfo(userContext.JimushoID, _
                                              userContext.Komonsaki.NaibuID, _
                                              con, trans, userContext.SubSystemVersion)
                    ' 合計内訳マスタ(現行)
                    gokeiUchiwakeDac.InsertInfo(resultData.GokeiUchiwakeGenpon, _
                                              con, trans, userContext.SubSystemVersion, _
                                              userContext.User.UserID)
                End If

                ' Writes TekiyoRensoGenpon, which GetData fills only when its own rensoKbn was
                ' True.
                If rensoKbn = True Then
                    ' 摘要連想 洗い替え
                    tekiyoRensoDac.DeleteInfo(userContext.JimushoID, _
                                           userContext.Komonsaki.NaibuID, _
                                           con, trans, userContext.SubSystemVersion)
                    ' 摘要連想 原本
                    tekiyoRensoDac.InsertInfo(resultData.TekiyoRensoGenpon, _
                                           con, trans, userContext.SubSystemVersion, _
                                           userContext.User.UserID)
                End If

                ' 自治体基本マスタ(現行) 洗い替え
                basicInfoDac.DeleteInfo(userContext.JimushoID, _
                                       userContext.Komonsaki.NaibuID, _
                                       con, trans, userContext.SubSystemVersion)

                ' 自治体基本マスタ(現行) 原本
                basicInfoDac.InsertInfo(resultData.BasicInfoData, _
                                       con, trans, userContext.SubSystemVersion, _
                                       userContext.User.UserID)

                ' Reached only after every chosen delete and insert has succeeded. The basic-info
                ' master above is replaced whatever the flags are.
                trans.Commit()
            Catch ex As Exception
                ' Undoes every delete and insert done so far. Throw then rethrows the original
                ' exception, with its stack trace intact, to the outer handler; if Rollback itself
                ' fails, that exception propagates instead.
                trans.Rollback()
                Throw
            End Try
        Catch ex As Exception
            ' Every failure, whether from opening the connection or rethrown after the rollback,
            ' reaches callers as Pap05DBException carrying the original exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' con is still Nothing only when Connection.Create threw; in every other case it is
            ' closed and disposed, on success and failure alike.
            If con IsNot Nothing Then
                con.Close()
                con.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 勘定科目マスタ原本を取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <returns>科目体系変更データセット</returns>
    ''' <remarks></remarks>
    Private Function SelectKanjoKamokuGenpon(ByVal userContext As UserContextData, _
                                             kamokuTaikeiNaibuID As Integer) As ZaiKanjoKamokuData

        ' The three parameters are common to all Select...Genpon methods. @JimushoID and
        ' @KamokuTaikeiNaibuID filter the original table; @NaibuID filters nothing and is only
        ' echoed as a constant column.
        Dim param As New DacBase.ParameterCollection
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' "@NaibuID AS NaibuID" stamps the current client's internal ID on every row, which shapes
        ' the rows for the client's current master. For example, with Komonsaki.NaibuID 7 every
        ' row comes back with NaibuID 7. KamokuTaikeiNaibuID is used only to filter and is not
        ' among the returned columns.
        Dim sql As String = _
            " SELECT  " & _
            "   JimushoID," & _
            "   @NaibuID AS NaibuID," & _
            "   KamokuNaibuID," & _
            "   ShiyoKbn," & _
            "   KamokuCode," & _
            "   KamokuCodeChar," & _
            "   KamokuName," & _
            "   HyojiName," & _
            "   Furigana," & _
            "   KubunHenkoKbn," & _
            "   YosoKbn," & _
            "   KariKashiKbn," & _
            "   BSPLKbn," & _
            "   TotalHyoKbn," & _
            "   TotalGyoKbn," & _
            "   TotalLevelKbn," & _
            "   TotalSeifuKbn," & _
            "   ShukeisakiNaibuID," & _
            "   BumonShiyoKbn,  " & _
            "   ProjectShiyoKbn," & _
            "   KazeiKbn," & _
            "   ZeirituKbn," & _
            "   ZeiritsuHenkoKbn," & _
            "   InputKbn," & _
            "   SeikyuKbn," & _
            "   GokeiTenkiKbn," & _
            "   HojoShiyoKbn,  " & _
            "   SpaceHojoShiyoKbn,  " & _
            "   HojoNameTenkiKbn,  " & _
            "   HojoMeisaiOutputKbn,  " & _
            "   GuideDispKbn,  " & _
            "   ShuyoChangeKbn," & _
            "   RowVersion," & _
            "   LastUpdateUserID," & _
            "   LastUpdateTime" & _
            "  FROM	" & _
            "   M_ZaiKanjoKamokuGenpon " & _
            "  WHERE " & _
            "   JimushoID = @JimushoID AND" & _
            "   KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "

        ' ExecSelect fills the dataset built by GetKanjoKamokuData. The CType cast relies on the
        ' result being the ZaiKanjoKamokuData that factory creates.
        Return CType(ExecSelect(sql, param, _
                                AddressOf GetKanjoKamokuData, _
                                userContext.SubSystemVersion), ZaiKanjoKamokuData)

    End Function


    ''' <summary>
    ''' 帳票順序マスタ原本を取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <returns>科目体系変更データセット</returns>
    ''' <remarks></remarks>
    Private Function SelectChohyoOrderGenpon(ByVal userContext As UserContextData, _
                                              kamokuTaikeiNaibuID As Integer) As ZaiChohyoOrderData


        ' Same three parameters as SelectKanjoKamokuGenpon; only @NaibuID reaches the output.
        Dim param As New DacBase.ParameterCollection
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' Report-order rows of the chosen system, stamped with the current NaibuID for insertion
        ' by chohyoOrderDac.
        Dim sql As String = _
            " SELECT  " & _
            "   JimushoID," & _
            "   @NaibuID AS NaibuID," & _
            "   ChohyoNumber," & _
            "   HyoKbn," & _
            "   Renban," & _
            "   UchiwakeNumber," & _
            "   NameKbn," & _
            "   ShiteiNameH," & _
            "   ShiteiHyojiNameH," & _
            "   ShiteiNameP," & _
            "   ShiteiHyojiNameP," & _
            "   ShiteiNameM," & _
            "   ShiteiHyojiNameM," & _
            "   SeifuKbn," & _
            "   NameKakkoKbn," & _
            "   KingakuKakkoKbn," & _
            "   KasenKbn," & _
            "   HasseiHyogenKbn," & _
            "   ZeroOutputKbn," & _
            "   CodeOutputKbn," & _
            "   KingakuOutputKbn," & _
            "   HaichiKbn," & _
            "   TokushuLineKbn," & _
            "   TitleNumberingKbn," & _
            "   NameOutPutPos," & _
            "   RowVersion," & _
            "   LastUpdateUserID," & _
            "   LastUpdateTime" & _
            " FROM" & _
            "   M_ZaiChohyoOrderGenpon " & _
            " WHERE " & _
            "   JimushoID = @JimushoID AND" & _
            "   KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "


        ' The cast relies on GetChohyoOrderData having built a ZaiChohyoOrderData.
        Return CType(ExecSelect(sql, param, _
                                AddressOf GetChohyoOrderData, _
                                userContext.SubSystemVersion), ZaiChohyoOrderData)

    End Function

    ''' <summary>
    ''' 合計内訳原本を取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <returns>科目体系変更データセット</returns>
    ''' <remarks></remarks>
    Private Function SelectGokeiUchiwakeGenpon(ByVal userContext As UserContextData, _
                                                kamokuTaikeiNaibuID As Integer) As ZaiGokeiUchiwakeData

        ' Same parameter set; @NaibuID is echoed, the other two filter.
        Dim param As New DacBase.ParameterCollection
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' Total-breakdown rows of the chosen system; GetData calls this only in uchiwakeKbn mode.
        Dim sql As String = _
            " SELECT  " & _
            "   JimushoID," & _
            "   @NaibuID AS NaibuID," & _
            "   ChohyoNumber," & _
            "   UchiwakeNumber," & _
            "   UchiwakeHyodai," & _
            "   OutputKbn," & _
            "   RowVersion," & _
            "   LastUpdateUserID," & _
            "   LastUpdateTime" & _
            "  FROM  " & _
            "   M_ZaiGokeiUchiwakeGenpon " & _
            "  WHERE " & _
            "   JimushoID = @JimushoID AND" & _
            "   KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "

        ' The cast relies on GetGokeiUchiwakeData having built a ZaiGokeiUchiwakeData.
        Return CType(ExecSelect(sql, param, _
                                AddressOf GetGokeiUchiwakeData, _
                                userContext.SubSystemVersion), ZaiGokeiUchiwakeData)

    End Function

    ''' <summary>
    ''' 合計科目原本を取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <returns>科目体系変更データセット</returns>
    ''' <remarks></remarks>
    Private Function SelectGokeiKamokuGenpon(ByVal userContext As UserContextData, _
                                             kamokuTaikeiNaibuID As Integer) As ZaiGokeiKamokuData


        ' Same parameter set as the other Genpon reads.
        Dim param As New DacBase.ParameterCollection
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' Total-account rows; GetData always runs this read, while UpdateData inserts the result
        ' only in shutsuryokuKbn mode.
        Dim sql As String = _
            " SELECT  " & _
            "   JimushoID," & _
            "   @NaibuID AS NaibuID," & _
            "   GokeiNaibuID," & _
            "   ShiyoKbn," & _
            "   GokeiCode," & _
            "   GokeiCodeChar," & _
            "   GokeiName," & _
            "   HyojiName," & _
            "   YosoKbn," & _
            "   KariKashiKbn," & _
            "   BSPLKbn," & _
            "   HyoKbn," & _
            "   GyoKbn," & _
            "   LevelKbn," & _
            "   SeifuKbn," & _
            "   ShukeisakiNaibuID," & _
            "   BumonShiyoKbn,  " & _
            "   ProjectShiyoKbn," & _
            "   RowVersion," & _
            "   LastUpdateUserID," & _
            "   LastUpdateTime" & _
            "  FROM  " & _
            "   M_ZaiGokeiKamokuGenpon " & _
            "  WHERE " & _
            "   JimushoID = @JimushoID AND" & _
            "   KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "

        ' The cast relies on GetGokeiKamokuData having built a ZaiGokeiKamokuData.
        Return CType(ExecSelect(sql, param, _
                                AddressOf GetGokeiKamokuData, _
                                userContext.SubSystemVersion), ZaiGokeiKamokuData)
    End Function

    ''' <summary>
    ''' 帳票印字対象科目原本を取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <returns>科目体系変更データセット</returns>
    ''' <remarks></remarks>
    Private Function SelectChohyoInyoKamokuGenpon(ByVal userContext As UserContextData, _
                                             kamokuTaikeiNaibuID As Integer) As ZaiChohyoInyoKamokuData

        ' Same parameter set as the other Genpon reads.
        Dim param As New DacBase.ParameterCollection
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' Report print-target account rows, which are also read every time and written only in
        ' shutsuryokuKbn mode.
        Dim sql As String = _
            " SELECT  " & _
            "   JimushoID," & _
            "   @NaibuID AS NaibuID," & _
            "   ChohyoNumber," & _
            "   HyoKbn," & _
            "   GyoRenban," & _
            "   InyoKamokuKbn," & _
            "   InyoKamokuNaibuID," & _
            "   RowVersion," & _
            "   LastUpdateUserID," & _
            "   LastUpdateTime" & _
            "  FROM  " & _
            "   M_ZaiChohyoInyoKamokuGenpon " & _
            "  WHERE " & _
            "   JimushoID = @JimushoID AND" & _
            "   KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "

        ' The cast relies on GetChohyoInyoKamokuData having built a ZaiChohyoInyoKamokuData.
        Return CType(ExecSelect(sql, param, _
                                AddressOf GetChohyoInyoKamokuData, _
                                userContext.SubSystemVersion), ZaiChohyoInyoKamokuData)
    End Function

    ''' <summary>
    ''' 摘要連想原本を取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <returns>科目体系変更データセット</returns>
    ''' <remarks></remarks>
    Private Function SelectTekiyoRensoGenpon(ByVal userContext As UserContextData, _
                                             kamokuTaikeiNaibuID As Integer) As ZaiTekiyoRensoData

        ' Same parameter set as the other Genpon reads.
        Dim param As New DacBase.ParameterCollection
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' Description-association rows per account (KamokuNaibuID); GetData calls this only in
        ' rensoKbn mode.
        Dim sql As String = _
            " SELECT  " & _
            "   JimushoID," & _
            "   @NaibuID AS NaibuID," & _
            "   KamokuNaibuID," & _
            "   RensoTekiyoNumber," & _
            "   UseCount," & _
            "   Tekiyo," & _
            "   Furigana," & _
            "   KazeiKbn," & _
            "   ZeiRituKbn," & _
            "   InputKbn," & _
            "   SeikyuKbn," & _
            "   RowVersion," & _
            "   LastUpdateUserID," & _
            "   LastUpdateTime" & _
            "  FROM  " & _
            "   M_ZaiTekiyoRensoGenpon " & _
            "  WHERE " & _
            "   JimushoID = @JimushoID AND" & _
            "   KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "

        ' The cast relies on GetTekiyoRensoData having built a ZaiTekiyoRensoData.
        Return CType(ExecSelect(sql, param, _
                                AddressOf GetTekiyoRensoData, _
                                userContext.SubSystemVersion), ZaiTekiyoRensoData)

    End Function


End Class
