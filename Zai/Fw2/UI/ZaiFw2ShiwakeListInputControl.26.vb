' Feeds confirmed journal rows back to external services and learns import mapping rules from
' them. BankFileFeedback turns rows into keyword and account code pairs through the account master
' and a reverse conversion table, then sends them in one request; it logs failures instead of
' raising them. FeedBackSmartStorege compares confirmed rows with one imported accounting record
' chosen by unique key and passes the match count and matched line numbers to a confirm call.
' AddSharedAutoMapping adds or refreshes a KamokuType "0" rule and a KamokuType "1" rule per row,
' and the "1" rule takes its Renban from the "0" rule. ExceptionMessage flattens an exception
' chain for these logs.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Fw.UI.ZaiFwUserControlBase

    ''' <summary>
    ''' BankFileFeedBack
    ''' </summary>
    ''' <param name="feedBackShiwake"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function BankFileFeedback(ByVal feedBackShiwake As System.Collections.Generic.Dictionary(Of Integer, Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)) As Integer
        ' The header fields are read from state the control holds (FintechInfoResult,
        ' fintechUILogic, UserContext, IndustryType), so that state must be loaded before this is
        ' called.
        Dim DataModel As Fw.Data.ZaiFwFintechBankFileDataFeedBackModel
        DataModel = New Fw.Data.ZaiFwFintechBankFileDataFeedBackModel
        DataModel.GroupID = FintechInfoResult.FintechGroupID
        DataModel.KomonsakiGroupID = fintechUILogic.GetKigyoIdSetFinUserID(UserContext)
        DataModel.UserID = fintechUILogic.GetJalnorexID(UserContext)
        DataModel.IndustryCD = IndustryType

        '//DataModelDetailの生成
        DataModel.Detail = New System.Collections.Generic.List(Of Fw.Data.ZaiFwFintechBankFileDataFeedBackDetailModel)
        ' Any exception while building or sending is caught and logged. If it is thrown inside the
        ' loop, no request is sent at all.
        Try
            ' Sorting by key puts the details in ascending key order, whatever order the
            ' dictionary was filled in.
            For Each row In feedBackShiwake.OrderBy(Function(x) x.Key) '管理番号順に抽出
                Dim KamokuNaibuID As Integer = 0
                ' YokinKariKashiKbn picks the side: "1" takes the Kari account ID and "0" takes
                ' the Kashi account ID. Any other value leaves the ID at 0, so the row is skipped
                ' below.
                If row.Value.YokinKariKashiKbn = "1" Then
                    KamokuNaibuID = row.Value.KariKamokuNaibuID
                ElseIf row.Value.YokinKariKashiKbn = "0" Then
                    KamokuNaibuID = row.Value.KashiKamokuNaibuID
                End If
                ' The integer is converted to Boolean, so any nonzero ID passes and 0 skips the
                ' row.
                If KamokuNaibuID Then
                    ' The account master is keyed by office ID, client internal ID and account
                    ' internal ID. If no row is found, the journal row is dropped without a log
                    ' entry.
                    Dim kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = KamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuNaibuID)
                    If Not kamokuRow Is Nothing Then
                        ' The reverse conversion row is found through the account's YosoKbn. A
                        ' detail is added only when both lookups succeed.
                        Dim reverseConvertRow As Fw.Data.ZaiFintechYosoReverseConvertReceiptData.M_ZaiFintechYosoReverseConvertReceiptRow = FintechYosoReverseConvertReceiptData.M_ZaiFintechYosoReverseConvertReceipt.FindByJimushoIDYosoKbn(UserContext.JimushoID, kamokuRow.YosoKbn)
                        If Not reverseConvertRow Is Nothing Then

                            '読み込んだマッピング情報の予想起票先制御区分が「FintechYosoコード」を取得しているので逆変換が必要。
                            DataModel.Detail.Add(New Fw.Data.ZaiFwFintechBankFileDataFeedBackDetailModel With {.Keyword = row.Value.MappingYoso, .KamokuCode = reverseConvertRow.ReceiptYoso})
                        End If
                    End If

                End If
            Next

            ' The count is used as a Boolean, so the server is called only when at least one
            ' detail was built. An empty input sends nothing.
            If DataModel.Detail.Count Then
                '//FinTechサーバへ送信
                Dim ResultModel As Fw.Data.ZaiFwFintechResultModel
                ResultModel = fintechUILogic.BankFileFeedBack(DataModel)
                ' Any return code other than "00" is logged with its code and message. There is no
                ' retry, and the result is not passed back to the caller.
                If ResultModel.ReturnCode <> "00" Then
                    Logger.Instance.WriteLine(LogLevel.Error, $"Fintechフィードバックエラーログ：{ResultModel.ReturnCode} {ResultModel.ReturnMessage}")
                End If
            End If
        Catch ex As Exception
            ' ExceptionMessage is started with an empty string, so the log holds the text of the
            ' exception and of each inner exception.
            Logger.Instance.WriteLine(LogLevel.Error, "Fintechフィードバックエラーログ：{0}", ExceptionMessage(ex, String.Empty))
        End Try
    End Function

    ''' <summary>
    ''' シェアード連携
    ''' </summary>
    ''' <param name="feedBackShiwake">確定仕訳データ</param>
    ''' <returns>シェアード共通PG連係処理コード、　０：正常処理、　０以外：エラー種類</returns>
    Private Function FeedBackSmartStorege(ByVal feedBackShiwake As System.Collections.Generic.Dictionary(Of feedBackKeyForStorageData, Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow), ByVal uniqueKey As String, ByVal imageKey As String) As ZaiFwSharedImportResultAccountingConfirmModel
        '会計情報を漏れなく抽出してエラーにする(漏れ)
        '会計情報数よりフェードバックデータが多い場合、(過剰）
        Dim AccurateCount As Integer
        ' Holds the distinct line numbers (key1) of matched detail lines. It is passed to the
        ' confirm call even when it is empty.
        Dim SharedImporrtHistoryList As New List(Of Integer)
        '確定数の判定を行う。
        AccurateCount = 0
        ' If no accounting record has this unique key, or the record is not auto-analysed,
        ' AccurateCount stays 0 and the confirm call is still made with an empty list.
        Dim SharedImportAccounting As ZaiFwSharedImportAccountingModel = ShaerdImportData.Accountings.FirstOrDefault(Function(value) value.UniqueKey = uniqueKey)
        If Not (SharedImportAccounting Is Nothing) Then


            If SharedImportAccounting.IsAutoAnalysis Then

                Dim IsKeyMap As Boolean = False
                ' Passbook and Credit records are matched line by line against their details.
                ' Every other data class is matched as a whole record.
                If SharedImportAccounting.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value _
                    OrElse SharedImportAccounting.DataClass = ZaiFwConst.SharedImport.DataClass.Credit.Value Then
                    IsKeyMap = True
                Else
                    IsKeyMap = False
                End If
                Dim IsMapping As Boolean = False
                If IsKeyMap Then


                    ' Only rows whose key2 is in this list take part in line matching. Adding a
                    ' value to the list widens that filter.
                    Dim MatchHELPIDs As New List(Of Integer) From {80} '項目を追加

                    ' Ordering by key1 fills the history list in ascending line order.
                    For Each feedBackrow In (From a In feedBackShiwake Where MatchHELPIDs.Contains(a.Key.key2)).OrderBy(Function(a) a.Key.key1)
                        ' key1 is matched to a detail's LineNum. Rows with no such detail are
                        ' ignored.
                        Dim sourceDetail As ZaiFwSharedImportAccountingDitailModel = SharedImportAccounting.Details.FirstOrDefault(Function(x) x.LineNum = feedBackrow.Key.key1)

                        If Not (sourceDetail Is Nothing) Then
                            Dim isKari As Boolean = False

                            ' The side starts as Kari for any DetailType other than "2".
                            If sourceDetail.DetailType <> "2" Then
                                isKari = True
                            End If
                            Dim sourceKingaku As Decimal = sourceDetail.Amount
                            ' A negative amount flips the side and makes the amount positive. For
                            ' example, DetailType "1" with Amount -500 becomes isKari False and
                            ' sourceKingaku 500.
                            If sourceKingaku < 0 Then
                                isKari = Not isKari
                                sourceKingaku = sourceKingaku * -1
                            End If

                            Dim flagMatch As Boolean = True

                            ' The row's DenpyoDate must equal the detail's TradeDate before the
                            ' side and amount are checked.
                            If Not (feedBackrow.Value.DenpyoDate.Equals(sourceDetail.TradeDate)) Then
                                flagMatch = False
                            End If
                            If flagMatch Then
                                ' The side is checked only for Passbook rows, and a null
                                ' JiKarikashiKbn fails the match. Credit rows skip this check and
                                ' are matched on date and amount only.
                                If feedBackrow.Value.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value Then
                                    If feedBackrow.Value.IsJiKarikashiKbnNull _
                                        OrElse (Not feedBackrow.Value.IsJiKarikashiKbnNull AndAlso Not feedBackrow.Value.JiKarikashiKbn.Equals(isKari)) Then
                                        flagMatch = False
                                    End If
                                End If
                            End If

                            If flagMatch Then
                                ' The row amount is compared with the positive source amount. A
                                ' row of 500 therefore matches a source detail of -500, provided
                                ' the sides agree for Passbook rows.
                                If Not feedBackrow.Value.Kingaku.Equals(sourceKingaku) Then
                                    flagMatch = False
                                End If
                            End If

                            If flagMatch Then
                                ' Contains keeps each line number once, so the count reflects
                                ' distinct lines rather than matched rows.
                                If Not SharedImporrtHistoryList.Contains(feedBackrow.Key.key1) Then
                                    SharedImporrtHistoryList.Add(feedBackrow.Key.key1)
                                End If
                            End If
                        End If
                    Next

                Else

                    ' For other data classes, the record counts as mapped when any row's
                    ' MappingKey equals the unique key.
                    If feedBackShiwake.Values.FirstOrDefault(Function(a) a.MappingKey.Equals(uniqueKey)) IsNot Nothing Then
                        IsMapping = True
                    End If
                    If IsMapping Then
                        ' The sum covers every row in the dictionary, not only rows with this
                        ' MappingKey, and it must equal the record amount. For example, rows of
                        ' 300 and 200 match a record of 500.
                        If Not SharedImportAccounting.Amount.Value.Equals(feedBackShiwake.Sum(Function(a) CDec(a.Value.Kingaku))) Then
                            IsMapping = False
                        End If
                    End If

                End If

                If IsKeyMap Then
                    ' Line-matched classes report the number of distinct matched lines. Other
                    ' classes report 1 when mapped and 0 when not.
                    AccurateCount = SharedImporrtHistoryList.Count
                Else
                    AccurateCount = If(IsMapping, 1, 0)
                End If
            End If
        End If
        ' The confirm result is returned as is. The history list is filled only in line-matching
        ' mode.
        Return fintechUILogic.SmartAccountingConfirm(UserContext, SharedImportServiceType.Value, SharedImportGroupModel, uniqueKey, AccurateCount, SharedImporrtHistoryList, imageKey)
    End Function

    ''' <summary>
    ''' Appends each exception's ToString and a CRLF, outermost exception first, then recurses into
    ''' InnerException until it is Nothing.
    ''' </summary>
    Private Function ExceptionMessage(ByVal ex As Exception, ByVal msg As String) As String
        msg &= ex.ToString() & vbCrLf
        If ex.InnerException IsNot Nothing Then
            Return ExceptionMessage(ex.InnerException, msg)
        End If
        Return msg
    End Function


    ''' <summary>
    ''' シェアードマッピング自動追加
    ''' </summary>
    ''' <param name="row">起票行</param>
    ''' <param name="upDateValue"></param>
    ''' <remarks></remarks>
    Private Sub AddSharedAutoMapping(ByVal row As Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByVal upDateValue As Date)
        ' Rows with StaticStatus 80 are left alone: no rule is added and no LastUseDate is
        ' refreshed.
        If row.StaticStatus = 80 Then
            Exit Sub
        End If
        ' Trim means a name made only of spaces also counts as not entered.
        If row.TradeName.Trim = String.Empty Then
            '取引先名未入力行は対象としない。
            Exit Sub
        End If
        ' If either side's account equals m_ShokuchiKanjoNaibuID, neither the "0" rule nor the "1"
        ' rule is touched.
        If row.KariKamokuNaibuID = m_ShokuchiKanjoNaibuID Then
            '食知区分のみ追加しない。
        ElseIf row.KashiKamokuNaibuID = m_ShokuchiKanjoNaibuID Then
            '食知区分のみ追加しない。
        Else
            ' A MappingJiRenban of 0 means the row has no "0" rule yet. A candidate is built, and
            ' it is either added or replaced by an identical existing rule.
            If row.MappingJiRenban = 0 Then
                Dim newMappingRow As Zai.Fw.Data.ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
                newMappingRow = SharedImportMapping.M_ZaiSharedImportMapping.NewM_ZaiSharedImportMappingRow
                newMappingRow.JimushoID = UserContext.JimushoID
                newMappingRow.NaibuID = UserContext.Komonsaki.NaibuID
                newMappingRow.ServiceType = SharedImportServiceType.Value
                newMappingRow.KamokuType = "0"
                newMappingRow.DataClass = row.DataClass
                newMappingRow.Payment = row.Paymant
                ' Renban is one past the highest value for this office, client, service and
                ' KamokuType "0", across all DataClass and Payment values. For example, existing
                ' 1, 2 and 5 give 6, and no rows gives 1. It is written to the row before the
                ' duplicate check, which may overwrite it.
                newMappingRow.Renban = (From value In SharedImportMapping.M_ZaiSharedImportMapping.Where(Function(x) x.JimushoID = newMappingRow.JimushoID AndAlso x.NaibuID = newMappingRow.NaibuID AndAlso x.ServiceType = newMappingRow.ServiceType AndAlso x.KamokuType = "0") Select value.Renban).DefaultIfEmpty(0).Max + 1 '連番
                row.MappingJiRenban = newMappingRow.Renban
                newMappingRow.AiteRenban = 0 '相手先仮対応 20110516
                ' PreferenceOrder is scoped more narrowly, by DataClass and Payment as well, so
                ' the new rule goes last within its own group.
                newMappingRow.PreferenceOrder = (From value In SharedImportMapping.M_ZaiSharedImportMapping.Where(Function(x) x.JimushoID = newMappingRow.JimushoID AndAlso x.NaibuID = newMappingRow.NaibuID AndAlso x.ServiceType = newMappingRow.ServiceType AndAlso x.KamokuType = "0" AndAlso x.DataClass = newMappingRow.DataClass AndAlso x.Payment = newMappingRow.Payment) Select value.PreferenceOrder).DefaultIfEmpty(0).Max + 1
                newMappingRow.IsAutoRegist = True
                ' The refresh branch below cuts the name with the same MidB call, so both branches
                ' compare the same text.
                newMappingRow.TradeName = Strings.MidB(row.TradeName, 1, 100)        '２０１２／６／２７　文字列RIGHT-)LEFT修正
                newMappingRow.TradeNameConditions = "4" '内容「条件なし」
                newMappingRow.IsPointPay = row.IsPointPay
                newMappingRow.SetContentsNull()
                newMappingRow.ContentsConditions = "0" '内容「なし」
                newMappingRow.KingakuConditions = 0 '金額条件 0:条件なし
                ' A true JiKarikashiKbn takes the Kari account, sub-account and department for
                ' this rule. The "1" rule below takes the opposite side.
                newMappingRow.NKamokuNaibuID = If(row.JiKarikashiKbn, row.NKariKamokuNaibuID, row.NKashiKamokuNaibuID)
                ' The sub-account is kept only when that side's HojoShiyoKbn is set; otherwise it
                ' is stored as DBNull.
                newMappingRow.NHojoNaibuID = If(row.JiKarikashiKbn, If(row.KariHojoShiyoKbn, row.NKariHojoNaibuID, DBNull.Value), If(row.KashiHojoShiyoKbn, row.NKashiHojoNaibuID, DBNull.Value))

                newMappingRow.NBumonNaibuID = If(row.JiKarikashiKbn, row.NKariBumonNaibuID, row.NKashiBumonNaibuID)

                ' These fields are left null. The duplicate check maps null to -1, so they compare
                ' equal to other rules that also leave them null.
                newMappingRow.SetInputKbnNull()
                newMappingRow.SetZeiritsuKbnNull()
                newMappingRow.SetKazeiKbnNull()
                newMappingRow.SetSeikyuKbnNull()

                newMappingRow.SetTekiyoNull()
                newMappingRow.TekiyoConditions = "0" '取引/摘要条件　「条件なし」
                newMappingRow.SetTokureiNameNull()
                Dim tmpMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
                ' Every rule field is compared except Renban, AiteRenban, IsAutoRegist and
                ' LastUseDate. Null is mapped to a placeholder so that null equals null (the text
                ' "-1" for free text, which a number would not compare with). A new rule field must
                ' be added here as well.
                tmpMappingRow = SharedImportMapping.M_ZaiSharedImportMapping.FirstOrDefault(Function(value) value.JimushoID = newMappingRow.JimushoID AndAlso value.NaibuID = newMappingRow.NaibuID AndAlso value.ServiceType = newMappingRow.ServiceType AndAlso value.KamokuType = newMappingRow.KamokuType AndAlso value.DataClass = newMappingRow.DataClass AndAlso value.Payment = newMappingRow.Payment AndAlso If(value.IsTradeNameNull, "-1", value.TradeName) = If(newMappingRow.IsTradeNameNull, "-1", newMappingRow.TradeName) AndAlso If(value.IsTradeNameConditionsNull, -1, value.TradeNameConditions) = If(newMappingRow.IsTradeNameConditionsNull, -1, newMappingRow.TradeNameConditions) AndAlso value.IsPointPay = newMappingRow.IsPointPay AndAlso If(value.IsContentsNull, String.Empty, value.Contents) = If(newMappingRow.IsContentsNull, String.Empty, newMappingRow.Contents) AndAlso If(value.IsContentsConditionsNull, -1, value.ContentsConditions) = If(newMappingRow.IsContentsConditionsNull, -1, newMappingRow.ContentsConditions) AndAlso value.KingakuConditions = newMappingRow.KingakuConditions AndAlso value.NKamokuNaibuID = newMappingRow.NKamokuNaibuID AndAlso If(value.IsNHojoNaibuIDNull, -1, value.NHojoNaibuID) = If(newMappingRow.IsNHojoNaibuIDNull, -1, newMappingRow.NHojoNaibuID) AndAlso If(value.IsNBumonNaibuIDNull, -1, value.NBumonNaibuID) = If(newMappingRow.IsNBumonNaibuIDNull, -1, newMappingRow.NBumonNaibuID) AndAlso If(value.IsInputKbnNull, -1, value.InputKbn) = If(newMappingRow.IsInputKbnNull, -1, newMappingRow.InputKbn) AndAlso If(value.IsZeiritsuKbnNull, -1, value.ZeiritsuKbn) = If(newMappingRow.IsZeiritsuKbnNull, -1, newMappingRow.ZeiritsuKbn) AndAlso If(value.IsKazeiKbnNull, -1, value.KazeiKbn) = If(newMappingRow.IsKazeiKbnNull, -1, newMappingRow.KazeiKbn) AndAlso If(value.IsSeikyuKbnNull, -1, value.SeikyuKbn) = If(newMappingRow.IsSeikyuKbnNull, -1, newMappingRow.SeikyuKbn) AndAlso If(value.IsTekiyoNull, "-1", value.Tekiyo) = If(newMappingRow.IsTekiyoNull, "-1", newMappingRow.Tekiyo) AndAlso If(value.IsTekiyoConditionsNull, -1, value.TekiyoConditions) = If(newMappingRow.IsTekiyoConditionsNull, -1, newMappingRow.TekiyoConditions) AndAlso If(value.IsTokureiNameNull, "-1", value.TokureiName) = If(newMappingRow.IsTokureiNameNull, "-1", newMappingRow.TokureiName))
                ' A new rule gets the update time as its LastUseDate and is added to the table.
                ' The table is not saved here.
                If tmpMappingRow Is Nothing Then
                    '同一内容のマッピング情報が存在しない場合マッピング情報を追加する。
                    newMappingRow.LastUseDate = upDateValue
                    SharedImportMapping.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(newMappingRow)
                Else
                    ' The row is pointed at the existing rule, and only its LastUseDate changes.
                    ' The candidate and its computed Renban are never added.
                    row.MappingJiRenban = tmpMappingRow.Renban
                    tmpMappingRow.LastUseDate = upDateValue
                End If

            Else
                '存在する場合一致するマッピング情報の最終使用日時を更新する。
                Dim tmpMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
                ' When the row already has a Renban, the rule is found by data class, payment and
                ' cut trade name, not by Renban. If nothing is found, nothing changes.
                tmpMappingRow = SharedImportMapping.M_ZaiSharedImportMapping.FirstOrDefault(Function(value) value.JimushoID = UserContext.JimushoID AndAlso value.NaibuID = UserContext.Komonsaki.NaibuID AndAlso value.ServiceType = SharedImportServiceType.Value AndAlso value.KamokuType = "0" AndAlso value.DataClass = row.DataClass AndAlso value.Payment = row.Paymant AndAlso value.IsTradeNameNull = False AndAlso value.TradeName = Strings.MidB(row.TradeName, 1, 100))        '２０１２／６／２７　文字列Right⇒Left
                If Not (tmpMappingRow Is Nothing) Then
                    tmpMappingRow.LastUseDate = upDateValue
                End If
            End If
            '相手先のみ別処理：
            If row.MappingAiteRenban = 0 Then
                ' A MappingAiteRenban of 0 means the row has no "1" rule yet.
                Dim newAiteMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
                newAiteMappingRow = SharedImportMapping.M_ZaiSharedImportMapping.NewM_ZaiSharedImportMappingRow
                newAiteMappingRow.JimushoID = UserContext.JimushoID
                newAiteMappingRow.NaibuID = UserContext.Komonsaki.NaibuID
                newAiteMappingRow.ServiceType = SharedImportServiceType.Value
                newAiteMappingRow.KamokuType = "1"
                newAiteMappingRow.DataClass = row.DataClass
                newAiteMappingRow.Payment = row.Paymant
                ' This copies MappingJiRenban, which the block above may just have set. That is
                ' why the "0" rule must be handled first, since it links this rule to the "0"
                ' rule.
                newAiteMappingRow.Renban = row.MappingJiRenban
                ' AiteRenban is one past the highest value for KamokuType "1" within the same
                ' DataClass and Payment. For example, existing 3 gives 4, and none gives 1.
                newAiteMappingRow.AiteRenban = (From value In SharedImportMapping.M_ZaiSharedImportMapping.Where(Function(x) x.JimushoID = UserContext.JimushoID AndAlso x.NaibuID = UserContext.Komonsaki.NaibuID AndAlso x.ServiceType = SharedImportServiceType.Value AndAlso x.KamokuType = "1" AndAlso x.DataClass = newAiteMappingRow.DataClass AndAlso x.Payment = newAiteMappingRow.Payment) Select value.AiteRenban).DefaultIfEmpty(0).Max + 1 '連番
                newAiteMappingRow.PreferenceOrder = (From value In SharedImportMapping.M_ZaiSharedImportMapping.Where(Function(x) x.JimushoID = UserContext.JimushoID AndAlso x.NaibuID = UserContext.Komonsaki.NaibuID AndAlso x.ServiceType = SharedImportServiceType.Value AndAlso x.KamokuType = "1" AndAlso x.DataClass = newAiteMappingRow.DataClass AndAlso x.Payment = newAiteMappingRow.Payment) Select value.PreferenceOrder).DefaultIfEmpty(0).Max + 1
                newAiteMappingRow.IsAutoRegist = True
                newAiteMappingRow.SetTradeNameNull()
                newAiteMappingRow.SetTradeNameConditionsNull()
                newAiteMappingRow.IsPointPay = row.IsPointPay
                ' The contents come from GenreName, cut with MidB to 120. Empty contents are
                ' stored as null with condition "0"; otherwise the condition is "4".
                newAiteMappingRow.Contents = Strings.MidB(row.GenreName, 1, 120)      '20120604 内容の文字数の修正
                If newAiteMappingRow.Contents = String.Empty Then
                    newAiteMappingRow.SetContentsNull()
                    newAiteMappingRow.ContentsConditions = "0" '条件なし
                Else
                    newAiteMappingRow.ContentsConditions = "4" '先頭一致
                End If
                newAiteMappingRow.KingakuConditions = 0 '金額条件 0:条件なし
                ' This is the opposite side to the "0" rule. With JiKarikashiKbn true, the Kashi
                ' account, sub-account and department are used.
                newAiteMappingRow.NKamokuNaibuID = If(row.JiKarikashiKbn, row.NKashiKamokuNaibuID, row.NKariKamokuNaibuID)
                newAiteMappingRow.NHojoNaibuID = If(row.JiKarikashiKbn, If(row.KashiHojoShiyoKbn, row.NKashiHojoNaibuID, DBNull.Value), If(row.KariHojoShiyoKbn, row.NKariHojoNaibuID, DBNull.Value))
                newAiteMappingRow.NBumonNaibuID = If(row.JiKarikashiKbn, row.NKashiBumonNaibuID, row.NKariBumonNaibuID)
                newAiteMappingRow.SetInputKbnNull()
                newAiteMappingRow.SetZeiritsuKbnNull()
                newAiteMappingRow.SetKazeiKbnNull()
                newAiteMappingRow.SetSeikyuKbnNull()
                ' An empty Tekiyo is stored as null with condition "0"; otherwise it is kept with
                ' condition "1".
                newAiteMappingRow.Tekiyo = row.Tekiyo
                If row.Tekiyo = String.Empty Then
                    newAiteMappingRow.SetTekiyoNull()
                    newAiteMappingRow.TekiyoConditions = "0" '取引/摘要条件　「条件なし」
                Else
                    newAiteMappingRow.TekiyoConditions = "1" '部分一致
                End If
                newAiteMappingRow.SetTokureiNameNull()
                Dim tmpAiteMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
                ' Unlike the "0" check, Renban is part of the match here. The same contents under
                ' another "0" rule is therefore treated as a separate rule.
                tmpAiteMappingRow = SharedImportMapping.M_ZaiSharedImportMapping.FirstOrDefault(Function(value) value.JimushoID = newAiteMappingRow.JimushoID AndAlso value.NaibuID = newAiteMappingRow.NaibuID AndAlso value.ServiceType = newAiteMappingRow.ServiceType AndAlso value.KamokuType = newAiteMappingRow.KamokuType AndAlso value.DataClass = newAiteMappingRow.DataClass AndAlso value.Payment = newAiteMappingRow.Payment AndAlso value.Renban = newAiteMappingRow.Renban AndAlso If(value.IsTradeNameNull, "-1", value.TradeName) = If(newAiteMappingRow.IsTradeNameNull, "-1", newAiteMappingRow.TradeName) AndAlso If(value.IsTradeNameConditionsNull, -1, value.TradeNameConditions) = If(newAiteMappingRow.IsTradeNameConditionsNull, -1, newAiteMappingRow.TradeNameConditions) AndAlso value.IsPointPay = newAiteMappingRow.IsPointPay AndAlso If(value.IsContentsNull, String.Empty, value.Contents) = If(newAiteMappingRow.IsContentsNull, String.Empty, newAiteMappingRow.Contents) AndAlso If(value.IsContentsConditionsNull, -1, value.ContentsConditions) = If(newAiteMappingRow.IsContentsConditionsNull, -1, newAiteMappingRow.ContentsConditions) AndAlso value.KingakuConditions = newAiteMappingRow.KingakuConditions AndAlso value.NKamokuNaibuID = newAiteMappingRow.NKamokuNaibuID AndAlso If(value.IsNHojoNaibuIDNull, -1, value.NHojoNaibuID) = If(newAiteMappingRow.IsNHojoNaibuIDNull, -1, newAiteMappingRow.NHojoNaibuID) AndAlso If(value.IsNBumonNaibuIDNull, -1, value.NBumonNaibuID) = If(newAiteMappingRow.IsNBumonNaibuIDNull, -1, newAiteMappingRow.NBumonNaibuID) AndAlso If(value.IsInputKbnNull, -1, value.InputKbn) = If(newAiteMappingRow.IsInputKbnNull, -1, newAiteMappingRow.InputKbn) AndAlso If(value.IsZeiritsuKbnNull, -1, value.ZeiritsuKbn) = If(newAiteMappingRow.IsZeiritsuKbnNull, -1, newAiteMappingRow.ZeiritsuKbn) AndAlso If(value.IsKazeiKbnNull, -1, value.KazeiKbn) = If(newAiteMappingRow.IsKazeiKbnNull, -1, newAiteMappingRow.KazeiKbn) AndAlso If(value.IsSeikyuKbnNull, -1, value.SeikyuKbn) = If(newAiteMappingRow.IsSeikyuKbnNull, -1, newAiteMappingRow.SeikyuKbn) AndAlso If(value.IsTekiyoNull, "-1", value.Tekiyo) = If(newAiteMappingRow.IsTekiyoNull, "-1", newAiteMappingRow.Tekiyo) AndAlso If(value.IsTekiyoConditionsNull, -1, value.TekiyoConditions) = If(newAiteMappingRow.IsTekiyoConditionsNull, -1, newAiteMappingRow.TekiyoConditions) AndAlso If(value.IsTokureiNameNull, "-1", value.TokureiName) = If(newAiteMappingRow.IsTokureiNameNull, "-1", newAiteMappingRow.TokureiName))
                ' A new "1" rule gets the update time and is added; an identical existing rule
                ' only has its LastUseDate refreshed.
                If tmpAiteMappingRow Is Nothing Then
                    '同一内容のマッピング情報が存在しない場合マッピング情報を追加する。
                    newAiteMappingRow.LastUseDate = upDateValue
                    SharedImportMapping.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(newAiteMappingRow)
                Else
                    tmpAiteMappingRow.LastUseDate = upDateValue
                End If
            Else
                '存在する場合一致するマッピング情報の最終使用日時を更新する。
                Dim tmpMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
                ' When the row already has an AiteRenban, the rule is found by data class, payment
                ' and cut contents, not by AiteRenban. The first match gets the new LastUseDate.
                tmpMappingRow = SharedImportMapping.M_ZaiSharedImportMapping.FirstOrDefault(Function(value) value.JimushoID = UserContext.JimushoID AndAlso value.NaibuID = UserContext.Komonsaki.NaibuID AndAlso value.ServiceType = SharedImportServiceType.Value AndAlso value.KamokuType = "1" AndAlso value.DataClass = row.DataClass AndAlso value.Payment = row.Paymant AndAlso value.IsContentsNull = False AndAlso value.Contents = Strings.MidB(row.GenreName, 1, 120))      '20120604 内容の文字数の修正
                If Not (tmpMappingRow Is Nothing) Then
                    tmpMappingRow.LastUseDate = upDateValue
                End If
            End If
        End If
    End Sub

End Class
