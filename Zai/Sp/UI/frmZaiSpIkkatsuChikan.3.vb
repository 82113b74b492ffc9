' Narrows the bulk-replace screen's journal-entry results to the entries the From filter fields
' select, checks that the From/To filter fields are filled consistently, and stops a replace that
' touches a confirmed month. IsExistChikanDenpyo builds a DataTable.Select filter over the
' in-memory ChikanInfo table and copies the matching rows into the shared chikanTaishoDenpyo
' dataset. Both confirmed-month checks read chikanTaishoDenpyo, so they depend on
' IsExistChikanDenpyo having filled it first. The before check tests each entry's current date,
' and the after check tests the date the To fields would give it. Every failure closes the
' progress display, flags a field, shows a message and moves focus there.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiSpIkkatsuChikan
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase
    Implements IZaiFwBaseDataInterface

#Region "一括置換対象伝票情報の有無"

    ''' <summary>
    ''' 一括置換対象伝票の有無
    ''' </summary>
    ''' <returns>True：レコードあり</returns>
    Private Function IsExistChikanDenpyo() As Boolean

        ' Each fragment starts with " AND " so it can follow the JimushoID clause in any
        ' combination. A fragment whose filter is empty is never assigned and stays Nothing, which
        ' String.Format renders as empty text, so it drops out of the final filter.
        Dim strSqlBumon As String
        Dim strSqlDenpyoDate As String = String.Empty
        Dim strSqlKamokuID As String
        Dim strSqlKingaku As String
        Dim strSqlTekiyo As String
        Dim strSqlKazeiKbn As String
        Dim strSqlZeiritsu As String
        Dim strSqlKessanKbn As String
        Dim sqlWhere As String
        Dim tsukisuCalcLogicGW As ZaiFwTsukisuCalcLogicGW

        ' The month field decides the date path: month alone, month plus day, or day alone. With
        ' neither filled, strSqlDenpyoDate stays empty and no date condition is applied.
        If txtFromMonth.DBValue IsNot DBNull.Value Then
            If txtFromDay.DBValue Is DBNull.Value Then
                Dim serials As ArrayList = New ArrayList()
                ' Rows whose KessanKbn is "2" count as month 13 (KessanTsuki), so a month filter
                ' of 13 picks only those rows. Any other month is compared with the calendar month
                ' of the entry date. The test runs here in code because DataTable.Select
                ' expressions have no month function; the result is passed on as a SerialNumber IN
                ' list.
                For Each rows As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In ChikanInfo.C_ZaiShiwakeSearchKekkaInfo
                    If rows.KessanKbn.Equals("2") Then
                        ' A closing-class row is added only when the entered month equals
                        ' KessanTsuki, whatever its actual entry date is. Its calendar month is
                        ' never compared.
                        If KessanTsuki = CDec(txtFromMonth.CalculateValue) Then
                            serials.Add(rows.SerialNumber.ToString)
                        End If
                    Else
                        ' The year is ignored. For example, a month of 4 picks every non-closing
                        ' row dated in April. A month of 13 matches no row here, because calendar
                        ' months only run to 12.
                        If rows.DenpyoDate.Month = CDec(txtFromMonth.CalculateValue) Then
                            serials.Add(rows.SerialNumber.ToString)
                        End If
                    End If
                Next

                ' 一件も該当しなければ 何もしない
                If serials.Count = 0 Then
                    ' Every error exit follows the same order: close progress, mark the field,
                    ' show the message, clear the mark, focus the field. Returning False tells the
                    ' caller to stop before any replace runs.
                    CloseProgress()
                    txtFromMonth.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData", _
                                                    "", "", "", "", "", "")
                    txtFromMonth.ClearError()
                    txtFromMonth.Focus()
                    Return False
                Else
                    'serial number in list取得
                    strSqlDenpyoDate = String.Format(" AND SerialNumber IN ({0})", String.Join(",", serials.ToArray(GetType(String))))
                End If
                ' The list is only needed to build the IN clause. It is dropped once the fragment
                ' text exists.
                serials = Nothing

            Else
                ' With both month and day, the pair is converted through the period logic into one
                ' entry date, so only that exact date matches.
                Dim currentMonth As Integer = CInt(txtFromMonth.Text)
                ' DBValue was checked above, but the numbers here come from the Text of both
                ' fields through CInt.
                Dim currentDay As Integer = CInt(txtFromDay.Text)
                tsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
                ' The month and day are turned into a full date with the office's period class
                ' KiKbn. Only an exact match on that date survives the filter.
                Dim denpyoDate As Date = tsukisuCalcLogicGW.ConvertGappiToNengetsuDBLess(UserContext, KiKbn, currentMonth, currentDay, currentMonth)
                ' The converted date is embedded as quoted text and compared with the DenpyoDate
                ' column.
                strSqlDenpyoDate = String.Format(" AND DenpyoDate ='{0}'", denpyoDate)
            End If
        ElseIf txtFromDay.DBValue IsNot DBNull.Value Then
            ' Day only: matches that calendar day in any month. Closing-class rows get no special
            ' treatment on this path.
            Dim serials As ArrayList = New ArrayList()
            For Each rows As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In ChikanInfo.C_ZaiShiwakeSearchKekkaInfo
                ' Example: a day of 31 matches only entries in months that have a 31st. A day of
                ' 15 matches the 15th of every month present in ChikanInfo.
                If rows.DenpyoDate.Day = CDec(txtFromDay.CalculateValue) Then
                    serials.Add(rows.SerialNumber.ToString)
                End If
            Next

            ' 一件も該当しなければ 何もしない
            If serials.Count = 0 Then
                ' This is the same error sequence as the month path, but the day field is flagged
                ' and focused.
                CloseProgress()
                txtFromDay.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData", _
                                                "", "", "", "", "", "")
                txtFromDay.ClearError()
                txtFromDay.Focus()
                Return False
            Else
                'serial number in list取得
                strSqlDenpyoDate = String.Format(" AND SerialNumber IN ({0})", String.Join(",", serials.ToArray(GetType(String))))
            End If
            serials = Nothing
        End If
        ' The gateway is only created on the month-and-day path. Clearing it here covers every
        ' path.
        tsukisuCalcLogicGW = Nothing

        '科目)_2009/10/13_行政対応依頼書_No.22_Add_ここから_________________________________
        If Not uclFromKamokuHojoCode.KamokuCode.Equals(-1) AndAlso Not IsEmptyText(uclFromKamokuHojoCode.HojoCode) Then
            strSqlKamokuID = String.Format(" AND ((KariKamokuNaibuID = {0} AND KariHojoNaibuID = {1})" & _
                                            " OR (KashiKamokuNaibuID = {0} AND KashiHojoNaibuID = {1}))" _
                                            , uclFromKamokuHojoCode.GetKamokuNaibuID _
                                            , uclFromKamokuHojoCode.GetHojoNaibuID)

        ElseIf Not uclFromKamokuHojoCode.KamokuCode.Equals(-1) AndAlso IsEmptyText(uclFromKamokuHojoCode.HojoCode) Then
            ' Without a subaccount, the account matches on either side and any subaccount is
            ' accepted.
            strSqlKamokuID = String.Format(" AND (KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0})" _
                                           , uclFromKamokuHojoCode.GetKamokuNaibuID)
        End If
        '科目)_2009/10/13_行政対応依頼書_No.22_Add_ここまで_________________________________
        If uclFromBumonCode.DBValue IsNot DBNull.Value Then
            ' Department, tax class and tax rate each match when either the debit or the credit
            ' side has the value.
            strSqlBumon = String.Format(" AND (KariBumonNaibuID = {0} OR KashiBumonNaibuID = {0})", uclFromBumonCode.GetBumonNaibuID)
        End If

        If txtFromKingaku.DBValue IsNot DBNull.Value Then
            ' Amount is an exact match. Only the From fields take part in the selection; the To
            ' fields are not read here.
            strSqlKingaku = String.Format(" AND Kingaku = {0}", txtFromKingaku.Value)
        End If

        If txtFromTekiyo.DBValue IsNot DBNull.Value Then
            ' Description is a contains match. Quotes in the text go through EscapeQ before the
            ' text is embedded in the filter string.
            strSqlTekiyo = String.Format(" AND Tekiyo LIKE '%{0}%'", Framework.Library.Strings.EscapeQ(txtFromTekiyo.Text, True))
        End If

        If uclFromKazeiKbn.Value IsNot Nothing Then
            ' This condition tests Value against Nothing. IsUninputCheck tests the same editor's
            ' DBValue against DBNull.
            strSqlKazeiKbn = String.Format(" AND (KariKazeiKbn = {0} OR KashiKazeiKbn = {0})", uclFromKazeiKbn.Value)
        End If

        '税率区分)_2009/10/13_行政対応依頼書_No.22_Update_ここから_________________________________
        If Not IsEmptyText(uclFromZeiritsuKbn.Text) Then
            ' The filter uses the ZeiritsuKbn of the entry chosen in the rate editor, not the
            ' editor's text.
            strSqlZeiritsu = String.Format(" AND (KariZeiritsuKbn = {0} OR KashiZeiritsuKbn = {0})", uclFromZeiritsuKbn.GetZeiRitsuList.ZeiritsuKbn)
        End If
        '税率区分)_2009/10/13_行政対応依頼書_No.22_Update_ここまで_________________________________

        strSqlKessanKbn = String.Empty
        ' An explicit closing class in the filter wins. Otherwise a month of 13 adds KessanKbn =
        ' '2'. This matters when a day is also given: the date branch above then matches by
        ' converted date alone, and this clause is what keeps the match to closing entries.
        If txtFromKessanKbn.DBValue IsNot DBNull.Value Then
            ' KessanKbn is quoted here and in the closing-month clause below, so the column is
            ' compared as text, like the "2" checks in the loops.
            strSqlKessanKbn = String.Format(" AND KessanKbn = '{0}'", txtFromKessanKbn.DBValue)
        ElseIf txtFromMonth.DBValue IsNot DBNull.Value AndAlso txtFromMonth.CalculateValue = KessanTsuki Then
            strSqlKessanKbn = String.Format(" AND KessanKbn = '{0}'", "2")
        End If


        'SQL文字列の結合
        sqlWhere = String.Format("JimushoID = '{0}' ", UserContext.JimushoID)

        'SQLの実行
        chikanTaishoDenpyo = New CZaiShiwakeSearchKekkaInfoData
        ' This filters the in-memory ChikanInfo table with DataTable.Select; no database is
        ' queried here.
        Dim slctChikanTaishoDenpyo As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow() = _
        CType(ChikanInfo.C_ZaiShiwakeSearchKekkaInfo.Select(String.Format("{0}{1}{2}{3}{4}{5}{6}{7}{8}" _
            , sqlWhere, strSqlDenpyoDate, strSqlKamokuID, strSqlBumon, strSqlKingaku, strSqlTekiyo, strSqlKazeiKbn, strSqlZeiritsu, strSqlKessanKbn)),  _
            CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow())

        ' ImportRow copies the selected rows into a fresh dataset. The later confirmed-month
        ' checks then see only the selected entries, and ChikanInfo keeps its rows.
        For Each insertDenpyoData As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In slctChikanTaishoDenpyo
            ' Select returns rows that still belong to ChikanInfo. Importing copies them into the
            ' new dataset's table of the same type.
            chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.ImportRow(insertDenpyoData)
        Next

        ' This count can be zero even when the date path found serial numbers, because the other
        ' fragments narrow the selection further.
        Dim cnt As Integer = chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows.Count
        ' The no-data message always focuses the From month, whichever filters were used.
        If cnt.Equals(0) Then
            CloseProgress()
            txtFromMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData", _
                                            "", "", "", "", "", "")
            txtFromMonth.ClearError()
            txtFromMonth.Focus()
            Return False
        End If

        ' True guarantees that chikanTaishoDenpyo holds at least one row for the checks that
        ' follow.
        Return True
    End Function

#End Region

#Region "未入力入力チェック"
    ''' <summary>
    ''' 未入力入力チェック
    ''' </summary>
    ''' <returns>True：エラーあり</returns>
    Private Function IsUninputCheck() As Boolean
        '日付範囲
        If txtFromMonth.DBValue Is DBNull.Value AndAlso txtToMonth.DBValue IsNot DBNull.Value Then
            ' Each range pair is rejected when exactly one side is filled. The first pair that
            ' fails decides which field gets focus, so the order of these checks sets the order of
            ' the messages.
            CloseProgress()
            txtFromMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtFromMonth.ClearError()
            txtFromMonth.Focus()
            Return True
        End If

        If txtToMonth.DBValue Is DBNull.Value AndAlso txtFromMonth.DBValue IsNot DBNull.Value Then
            CloseProgress()
            txtToMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtToMonth.ClearError()
            txtToMonth.Focus()
            Return True
        End If

        If txtFromDay.DBValue Is DBNull.Value AndAlso txtToDay.DBValue IsNot DBNull.Value Then
            CloseProgress()
            txtFromDay.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtFromDay.ClearError()
            txtFromDay.Focus()
            Return True
        End If

        If txtToDay.DBValue Is DBNull.Value AndAlso txtFromDay.DBValue IsNot DBNull.Value Then
            CloseProgress()
            txtToDay.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtToDay.ClearError()
            txtToDay.Focus()
            Return True
        End If

        '科目)_2009/10/13_行政対応依頼書_No.22_Update_ここから_________________________________
        If uclFromKamokuHojoCode.KamokuCode.Equals(-1) Then
            ' For accounts, emptiness is KamokuCode = -1 rather than DBNull.
            If Not uclToKamokuHojoCode.KamokuCode.Equals(-1) Then
                CloseProgress()
                uclFromKamokuHojoCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                                "", "", "", "", "", "")
                uclFromKamokuHojoCode.ClearError()
                uclFromKamokuHojoCode.Focus()
                Return True
            End If
        End If
        '科目)_2009/10/13_行政対応依頼書_No.22_Update_ここまで_________________________________
        ' 諸口科目の場合
        If kamokuListShokuchi IsNot Nothing AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", _
            uclFromKamokuHojoCode.GetKamokuNaibuID)).Length Then
            ' When the From account is one of the accounts in kamokuListShokuchi, the To account
            ' must be the account held in kamokuFukugoKanjoNaibuID. Any other target gives
            ' Zai_Err_ShokuchiChikan. This check runs even when the From account is empty, using
            ' whatever internal ID the editor reports.
            If Not uclToKamokuHojoCode.GetKamokuNaibuID.Equals(kamokuFukugoKanjoNaibuID) Then
                CloseProgress()
                uclFromKamokuHojoCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShokuchiChikan", _
                                                "", "", "", "", "", "")
                uclFromKamokuHojoCode.ClearError()
                uclFromKamokuHojoCode.Focus()
                Return True
            End If
        End If

        '科目)_2009/10/13_行政対応依頼書_No.22_Update_ここから_________________________________
        If uclToKamokuHojoCode.KamokuCode.Equals(-1) Then
            ' This mirrors the From check above, with the To editor flagged when only the From
            ' account is chosen.
            If Not uclFromKamokuHojoCode.KamokuCode.Equals(-1) Then
                CloseProgress()
                uclToKamokuHojoCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                                "", "", "", "", "", "")
                uclToKamokuHojoCode.ClearError()
                uclToKamokuHojoCode.Focus()
                Return True
            End If
        End If
        '科目)_2009/10/13_行政対応依頼書_No.22_Update_ここまで_________________________________
        ' 諸口科目の場合
        If kamokuListShokuchi IsNot Nothing AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", _
            uclToKamokuHojoCode.GetKamokuNaibuID)).Length Then
            ' This is the mirror rule. A To account in kamokuListShokuchi requires the From
            ' account to be the kamokuFukugoKanjoNaibuID account.
            If Not uclFromKamokuHojoCode.GetKamokuNaibuID.Equals(kamokuFukugoKanjoNaibuID) Then
                CloseProgress()
                uclToKamokuHojoCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShokuchiChikan", _
                                                "", "", "", "", "", "")
                uclToKamokuHojoCode.ClearError()
                uclToKamokuHojoCode.Focus()
                Return True
            End If
        End If


        ' The department pair is checked only when both editors are enabled, so disabled
        ' department fields may stay empty.
        If uclFromBumonCode.Enabled AndAlso uclToBumonCode.Enabled Then
            ' With both department editors enabled, a department must be given on both sides or on
            ' neither.
            If uclFromBumonCode.DBValue Is DBNull.Value AndAlso uclToBumonCode.DBValue IsNot DBNull.Value Then
                CloseProgress()
                uclFromBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                                "", "", "", "", "", "")
                uclFromBumonCode.ClearError()
                uclFromBumonCode.Focus()
                Return True
            End If

            If uclToBumonCode.DBValue Is DBNull.Value AndAlso uclFromBumonCode.DBValue IsNot DBNull.Value Then
                CloseProgress()
                uclToBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                                "", "", "", "", "", "")
                uclToBumonCode.ClearError()
                uclToBumonCode.Focus()
                Return True
            End If
        End If

        ' The amount pair follows the same both-or-neither rule.
        If txtFromKingaku.DBValue Is DBNull.Value AndAlso txtToKingaku.DBValue IsNot DBNull.Value Then
            CloseProgress()
            txtFromKingaku.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtFromKingaku.ClearError()
            txtFromKingaku.Focus()
            Return True
        End If

        If txtToKingaku.DBValue Is DBNull.Value AndAlso txtFromKingaku.DBValue IsNot DBNull.Value Then
            CloseProgress()
            txtToKingaku.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtToKingaku.ClearError()
            txtToKingaku.Focus()
            Return True
        End If

        ' Only a To description without a From is rejected; a From description with an empty To
        ' passes.
        If txtFromTekiyo.DBValue Is DBNull.Value AndAlso txtToTekiyo.DBValue IsNot DBNull.Value Then
            CloseProgress()
            txtFromTekiyo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtFromTekiyo.ClearError()
            txtFromTekiyo.Focus()
            Return True
        End If

        ' The tax-class pair is judged by DBValue.
        If uclFromKazeiKbn.DBValue Is DBNull.Value AndAlso uclToKazeiKbn.DBValue IsNot DBNull.Value Then
            CloseProgress()
            uclFromKazeiKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            uclFromKazeiKbn.ClearError()
            uclFromKazeiKbn.Focus()
            Return True
        End If

        If uclToKazeiKbn.DBValue Is DBNull.Value AndAlso uclFromKazeiKbn.DBValue IsNot DBNull.Value Then
            CloseProgress()
            uclToKazeiKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            uclToKazeiKbn.ClearError()
            uclToKazeiKbn.Focus()
            Return True
        End If

        '税率区分)_2009/10/13_行政対応依頼書_No.22_Update_ここから_________________________________
        If IsEmptyText(uclFromZeiritsuKbn.Text) AndAlso Not IsEmptyText(uclToZeiritsuKbn.Text) Then
            ' The tax-rate pair is judged by empty text, matching the way the rate filter reads
            ' the editor.
            CloseProgress()
            uclFromZeiritsuKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            uclFromZeiritsuKbn.ClearError()
            uclFromZeiritsuKbn.Focus()
            Return True
        End If

        If IsEmptyText(uclToZeiritsuKbn.Text) AndAlso Not IsEmptyText(uclFromZeiritsuKbn.Text) Then
            CloseProgress()
            uclToZeiritsuKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            uclToZeiritsuKbn.ClearError()
            uclToZeiritsuKbn.Focus()
            Return True
        End If
        '税率区分)_2009/10/13_行政対応依頼書_No.22_Update_ここまで_________________________________

        If txtFromKessanKbn.DBValue Is DBNull.Value AndAlso txtToKessanKbn.DBValue IsNot DBNull.Value Then
            ' The closing-class pair follows the same both-or-neither rule.
            CloseProgress()
            txtFromKessanKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtFromKessanKbn.ClearError()
            txtFromKessanKbn.Focus()
            Return True
        End If

        If txtToKessanKbn.DBValue Is DBNull.Value AndAlso txtFromKessanKbn.DBValue IsNot DBNull.Value Then
            CloseProgress()
            txtToKessanKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                            "", "", "", "", "", "")
            txtToKessanKbn.ClearError()
            txtToKessanKbn.Focus()
            Return True
        End If

        ' Reached only once every range pair is filled on both sides or on neither. If no From
        ' filter is set at all, the selection would cover every entry of the office, so at least
        ' one is required.
        If txtFromMonth.DBValue Is DBNull.Value AndAlso txtFromDay.DBValue Is DBNull.Value Then
            ' Every From field is tested here. Any one filled field, such as only a description,
            ' is enough to pass.
            If uclFromKamokuHojoCode.KamokuCode.Equals(-1) AndAlso _
                uclFromBumonCode.DBValue Is DBNull.Value AndAlso _
                txtFromKingaku.DBValue Is DBNull.Value AndAlso _
                txtFromTekiyo.DBValue Is DBNull.Value AndAlso _
                uclFromKazeiKbn.DBValue Is DBNull.Value AndAlso _
                IsEmptyText(uclFromZeiritsuKbn.Text) AndAlso _
                txtFromKessanKbn.DBValue Is DBNull.Value Then

                CloseProgress()
                txtFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KomokuShiteiHusoku", _
                                                "", "", "", "", "", "")
                txtFromMonth.ClearError()
                txtFromMonth.Focus()
                Return True
            End If
        End If

        ' False means no input error, so the caller may go on to select the target entries.
        Return False
    End Function
#End Region

#Region "確定月エラーチェック（バッチ起動前）"
    ''' <summary>
    ''' 確定月エラーチェック（バッチ起動前）
    ''' </summary>
    ''' <returns>True：エラーあり</returns>
    Private Function KakuteiMonthErrorCheckBefore() As Boolean

        ' Checks the dates the selected entries have now. It returns True at the first entry whose
        ' date is in a confirmed month.
        Dim isError As Boolean = False
        Dim tsukisuCalcLogicGW As ZaiFwTsukisuCalcLogicGW
        Try
            tsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
            Dim month As Integer

            ' Takes the first basic-info row, so that table must hold at least one row; an empty
            ' table throws before any check.
            Dim shiwakeKaishiTsuki As Integer = KomonsakiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

            ' The confirmed-month data is read once before the loop and handed to every per-row
            ' check.
            Dim KakuteiTsukiData As ZaiShiwakeKakuteiTsukiData = (New ZaiFwShiwakeKakuteiTsukiLogicGW) _
            .SelectShiwakeKakuteiTsukiData(UserContext)

            ' The loop reads chikanTaishoDenpyo, so IsExistChikanDenpyo must have run first. With
            ' an empty table the loop does nothing and no error is reported.
            For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows

                ' Closing-class rows are checked as month 13, the same mapping the month filter
                ' uses. The check stops at the first entry that falls in a confirmed month.
                If row.KessanKbn.Equals("2") Then
                    month = KessanTsuki
                Else
                    month = row.DenpyoDate.Month
                End If

                ' IsKakuteiGappiDBLess receives the period class, the month, the day, the first
                ' input month and the preloaded confirmed-month data. True means that date falls
                ' in a confirmed month.
                If tsukisuCalcLogicGW.IsKakuteiGappiDBLess(UserContext, KiKbn, month, row.DenpyoDate.Day, shiwakeKaishiTsuki, KakuteiTsukiData) Then
                    isError = True
                    Exit For
                End If


            Next

            ' The message and focus are produced here, not in the loop, so they appear only once.
            If isError Then
                CloseProgress()
                txtFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", _
                                                "", "", "", "", "", "")
                txtFromMonth.ClearError()
                txtFromMonth.Focus()
            End If
        Finally
            ' There is no Catch, so an exception, such as an empty basic-info table, still reaches
            ' the caller. The gateway reference is cleared either way.
            tsukisuCalcLogicGW = Nothing
        End Try

        Return isError
    End Function

#End Region

#Region "確定月エラーチェック（置換後）"
    ''' <summary>
    ''' 確定月エラーチェック（置換後）
    ''' </summary>
    ''' <returns>True：エラーあり</returns>
    Private Function KakuteiMonthErrorCheckAfter() As Boolean
        ' Checks the dates the selected entries would take after the replace, built from the To
        ' month and To day. Unlike the before check, it does not look at each row's current date
        ' where a To field overrides it.
        Dim isError As Boolean = False
        Dim tsukisuCalcLogicGW As ZaiFwTsukisuCalcLogicGW
        Try
            tsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
            ' Like the before check, this reads the first basic-info row and throws when that
            ' table is empty.
            Dim shiwakeKaishiTsuki As Integer = KomonsakiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

            Dim KakuteiTsukiData As ZaiShiwakeKakuteiTsukiData = (New ZaiFwShiwakeKakuteiTsukiLogicGW) _
              .SelectShiwakeKakuteiTsukiData(UserContext)
            ' In this branch the selected rows are not read at all.
            If txtToMonth.DBValue IsNot DBNull.Value AndAlso txtToDay.DBValue IsNot DBNull.Value Then
                ' With both To month and To day filled, every entry gets the same date, so one
                ' check covers all rows.
                If tsukisuCalcLogicGW.IsKakuteiGappiDBLess(UserContext, KiKbn, CInt(txtToMonth.DBValue), CInt(txtToDay.DBValue), shiwakeKaishiTsuki, KakuteiTsukiData) Then
                    isError = True
                End If
            ElseIf txtToMonth.DBValue IsNot DBNull.Value AndAlso txtToDay.DBValue Is DBNull.Value Then
                ' Only the month is replaced. Each row keeps its own day. Example: an entry on the
                ' 25th with a To month of 6 is checked as month 6, day 25. Closing-class rows also
                ' take the To month.
                Dim month As Integer = CInt(txtToMonth.DBValue)
                For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows
                    If tsukisuCalcLogicGW.IsKakuteiGappiDBLess(UserContext, KiKbn, month, _
                        row.DenpyoDate.Day, shiwakeKaishiTsuki, KakuteiTsukiData) Then
                        isError = True
                        Exit For
                    End If
                Next
            ElseIf txtToMonth.DBValue Is DBNull.Value AndAlso txtToDay.DBValue IsNot DBNull.Value Then
                ' Only the day is replaced. Each row keeps its calendar month. Example: an April
                ' entry with a To day of 10 is checked as month 4, day 10. Here closing-class rows
                ' use their calendar month, not KessanTsuki.
                Dim day As Integer = CInt(txtToDay.DBValue)
                For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows
                    If tsukisuCalcLogicGW.IsKakuteiGappiDBLess(UserContext, KiKbn, _
                        row.DenpyoDate.Month, day, shiwakeKaishiTsuki, KakuteiTsukiData) Then
                        isError = True
                        Exit For
                    End If
                Next
            Else

                ' With neither To field filled, each entry is checked with its own month and
                ' day; closing-class rows use month 13.
                For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows
                    ' This branch repeats the before check's mapping, because the dates are
                    ' unchanged when no To date field is given.
                    Dim month As Integer
                    If row.KessanKbn.Equals("2") Then
                        month = KessanTsuki
                    Else
                        month = row.DenpyoDate.Month
                    End If
                    If tsukisuCalcLogicGW.IsKakuteiGappiDBLess(UserContext, KiKbn, _
                        month, row.DenpyoDate.Day, shiwakeKaishiTsuki, KakuteiTsukiData) Then
                        isError = True
                        Exit For
                    End If
                Next
            End If

            ' Both confirmed-month checks report through the From month field with the same
            ' message.
            If isError Then
                ' The error text and field are the same as in the before check, so the message
                ' alone does not show which check failed.
                CloseProgress()
                txtFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", _
                                                "", "", "", "", "", "")
                txtFromMonth.ClearError()
                txtFromMonth.Focus()
            End If
        Finally
            ' As in the before check, only the gateway reference is released. Exceptions still
            ' propagate.
            tsukisuCalcLogicGW = Nothing
        End Try

        Return isError
    End Function


#End Region



End Class
