' Manages the input area of a journal dictionary entry form. It loads the header boxes from the
' first detail row and imports a single voucher into the detail view. It also checks for
' unconfirmed input, resets and tab-steps the consumption tax fields, and sets the department
' guide. A voucher goes through ImportShiwakeJishoMeisai, then ConvertTannitsuToJishoMeisai, which
' builds TmpJishoMeisaiView row by row and resolves each side's request code with
' InyoSeikyuKbnCheckToSet. ImportTannitsuToJishoMeisai then moves those rows into
' ShiwakeJishoMeisaiView, advances KanriMeisaiID and discards the temporary view. That temporary
' view exists only between the two steps.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Fw.UI.frmZaiFwShiwakeInputBase

#Region "InputArea処理"

    ''' <summary>
    ''' 画面左上の値を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShiwakeJishoArea()
        ' With JishoID 0 nothing is loaded. The boxes keep what the user typed, and only that text
        ' is snapshotted into the tmp fields.
        If JishoID = 0 Then
            tmpJishoCode = txtJishoCode.Text
            tmpTekiyoName = txtTorihikiTekiyoName.Text
            tmpTekiyoNameFurigana = txtTorihikiTekiyoNameFurigana.Text
            Return
        End If

        ' For a saved entry the header boxes are filled from the first detail row. If the view has
        ' no rows, the boxes keep their current contents but are still snapshotted below.
        If 0 < ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count Then
            Dim tmpMeisaiRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow

            tmpMeisaiRow = ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Item(0)

            txtJishoCode.DBValue = tmpMeisaiRow.NJishoCode
            txtTorihikiTekiyoName.DBValue = tmpMeisaiRow.NTorihikiTekiyoName
            txtTorihikiTekiyoNameFurigana.DBValue = tmpMeisaiRow.NTorihikiTekiyoNameFurigana
        End If

        ' The snapshot uses Text, so the tmp fields hold the header as displayed after loading,
        ' not the raw DBValue.
        tmpJishoCode = txtJishoCode.Text
        tmpTekiyoName = txtTorihikiTekiyoName.Text
        tmpTekiyoNameFurigana = txtTorihikiTekiyoNameFurigana.Text

    End Sub

    ''' <summary>
    ''' 単一伝票から仕訳明細に反映します
    ''' </summary>
    ''' <param name="tannitsuDenpyo">単一伝票</param>
    ''' <remarks></remarks>
    Private Sub ImportShiwakeJishoMeisai(ByVal tannitsuDenpyo As CZaiTannitsuInfoData)
        ' A missing or empty voucher changes nothing and creates no temporary view.
        If tannitsuDenpyo Is Nothing Then Exit Sub
        If tannitsuDenpyo.C_ZaiTannitsuInfo.Count = 0 Then Exit Sub
        ' A name the user already entered is never overwritten. Otherwise the first voucher row's
        ' Tekiyo, with CRLF pairs removed so it stays on one line, is passed to
        ' Strings.StringDivide and the first piece returned is used.
        If txtTorihikiTekiyoName.DBValue Is DBNull.Value Then
            txtTorihikiTekiyoName.DBValue = Strings.StringDivide(tannitsuDenpyo.C_ZaiTannitsuInfo(0).Tekiyo.Replace(vbCrLf, String.Empty), 1, 36)(0)
        End If


        ' The order is required. Convert creates TmpJishoMeisaiView and Import consumes and
        ' disposes it. Import on its own exits at its Nothing guard.
        ConvertTannitsuToJishoMeisai(tannitsuDenpyo)
        ImportTannitsuToJishoMeisai()
    End Sub

    ''' <summary>
    ''' 単一伝票のビジネスデータを仕訳単位のビジネスデータに変換します
    ''' </summary>
    ''' <param name="tannitsuInfo">単一伝票</param>
    ''' <remarks></remarks>
    Private Sub ConvertTannitsuToJishoMeisai(ByVal tannitsuInfo As CZaiTannitsuInfoData)

        ' A fresh view on each call keeps rows from earlier imports out. n numbers the rows 1, 2,
        ' 3 in source order, but ImportTannitsuToJishoMeisai replaces these MeisaiIDs and the
        ' JishoID.
        TmpJishoMeisaiView = New VZaiShiwakeJishoMeisaiData
        Dim n As Integer = 1

        For Each tanRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In tannitsuInfo.C_ZaiTannitsuInfo.Rows

            ' Source values are read through the N-prefixed Object properties, the same kind the
            ' target row is written through.
            Dim tmp事務所ID As Object = tanRow.NJimushoID
            Dim tmp内部事務所ID As Object = tanRow.NNaibuID
            Dim tmp借方勘定科目内部ID As Object = tanRow.NKariKamokuNaibuID
            Dim tmp借方補助科目内部ID As Object = tanRow.NKariHojoNaibuID
            Dim tmp借方部門内部ID As Object = tanRow.NKariBumonNaibuID
            Dim tmp借方入力区分 As Object = tanRow.NKariInputKbn
            Dim tmp借方税率区分 As Object = tanRow.NKariZeiritsuKbn
            Dim tmp借方課税区分 As Object = tanRow.NKariKazeiKbn

            Dim tmp貸方勘定科目内部ID As Object = tanRow.NKashiKamokuNaibuID
            Dim tmp貸方補助科目内部ID As Object = tanRow.NKashiHojoNaibuID
            Dim tmp貸方部門内部ID As Object = tanRow.NKashiBumonNaibuID
            Dim tmp貸方入力区分 As Object = tanRow.NKashiInputKbn
            Dim tmp貸方税率区分 As Object = tanRow.NKashiZeiritsuKbn
            Dim tmp貸方課税区分 As Object = tanRow.NKashiKazeiKbn

            Dim tmp金額 As Object = tanRow.NKingaku
            Dim tmp摘要 As Object = tanRow.NTekiyo
            Dim tmp行バージョン As Object = tanRow.NRowVersion

            Dim inyoFlg As Boolean = False

            Dim newRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = TmpJishoMeisaiView.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow
            newRow.NJimushoID = tmp事務所ID
            newRow.NNaibuID = tmp内部事務所ID
            newRow.NJishoID = KanriJishoID
            newRow.NMeisaiID = n

            ' *** 借方設定 ***
            newRow.NKariKamokuNaibuID = tmp借方勘定科目内部ID
            newRow.NKariHojoNaibuID = tmp借方補助科目内部ID
            newRow.NKariBumonNaibuID = tmp借方部門内部ID
            newRow.NKariInputKbn = tmp借方入力区分
            newRow.NKariZeiritsuKbn = tmp借方税率区分
            newRow.NKariKazeiKbn = tmp借方課税区分
            ' The debit request code is resolved only after the debit tax fields are set.
            ' InyoSeikyuKbnCheckToSet reads KariKazeiKbn from the row and may reset the input,
            ' rate and tax codes, and assigning those fields afterwards would undo that reset.
            inyoFlg = InyoSeikyuKbnCheckToSet(True, newRow, tanRow.KariSeikyuKbn)

            ' *** 貸方設定 ***
            newRow.NKashiKamokuNaibuID = tmp貸方勘定科目内部ID
            newRow.NKashiHojoNaibuID = tmp貸方補助科目内部ID
            newRow.NKashiBumonNaibuID = tmp貸方部門内部ID
            newRow.NKashiInputKbn = tmp貸方入力区分
            newRow.NKashiZeiritsuKbn = tmp貸方税率区分
            newRow.NKashiKazeiKbn = tmp貸方課税区分
            ' The call comes before OrElse, so the credit side is always resolved even when the
            ' debit side already returned True. inyoFlg ends True if either side reports True.
            inyoFlg = InyoSeikyuKbnCheckToSet(False, newRow, tanRow.KashiSeikyuKbn) OrElse inyoFlg

            ' *** その他項目設定 ***
            newRow.NKingaku = tmp金額
            newRow.NTekiyo = tmp摘要
            newRow.NRowVersion = tmp行バージョン

            newRow.NKariKamokuCode = tanRow.NKariKamokuCode
            newRow.NKariKamokuName = tanRow.NKariKamokuName
            newRow.NKariHojoCode = tanRow.NKariHojoCode
            newRow.NKariHojoName = tanRow.NKariHojoName
            newRow.NKariBumonCode = tanRow.NKariBumonCode

            newRow.NKariInputKbnName3 = tanRow.NKariInputKbnName
            newRow.NKariZeiritsuReplaceName = tanRow.NKariZeiritsuKbnName

            ' The display name is looked up by the code just written to the row. When no master
            ' matches, an empty ZaiFwSeikyuKbnData supplies MasterHyojiName, so the lookup does
            ' not fail on Nothing.
            newRow.NKariSeikyuKbnName = If((From k In SeikyuKbnData Where k.SeikyuKbn = newRow.KariSeikyuKbn Select k).FirstOrDefault(), New ZaiFwSeikyuKbnData).MasterHyojiName
            newRow.NKashiKamokuCode = tanRow.NKashiKamokuCode
            newRow.NKashiKamokuName = tanRow.NKashiKamokuName
            newRow.NKashiHojoCode = tanRow.NKashiHojoCode
            newRow.NKashiHojoName = tanRow.NKashiHojoName
            newRow.NKashiBumonCode = tanRow.NKashiBumonCode

            newRow.NKashiInputKbnName3 = tanRow.NKashiInputKbnName
            newRow.NKashiZeiritsuReplaceName = tanRow.NKashiZeiritsuKbnName

            newRow.NKashiSeikyuKbnName = If((From k In SeikyuKbnData Where k.SeikyuKbn = newRow.KashiSeikyuKbn Select k).FirstOrDefault(), New ZaiFwSeikyuKbnData).MasterHyojiName
            newRow.NShohizeiKingaku = tanRow.NShohizeiKingaku

            newRow.NTokureiName = tanRow.NTokureiName

            newRow.NIsZeigakuOverWrite = tanRow.NIsZeigakuOverWrite
            newRow.NIsZeigakuDenpyoOmit = tanRow.NIsZeigakuDenpyoOmit

            ' Amounts are adjusted only when a side reported True and the row's tax amount is not
            ' flagged as overwritten.
            If inyoFlg AndAlso Not newRow.IsZeigakuOverWrite Then
                Dim karikataSeikyu As ZaiFwSeikyuKbnData = (From st In SeikyuKbnData Where st.SeikyuKbn = newRow.KariSeikyuKbn).FirstOrDefault
                Dim kashigataSeikyu As ZaiFwSeikyuKbnData = (From st In SeikyuKbnData Where st.SeikyuKbn = newRow.KashiSeikyuKbn).FirstOrDefault

                Dim isOverWrited As Boolean = False

                ' The tax is folded into Kingaku when either source input code is "1" and either
                ' side's master has ControlKbn "2". Example: Kingaku 1000 and ShohizeiKingaku 100
                ' give 1100 before the split call.
                If tanRow.KariInputKbn = "1" OrElse tanRow.KashiInputKbn = "1" Then
                    If karikataSeikyu.ControlKbn = "2" OrElse kashigataSeikyu.ControlKbn = "2" Then
                        newRow.Kingaku = newRow.Kingaku + tanRow.ShohizeiKingaku
                        isOverWrited = True
                    End If
                End If

                ' When the result's BunriKbn is set, row 1 of the result's journal table becomes
                ' the tax amount. Row 0 replaces Kingaku only if the tax was folded in above, so
                ' the 1100 from the example is replaced by row 0's Kingaku.
                Dim result As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(True, newRow)

                If result.BunriKbn Then
                    If isOverWrited = True Then newRow.Kingaku = result.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku
                    newRow.ShohizeiKingaku = result.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                End If

            End If

            ' Every source row produces exactly one detail row, whether or not amounts were
            ' adjusted.
            TmpJishoMeisaiView.V_ZaiShiwakeJishoMeisai.AddV_ZaiShiwakeJishoMeisaiRow(newRow)

            n += 1
        Next

    End Sub

    ''' <summary>
    ''' 引用データの請求区分を適正な設定にして取り込みを行う
    ''' </summary>
    ''' <param name="isKarikata">True:借方 False:貸方</param>
    ''' <param name="row">設定先の明細行</param>
    ''' <param name="seikyuKbn">引用データの請求区分</param>
    ''' <remarks></remarks>
    Private Function InyoSeikyuKbnCheckToSet(isKarikata As Boolean, ByRef row As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow, seikyuKbn As String) As Boolean
        ' Resolution runs in stages and the first stage that decides returns. If the voucher's own
        ' code exists in SeikyuKbnData, it is copied and the result is whether that master's
        ' ControlKbn is "2". Otherwise the tax code master decides. After that the code is mapped
        ' through SeikyuDataMaster, and finally the transitional dates are checked.
        Dim targetMaster As ZaiFwSeikyuKbnData
        targetMaster = (From st In SeikyuKbnData Where st.SeikyuKbn = seikyuKbn).FirstOrDefault
        If targetMaster IsNot Nothing Then
            If isKarikata Then
                row.NKariSeikyuKbn = targetMaster.SeikyuKbn
            Else
                row.NKashiSeikyuKbn = targetMaster.SeikyuKbn
            End If

            Return targetMaster.ControlKbn = "2"
        End If

        Dim seikyuKamokuKbn As ZaiFwSeikyuKbnData
        ' The side's tax code comes from the row, not the voucher, which is why the caller sets
        ' the tax fields before calling.
        Dim wKazeiKbn As Object = If(isKarikata, row.KariKazeiKbn, row.KashiKazeiKbn)

        Dim fwkKazeiRow As ZaiFwKazeiKbnData = (From kz In FwkKazeiData Where kz.KazeiKbn = CInt(wKazeiKbn)).FirstOrDefault
        '課税区分マスタで請求が有効でない場合は請求対象外にする
        If fwkKazeiRow Is Nothing OrElse fwkKazeiRow.SeikyuYukoKbn <> "1" Then
            If isKarikata Then
                row.NKariSeikyuKbn = "2"
            Else
                row.NKashiSeikyuKbn = "2"
            End If
            Return False
        End If

        ' The key is the tax code turned into a string, so a KazeiKbn of 5 matches a
        ' SeikyuDataMaster row whose SeikyuKbn is "5". The match stays in seikyuKamokuKbn for the
        ' date checks below even when no SeikyuKbnData entry follows.
        seikyuKamokuKbn = (From row1 In SeikyuDataMaster Where row1.SeikyuKbn = CStr(wKazeiKbn) Select row1).FirstOrDefault

        If seikyuKamokuKbn IsNot Nothing Then
            '上記、課税区分を請求区分に移し変えられる場合
            Dim targetKbn As ZaiFwSeikyuKbnData
            ' A mapped code is used only if it also exists in SeikyuKbnData. The return value
            ' again reports whether that entry's ControlKbn is "2".
            targetKbn = (From st In SeikyuKbnData Where st.SeikyuKbn = seikyuKamokuKbn.SeikyuKbn).FirstOrDefault
            If targetKbn IsNot Nothing Then
                If isKarikata Then
                    row.NKariSeikyuKbn = targetKbn.SeikyuKbn
                Else
                    row.NKashiSeikyuKbn = targetKbn.SeikyuKbn
                End If
                Return targetKbn.ControlKbn = "2"
            End If
        End If

        '経過措置の終了日が有効日より前の場合、制御区分によって区分を初期化する
        If ToKeikasochi < ValidDate Then
            ' Applies when ToKeikasochi is earlier than ValidDate and the mapped master has
            ' ControlKbn "2" or "3". That side's input code, rate code and tax code are reset to
            ' "0", "0" and 0, and its request code to "2". Returning True also sends the caller
            ' into the tax adjustment branch.
            If seikyuKamokuKbn IsNot Nothing Then
                If seikyuKamokuKbn.ControlKbn = "2" OrElse seikyuKamokuKbn.ControlKbn = "3" Then
                    If isKarikata Then
                        row.NKariInputKbn = "0"
                        row.NKariZeiritsuKbn = "0"
                        row.NKariKazeiKbn = 0
                        row.NKariSeikyuKbn = "2"
                    Else
                        row.NKashiInputKbn = "0"
                        row.NKashiZeiritsuKbn = "0"
                        row.NKashiKazeiKbn = 0
                        row.NKashiSeikyuKbn = "2"
                    End If
                    Return True
                End If
            End If
        End If

        ' Both branches write "1" to the side's request code, so every path that reaches this
        ' point ends with code "1" and returns True.
        If FromKeikasochi > ValidDate AndAlso seikyuKamokuKbn IsNot Nothing Then
            If isKarikata Then
                row.NKariSeikyuKbn = "1"
            Else
                row.NKashiSeikyuKbn = "1"
            End If
        Else
            If isKarikata Then
                row.NKariSeikyuKbn = "1"
            Else
                row.NKashiSeikyuKbn = "1"
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' 単一伝票を仕訳明細にインポートします
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ImportTannitsuToJishoMeisai()
        ' The method does nothing unless ConvertTannitsuToJishoMeisai has just built the temporary
        ' view.
        If TmpJishoMeisaiView Is Nothing Then Exit Sub

        Dim row As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow

        For Each row In TmpJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Rows
            ' Each row takes the current KanriJishoID and the next KanriMeisaiID, so imported
            ' details continue the existing numbering. Example: with KanriMeisaiID at 4 and three
            ' rows, they get 4, 5 and 6, and the counter ends at 7.
            row.JishoID = KanriJishoID
            row.MeisaiID = KanriMeisaiID

            ' DataTable.ImportRow copies the row into the target table, which is what allows the
            ' temporary view to be disposed below.
            ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.ImportRow(row)
            KanriMeisaiID += 1
        Next

        ' The modified flag is only ever raised here, never cleared, and only when at least one
        ' row was imported.
        If 0 < TmpJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count Then isMeisaiModified = True

        ' 明細金額の編集に自動計算が入るため、コピー直後だけ入力画面のデータに画面入力データのバックアップをする処理

        If TransitionKbn AndAlso JishoID = 0 Then
            ' The copy is taken after renumbering, so TannitsuMeisaiView holds the same JishoID
            ' and MeisaiID values as the imported rows.
            TannitsuMeisaiView = CType(TmpJishoMeisaiView.Copy, VZaiShiwakeJishoMeisaiData)
        End If

        ' Clearing the reference makes a repeated call without a new conversion exit at the guard
        ' instead of importing the same rows twice.
        TmpJishoMeisaiView.Dispose()
        TmpJishoMeisaiView = Nothing

    End Sub

#End Region

#Region "判断"

    ''' <summary>
    ''' 入力エリアに未確定の入力がないか判定する
    ''' </summary>
    ''' <returns>True:未確定の入力なし False:未確定の入力あり</returns>
    ''' <remarks></remarks>
    Private Function IsDecisionDenpyo() As Boolean

        ' With no current voucher, any value in one of the listed debit, credit, amount or tekiyo
        ' controls counts as unconfirmed input. If all of them are empty, or a current voucher
        ' exists, the result depends on the input area not being in the Modified state.
        If CurrentShiwakeDenpyo Is Nothing AndAlso
           Not (uclKariKamokuCode.DBValue Is DBNull.Value AndAlso
           uclKariHojoCode.DBValue Is DBNull.Value AndAlso
           uclKariBumonCode.DBValue Is DBNull.Value AndAlso
           uclKariInputKbn.DBValue Is DBNull.Value AndAlso
           uclKariZeiritsuKbn.DBValue Is DBNull.Value AndAlso
           uclKariKazeiKbn.DBValue Is DBNull.Value AndAlso
           uclKashiKamokuCode.DBValue Is DBNull.Value AndAlso
           uclKashiHojoCode.DBValue Is DBNull.Value AndAlso
           uclKashiBumonCode.DBValue Is DBNull.Value AndAlso
           uclKashiInputKbn.DBValue Is DBNull.Value AndAlso
           uclKashiZeiritsuKbn.DBValue Is DBNull.Value AndAlso
           uclKashiKazeiKbn.DBValue Is DBNull.Value AndAlso
           txtKingaku.DBValue Is DBNull.Value AndAlso
           uclTekiyo.DBValue Is DBNull.Value) Then
            Return False
        End If

        Return IsInputAreaModifiedState() <> ModifiedStateType.Modified

    End Function

#End Region

#Region "消費税設定処理"

    ''' <summary>
    ''' 消費税区分が課税の場合、消費税区分のデフォルト設定を行います
    ''' 元区分が課税の場合のみ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub SetShohizeiKbnDefaultSettei(sender As Object)

        ' Acts only when the input code was "1" or "2" before the edit and the sending editor now
        ' holds "0". sender must be a ZaiFwSwInputKbnTextEditor or DirectCast throws. That side's
        ' rate, tax and request codes become "0", 0 and "2". The tekiyo is then updated with the
        ' changed side's tax code passed first.
        If "1".Equals(beforeInputKbn) OrElse "2".Equals(beforeInputKbn) Then
            If "0".Equals(DirectCast(sender, ZaiFwSwInputKbnTextEditor).DBValue) Then
                If sender Is uclKariInputKbn Then
                    uclKariZeiritsuKbn.DBValue = "0"
                    uclKariKazeiKbn.DBValue = 0
                    uclKariSeikyuKbn.DBValue = "2"
                    AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKariKazeiKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue))
                Else
                    uclKashiZeiritsuKbn.DBValue = "0"
                    uclKashiKazeiKbn.DBValue = 0
                    uclKashiSeikyuKbn.DBValue = "2"
                    AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 消費税欄のTabStopをチェックし、Enable判定を行います
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <returns>Enable状態を返す</returns>
    ''' <remarks></remarks>
    Private Function IsShohizeiTabStop(ByVal sender As Object, Optional ByVal isSkip As Boolean = False) As Boolean


        Dim result As Boolean = False

        Dim inputKbn As Object
        Dim kazeiKbn As Integer

        ' Any of the four debit tax controls selects the debit side. Every other sender, including
        ' unknown controls, is treated as the credit side.
        If sender Is uclKariInputKbn OrElse sender Is uclKariZeiritsuKbn OrElse sender Is uclKariKazeiKbn OrElse sender Is uclKariSeikyuKbn Then
            inputKbn = uclKariInputKbn.DBValue
            kazeiKbn = NullReplace.NInt(uclKariKazeiKbn.DBValue)
        Else
            inputKbn = uclKashiInputKbn.DBValue
            kazeiKbn = NullReplace.NInt(uclKashiKazeiKbn.DBValue)
        End If

        ' In edit mode, a side with a non-null input code keeps all its tax fields enabled. isSkip
        ' True bypasses this shortcut so the per-control flags decide.
        If isSkip = False AndAlso CurrentInputAreaMode = InputAreaMode.Edit AndAlso inputKbn IsNot DBNull.Value Then

            result = True
        Else
            Dim tabStop As Boolean = False

            If sender Is uclKariKazeiKbn Then
                tabStop = Me.tabStopKariKazeiKbn

            ElseIf sender Is uclKariZeiritsuKbn Then
                tabStop = Me.tabStopKariZeiritsuKbn

            ElseIf sender Is uclKariSeikyuKbn Then
                tabStop = Me.tabStopKariSeikyuKbn

            ElseIf sender Is uclKashiKazeiKbn Then
                tabStop = Me.tabStopKashiKazeiKbn

            ElseIf sender Is uclKashiZeiritsuKbn Then
                tabStop = Me.tabStopKashiZeiritsuKbn

            ElseIf sender Is uclKashiSeikyuKbn Then
                tabStop = Me.tabStopKashiSeikyuKbn
            End If

            ' A field is skipped only when its tab stop flag is False and focus is moving forward.
            ' Moving backward always enables it, and so does an unmatched sender unless the move
            ' is forward.
            If tabStop = False AndAlso Me.isForwardTabMove Then
                result = False
            Else
                result = True
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' 消費税範囲の次のフォーカスを返します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <returns>次のTabStopのコントロールを返す</returns>
    ''' <remarks></remarks>
    Private Function GetNextShohizei(ByVal sender As Object) As System.Windows.Forms.Control

        ' The chain runs input code, then rate code, then tax code, and the control returned sits
        ' just before the first enabled field. If the rate code is enabled the input code itself
        ' is returned, and if only the tax code is enabled the rate code is returned. If neither
        ' is enabled the tax code is returned with tabStopShohizeiKbn False. Any sender other than
        ' uclKariInputKbn walks the credit chain.
        If sender Is uclKariInputKbn Then
            If IsShohizeiTabStop(uclKariZeiritsuKbn, True) Then
                tabStopShohizeiKbn = True
                Return uclKariInputKbn

            ElseIf IsShohizeiTabStop(uclKariKazeiKbn, True) Then
                tabStopShohizeiKbn = True
                Return uclKariZeiritsuKbn

            Else
                tabStopShohizeiKbn = False
                Return uclKariKazeiKbn
            End If
        Else

            If IsShohizeiTabStop(uclKashiZeiritsuKbn, True) Then
                tabStopShohizeiKbn = True
                Return uclKashiInputKbn

            ElseIf IsShohizeiTabStop(uclKashiKazeiKbn, True) Then
                tabStopShohizeiKbn = True
                Return uclKashiZeiritsuKbn

            Else
                tabStopShohizeiKbn = False
                Return uclKashiKazeiKbn
            End If
        End If
    End Function

    ''' <summary>
    ''' キー入力イベントから消費税区分を設定する処理です
    ''' 各区分からの設定
    ''' </summary>
    ''' <param name="kariKashiKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetShohizeiKbn(ByVal kariKashiKbn As Boolean)

        '消費税を使用するか？
        If IsUseShohizei Then

            ' kariKashiKbn False applies the debit defaults and True the credit defaults. The
            ' defaults and the tekiyo update come first, so the tab stops, amount area and tax
            ' calculation all see the new codes. Nothing runs when IsUseShohizei is False.
            If Not kariKashiKbn Then
                SetKariDefultShohizeiKbn(CodeUpdateKbn.Bumon)
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKariKazeiKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue))
            Else
                SetKashiDefultShohizeiKbn(CodeUpdateKbn.Bumon)
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))
            End If

            SetShohizeiTabStopKbn()
            KingakuAreaControl(True)
            '消費税額を計算します
            CalcShohizeigaku()
        End If
    End Sub

    ''' <summary>
    ''' [勘定科目][部門ガイド]で部門ガイドを使用するかしないかを判断する
    ''' </summary>
    ''' <param name="uclKamokuCode">勘定科目</param>
    ''' <param name="uclBumonCode">部門</param>
    ''' <remarks></remarks>
    Protected Sub SetBumonDisplayMode(uclKamokuCode As Fw.UI.ZaiFwSwKamokuIDTextEditor, uclBumonCode As Fw.UI.ZaiFwSwBumonIDTextEditor)

        ' The mode comes from the account's BumonShiyoKbn and ProjectShiyoKbn together with the
        ' form's department and project flags. When no case matches, DisplayMode keeps its
        ' previous value. Example: with both form flags on and an account that uses only projects,
        ' the mode becomes ProjectOnly.
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKamokuCode.GetSelectRow

        If Me.IsUseBumon AndAlso Me.IsUseProject Then
            If kamokuRow.BumonShiyoKbn AndAlso kamokuRow.ProjectShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.BumonProject
            Else
                If kamokuRow.BumonShiyoKbn Then
                    uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.BumonOnly
                ElseIf kamokuRow.ProjectShiyoKbn Then
                    uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.ProjectOnly
                End If
            End If

        ElseIf Me.IsUseBumon AndAlso Not Me.IsUseProject Then
            If kamokuRow.BumonShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.BumonOnly
            End If
        Else
            ' Reached when IsUseBumon is off. Project mode is set only if projects are in use and
            ' the account uses them.
            If IsUseProject AndAlso kamokuRow.ProjectShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.ProjectOnly
            End If
        End If

    End Sub

    ''' <summary>
    ''' 勘定科目コードが変更された際に部門コードの判定が必要な場合は部門コードをコピーする
    ''' </summary>
    ''' <param name="uclBumonCode">部門コード</param>
    ''' <param name="preKamokuNaibuID">変更前の勘定科目内部ID</param>
    ''' <param name="preBumonCode">変更前の部門コード</param>
    ''' <remarks></remarks>
    Protected Sub CopyBumonCode(uclBumonCode As Fw.UI.ZaiFwSwBumonIDTextEditor, preKamokuNaibuID As Integer, preBumonCode As Object)

        ' The current code is kept so it can be restored if the copied code does not resolve.
        Dim tmpBumonCode As Object = uclBumonCode.DBValue
        Dim preKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        preKamokuRow = KamokuGuide.GetSelectRow(preKamokuNaibuID)

        ' The previous code is carried over only if the previous account used departments or
        ' projects.
        If preKamokuRow IsNot Nothing AndAlso (preKamokuRow.BumonShiyoKbn OrElse preKamokuRow.ProjectShiyoKbn) Then
            uclBumonCode.DBValue = preBumonCode
        End If

        ' A result of -1 means the code now in the box does not resolve. The value held before the
        ' copy is put back, so a copy that does not fit the new account is undone.
        If uclBumonCode.GetBumonNaibuID() = -1 Then
            uclBumonCode.DBValue = tmpBumonCode
        End If
    End Sub

#End Region

End Class
