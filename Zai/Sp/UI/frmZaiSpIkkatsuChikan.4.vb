' Validates the settings of a bulk replacement against the journal entries held in
' chikanTaishoDenpyo. The settings checked are the destination month and day, the settlement
' division, the account and sub-account, department and project usage, BS/PL division and tax
' rate. Each check returns True on failure, after closing the progress display, marking a control,
' showing a message and moving focus there; it returns False when the settings pass. The checks
' share the form's KiKbn, KessanTsuki, the client basic info and the department/project management
' flags. DateErrorCheck also clears and rebuilds m_AfterTsukisu through SetAfterTsukisu, so that
' list reflects only its most recent call.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.PrivilegeControl

Partial Public Class frmZaiSpIkkatsuChikan
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase
    Implements IZaiFwBaseDataInterface

    '更新データ

    ''' <summary>日付の入力不整合チェック</summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DateErrorCheck() As Boolean

        ' Returns True when the destination month/day would move an entry outside the current
        ' term. Along the way it rebuilds m_AfterTsukisu with the distinct period numbers the
        ' entries will land in. The gateway created here is passed to SetAfterTsukisu so every
        ' conversion uses the same instance.
        Dim TsukiCalcLogic As ZaiFwTsukisuCalcLogicGW
        TsukiCalcLogic = New ZaiFwTsukisuCalcLogicGW

        ' The Finally block drops the gateway reference on every exit, including each early Return
        ' True inside the branches.
        Try
            '対象期間情報を取得する
            Dim taishoKikanInfoData As CZaiTsukisuData = TsukiCalcLogic.GetTsukiInfoDBLess(
                                                                                    UserContext,
                                                                                    1,
                                                                                    Me.KomonsakiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
            '当期情報を取得する
            Dim tougiKikanInfo() As CZaiTsukisuData.C_ZaiTsukisuRow =
                CType(taishoKikanInfoData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND ShiwakeInputUmu = True", Me.KiKbn), "Tsukisu"), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' The selected rows are this KiKbn's periods with ShiwakeInputUmu set, sorted by
            ' Tsukisu. The first row's KikanFrom and the last row's KikanTo therefore bound the
            ' whole span; for example, periods 1 to 12 give the start of period 1 and the end of
            ' period 12.
            Dim TougikaishiDate As DateTime = tougiKikanInfo(0).KikanFrom
            Dim TougishuryoDate As DateTime = tougiKikanInfo(tougiKikanInfo.Length - 1).KikanTo
            tougiKikanInfo = Nothing

            'タイプを被ると自働でDisposeが走らないから
            If taishoKikanInfoData IsNot Nothing Then
                taishoKikanInfoData.Dispose()
                taishoKikanInfoData = Nothing
            End If
            ' The list is cleared before any check, so an error return leaves it holding only the
            ' periods added before the failing entry.
            Me.m_AfterTsukisu.Clear()
            ' True when the destination month equals the settlement month. SetAfterTsukisu uses
            ' this to map every entry straight to KessanTsuki when KiKbn is 1.
            Dim Is決算処理済み As Boolean = NullReplace.NInt(txtToMonth.DBValue) = KessanTsuki

            ' Rejects moving entries from the settlement month to any other month when journal
            ' input starts at the settlement month. This runs before any date conversion.
            If NullReplace.NInt(txtFromMonth.DBValue) = KessanTsuki AndAlso
            NullReplace.NInt(txtToMonth.DBValue) <> KessanTsuki AndAlso
            Me.KomonsakiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki = KessanTsuki Then

                ' Every failure in this file follows the same order: close the progress display,
                ' mark a field, show the message, clear the mark, focus the field, return True.
                CloseProgress()
                txtFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
                txtFromMonth.ClearError()
                Me.txtFromMonth.Focus()
                Return True
            End If


            Dim shiwakeInputKaishiTsuki As Integer = Me.KomonsakiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

            'TO月、TO日が両方あればそのままチェック
            If txtToMonth.DBValue IsNot DBNull.Value AndAlso txtToDay.DBValue IsNot DBNull.Value Then

                ' Both parts are fixed here, so one conversion and one range check cover every
                ' entry, and the entries are not visited.
                Dim convDate As DateTime = TsukiCalcLogic.ConvertGappiToNengetsuDBLess(UserContext, Me.KiKbn, txtToMonth.DBValue, txtToDay.DBValue, shiwakeInputKaishiTsuki)

                ' A result equal to 1900-01-01 is rejected together with dates before the term
                ' start or after the term end; both bounds themselves pass.
                If convDate.Equals(New DateTime(1900, 1, 1)) OrElse
                   convDate < TougikaishiDate OrElse
                   TougishuryoDate < convDate Then
                    CloseProgress()
                    txtFromMonth.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
                    txtFromMonth.ClearError()
                    Me.txtFromMonth.Focus()
                    Return True
                End If
                ' With a single destination date, the list receives exactly one period.
                SetAfterTsukisu(convDate, Is決算処理済み, TsukiCalcLogic)

                'どっちか一方のみ入力有の場合
                'TO月のみ入力がある場合、対象の伝票データのTO月を決定しチェック
            ElseIf txtToMonth.DBValue IsNot DBNull.Value AndAlso txtToDay.DBValue Is DBNull.Value Then

                ' When only the month is given, each entry keeps its own day of month, so
                ' conversion and range check run per entry. For example, destination month 5 with
                ' an entry dated the 31st converts month 5, day 31; the first failing entry stops
                ' the loop.
                Dim convMonth As Integer = txtToMonth.DBValue
                For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In Me.chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows

                    Dim convDate As DateTime = TsukiCalcLogic.ConvertGappiToNengetsuDBLess(UserContext, Me.KiKbn, convMonth, row.DenpyoDate.Day, shiwakeInputKaishiTsuki)

                    If convDate.Equals(New DateTime(1900, 1, 1)) OrElse
                       convDate < TougikaishiDate OrElse
                       TougishuryoDate < convDate Then
                        CloseProgress()
                        txtFromMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
                        txtFromMonth.ClearError()
                        Me.txtFromMonth.Focus()
                        Return True
                    End If
                    ' SetAfterTsukisu drops duplicates, so many entries landing in one period add
                    ' a single value.
                    SetAfterTsukisu(convDate, Is決算処理済み, TsukiCalcLogic)
                Next
                'TO日のみ入力がある場合、対象の伝票データのTO日を決定しチェック
            ElseIf txtToMonth.DBValue Is DBNull.Value AndAlso txtToDay.DBValue IsNot DBNull.Value Then

                ' When only the day is given, each entry keeps its own month and takes the
                ' destination day, checked per entry as in the month-only branch.
                Dim convDay As Integer = txtToDay.DBValue
                For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In Me.chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows

                    Dim convDate As DateTime = TsukiCalcLogic.ConvertGappiToNengetsuDBLess(UserContext, Me.KiKbn, row.DenpyoDate.Month, convDay, shiwakeInputKaishiTsuki)

                    If convDate.Equals(New DateTime(1900, 1, 1)) OrElse
                       convDate < TougikaishiDate OrElse
                       TougishuryoDate < convDate Then
                        CloseProgress()
                        txtFromMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
                        txtFromMonth.ClearError()
                        Me.txtFromMonth.Focus()
                        Return True
                    End If
                    SetAfterTsukisu(convDate, Is決算処理済み, TsukiCalcLogic)
                Next

            End If

        Finally
            TsukiCalcLogic = Nothing
        End Try
        ' Also reached when neither destination month nor day is entered; then nothing is
        ' range-checked and m_AfterTsukisu stays empty.
        Return False
    End Function

    ''' <summary>
    ''' Maps one destination date to a period number and appends it to m_AfterTsukisu if not already
    ''' present. The ByRef gateway is only called, never reassigned.
    ''' </summary>
    Private Sub SetAfterTsukisu(ByVal chikanDate As DateTime, ByVal isAfterKessan As Boolean, ByRef tsukisuCalcGW As ZaiFwTsukisuCalcLogicGW)

        Dim afterTsukisu As Integer

        ' With KiKbn 1 and the settlement month as destination, the period is KessanTsuki itself
        ' and no conversion is made.
        If Me.KiKbn = 1 AndAlso isAfterKessan Then
            afterTsukisu = KessanTsuki
        Else
            ' Otherwise the date is converted using ShiwakeInputKaishiTsuki read from
            ' m_KomonsakiZaimuBasicInfo, whereas DateErrorCheck reads KomonsakiBasicInfo. With
            ' KiKbn 0, KessanTsuki is added, so a converted value of 3 becomes 3 + KessanTsuki;
            ' other KiKbn values add 0.
            afterTsukisu = tsukisuCalcGW.ConvertNengetsuToTsukisuDBLess(
                                                UserContext,
                                                chikanDate,
                                                m_KomonsakiZaimuBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki) + If(Me.KiKbn = 0, KessanTsuki, 0)
        End If
        ' The Contains test keeps the list distinct while preserving first-seen order.
        If Not m_AfterTsukisu.Contains(afterTsukisu) Then
            m_AfterTsukisu.Add(afterTsukisu)
        End If
    End Sub

    ''' <summary>
    ''' Fails when any text is typed in the destination settlement division while txtToMonth's
    ''' CalculateValue equals KessanTsuki. An empty division always passes, whatever the month.
    ''' </summary>
    Private Function KessanErrorCheck() As Boolean
        If Me.txtToKessanKbn.Text.Equals(String.Empty) = False AndAlso Me.txtToMonth.CalculateValue = KessanTsuki Then

            CloseProgress()
            txtToKessanKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
            txtToKessanKbn.ClearError()
            Me.txtToKessanKbn.Focus()
            Return True
        Else

            Return False
        End If
    End Function

    ''' <summary>
    ''' 補助科目をチェックする
    ''' </summary>
    Private Function HojoKamokuErrorCheck() As Boolean

        ' There are three cases on the sub-account codes. FROM blank with TO filled is accepted
        ' outright. One or both blank enters the account-level branch, which always returns from
        ' inside it. Both filled skips past End If.
        If IsEmptyText(uclFromKamokuHojoCode.HojoCode) AndAlso Not IsEmptyText(Me.uclToKamokuHojoCode.HojoCode) Then
            'FROM側の補助なし　かつ　TO側の補助有を認める。
        ElseIf IsEmptyText(uclFromKamokuHojoCode.HojoCode) OrElse IsEmptyText(Me.uclToKamokuHojoCode.HojoCode) Then

            ' Applies only when both accounts are chosen, neither has a sub-account selected, and
            ' both have HojoShiyoKbn set. Then every sub-account code used with the FROM account
            ' in the selected entries must also exist under the TO account.
            If uclFromKamokuHojoCode.GetKamokuNaibuID() <> -1 AndAlso
                uclFromKamokuHojoCode.GetHojoNaibuID() = -1 AndAlso
                CType(uclFromKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).HojoShiyoKbn AndAlso
                uclToKamokuHojoCode.GetKamokuNaibuID() <> -1 AndAlso
                uclToKamokuHojoCode.GetHojoNaibuID() = -1 AndAlso
                CType(uclToKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).HojoShiyoKbn Then

                'FROM科目の伝票で使われている補助がTO科目に存在するかチェック
                Dim fromKamokuNaibuIdText As String = uclFromKamokuHojoCode.GetKamokuNaibuID().ToString()
                ' One view is filtered twice: first for entries whose debit account is the FROM
                ' account, then for those whose credit account is.
                Dim shiwakeView As DataView = New DataView(Me.chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo)
                ' The filter is built from the integer ID's text, so the value needs no quoting.
                shiwakeView.RowFilter = "KariKamokuNaibuID=" & fromKamokuNaibuIdText
                ' ToTable(True, column) yields the distinct values of that column. Debit and
                ' credit codes are concatenated, so a code can appear twice until the Distinct
                ' below.
                Dim usedHojoCodes As List(Of String) = shiwakeView.ToTable(True, "KariHojoCode").AsEnumerable().Select(Function(hojoRow) hojoRow("KariHojoCode").ToString()).ToList()
                shiwakeView.RowFilter = "KashiKamokuNaibuID=" & fromKamokuNaibuIdText
                usedHojoCodes.AddRange(shiwakeView.ToTable(True, "KashiHojoCode").AsEnumerable().Select(Function(hojoRow) hojoRow("KashiHojoCode").ToString()).ToList())
                shiwakeView.Dispose()
                shiwakeView = Nothing

                Dim toKamokuNaibuIdValue As Integer = uclToKamokuHojoCode.GetKamokuNaibuID()
                ' Existence is looked up in the FROM control's HojoGuideData, restricted to the TO
                ' account's internal ID. Only rows that data set holds for the TO account count as
                ' present.
                Dim hojoKamokuTable As ZaiHojoKamokuData.M_ZaiHojoKamokuDataTable = uclFromKamokuHojoCode.HojoGuideData.M_ZaiHojoKamoku
                Dim missingHojoCodes As New List(Of String)
                ' Distinct plus ascending sort fixes the message order; used codes "20","10","20"
                ' are checked as "10" then "20".
                For Each hojoCode As String In usedHojoCodes.Distinct().OrderBy(Function(code) code)
                    ' Blank or whitespace codes (entries without a sub-account) are skipped.
                    ' Single quotes are doubled so the code stays one string literal in the
                    ' DataTable expression.
                    If hojoCode.Trim() <> String.Empty AndAlso
                        hojoKamokuTable.Select(String.Format("KamokuNaibuID={0} AND HojoCode='{1}'", toKamokuNaibuIdValue, hojoCode.Replace("'", "''"))).Length = 0 Then
                        missingHojoCodes.Add(hojoCode)
                    End If
                Next

                ' All missing codes are gathered before reporting, so the message names them in
                ' one comma-joined string, such as "10,20".
                If missingHojoCodes.Count <> 0 Then
                    CloseProgress()
                    uclToKamokuHojoCode.SetError()
                    ' The TO account control is marked here, unlike most checks in this file,
                    ' which mark txtFromMonth.
                    UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuReplaceHojoMissing", "HojoCode", String.Join(",", missingHojoCodes.ToArray()), "", "", "", "")
                    uclToKamokuHojoCode.ClearError()
                    Me.uclToKamokuHojoCode.Focus()
                    Return True
                End If

            ElseIf Not IsEmptyText(uclFromKamokuHojoCode.HojoCode) AndAlso
                IsEmptyText(Me.uclToKamokuHojoCode.HojoCode) AndAlso
                CType(uclToKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).HojoShiyoKbn Then
                'FROM側の補助有、TO側の補助無はNG
                CloseProgress()
                ' FROM has a sub-account while TO has none and the TO account has HojoShiyoKbn
                ' set, so the combination is rejected.
                txtFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
                txtFromMonth.ClearError()
                Me.txtFromMonth.Focus()
                Return True
            End If
            ' Every other combination in this branch passes; for example, both codes blank when
            ' either account lacks HojoShiyoKbn.
            Return False

        End If

        Dim toKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = CType(Me.uclToKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

        Dim fromKamokuNaibuId As Integer = uclFromKamokuHojoCode.GetKamokuNaibuID()
        Dim ToKamokuNaibuId As Integer = uclToKamokuHojoCode.GetKamokuNaibuID()

        If IsEmptyText(uclToKamokuHojoCode.HojoCode) AndAlso toKamoku.HojoShiyoKbn = True Then
            For Each shiwakeRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In Me.chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows
                If fromKamokuNaibuId.Equals(shiwakeRow.KariKamokuNaibuID) Then
                    Dim toHojoData = Me.uclToKamokuHojoCode.HojoGuideData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, ToKamokuNaibuId, shiwakeRow.KariHojoNaibuID)
                    If toHojoData Is Nothing Then
                        CloseProgress()
                        txtFromMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")

                        txtFromMonth.ClearError()
                        Me.txtFromMonth.Focus()
                        Return True
                    End If
                End If
                If fromKamokuNaibuId.Equals(shiwakeRow.KashiKamokuNaibuID) Then
                    Dim toHojoData = Me.uclToKamokuHojoCode.HojoGuideData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, ToKamokuNaibuId, shiwakeRow.KashiHojoNaibuID)
                    If toHojoData Is Nothing Then
                        CloseProgress()
                        txtFromMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")

                        txtFromMonth.ClearError()
                        Me.txtFromMonth.Focus()
                        Return True
                    End If
                End If
            Next
        End If

        Return False

    End Function

    ''' <summary>
    ''' 部門のチェックをする
    ''' </summary>
    Private Function IsBumonCodeErrCheck(ByVal kamoku As ZaiFwKamokuHojoIDTextEditor, ByVal bumon As ZaiFwBumonIDTextEditor) As Boolean

        ' Fails only when an account is chosen, a department value is entered and GetKyotsuhiKbn
        ' returns Nothing. Every other path reaches End Function, which in VB returns the default
        ' False.
        If Not kamoku.KamokuCode.Equals(-1) AndAlso bumon.DBValue IsNot DBNull.Value Then
            Dim bumonKbn As String = bumon.GetKyotsuhiKbn()

            If bumonKbn Is Nothing Then
                CloseProgress()
                txtFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")

                txtFromMonth.ClearError()
                Me.txtFromMonth.Focus()
                Return True
            End If

        End If
    End Function

    ''' <summary>
    ''' 勘定科目の部門、プロジェクト利用区分をチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsKanjoKamokuBumonProjectKbnCheck() As Boolean

        ' Runs only when both accounts are chosen, and the comparison depends on the management
        ' flags. IsChangedBumonUse and IsChangedProjectUse return True when the two accounts'
        ' flags match, so "= False" means they differ. With both management flags on, it fails
        ' only when both the department and project usage differ. With one flag on, it fails when
        ' that usage differs; with neither, no check is made.
        Dim FromKanjyoKamokuCode As Integer = Me.uclFromKamokuHojoCode.KamokuCode
        ' FROM勘定科目が入力されている時
        If Not FromKanjyoKamokuCode.Equals(-1) Then
            'TO勘定科目が入力されている時
            If Not Me.uclToKamokuHojoCode.KamokuCode.Equals(-1) Then

                '部門有 プロジェクト有
                If BumonKanriShiyoKubun = True AndAlso ProjectKanriShiyoKubun = True Then
                    ' 部門利用区分とプロジェクト区分が変わっていなければエラーメッセージを出力する
                    If IsChangedBumonUse() = False AndAlso IsChangedProjectUse() = False Then
                        CloseProgress()
                        txtFromMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")

                        txtFromMonth.ClearError()
                        Me.txtFromMonth.Focus()
                        Return True
                    End If

                    '部門有 プロジェクト無
                ElseIf BumonKanriShiyoKubun = True Then
                    ' 部門利用区分が変わっていなければエラーメッセージを出力する
                    If IsChangedBumonUse() = False Then
                        CloseProgress()
                        txtFromMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")

                        txtFromMonth.ClearError()
                        Me.txtFromMonth.Focus()
                        Return True
                    End If

                ElseIf ProjectKanriShiyoKubun = True Then
                    ' プロジェクト利用区分が変わっていなければエラーメッセージを出力する
                    If IsChangedProjectUse() = False Then
                        CloseProgress()
                        txtFromMonth.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")

                        txtFromMonth.ClearError()
                        Me.txtFromMonth.Focus()
                        Return True
                    End If
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' 部門利用区分が設定されているかチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsChangedBumonUse() As Boolean

        ' Returns True when both accounts are chosen and their BumonShiyoKbn values are equal, for
        ' example both True. Returns False when they differ or either KamokuCode is -1. It shows
        ' no message itself.
        Dim FromKanjyoKamokuCode As Integer = uclFromKamokuHojoCode.KamokuCode
        ' FROM勘定科目が入力されている時
        If Not FromKanjyoKamokuCode.Equals(-1) Then
            'TO勘定科目が入力されている時
            If Not Me.uclToKamokuHojoCode.KamokuCode.Equals(-1) Then

                If CType(uclFromKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).BumonShiyoKbn = CType(uclToKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).BumonShiyoKbn Then
                    Return True
                End If
            End If
        End If
        Return False

    End Function

    ''' <summary>
    ''' BS・PL区分が設定されているかチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsChangedBSPLKbn() As Boolean

        ' Unlike the two usage comparisons, this reports the error itself. It returns True after
        ' the message when the accounts' BSPLKbn differ, and False when they match or either
        ' account is not chosen.
        Dim FromKanjyoKamokuCode As Integer = uclFromKamokuHojoCode.KamokuCode
        ' FROM勘定科目が入力されている時
        If Not FromKanjyoKamokuCode.Equals(-1) Then

            'TO勘定科目が入力されている時
            If Not Me.uclToKamokuHojoCode.KamokuCode.Equals(-1) Then

                If CType(uclFromKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).BSPLKbn <> CType(uclToKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).BSPLKbn Then
                    CloseProgress()
                    uclToKamokuHojoCode.SetError()

                    UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
                    uclToKamokuHojoCode.ClearError()
                    Me.uclToKamokuHojoCode.Focus()
                    Return True
                End If
            End If
        End If
        Return False

    End Function

    ''' <summary>
    ''' プロジェクト利用区分が設定されているかチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsChangedProjectUse() As Boolean

        ' Same shape as IsChangedBumonUse but compares ProjectShiyoKbn: True when equal, False
        ' when different or either account missing.
        Dim FromKanjyoKamokuCode As Integer = uclFromKamokuHojoCode.KamokuCode
        ' FROM勘定科目が入力されている時
        If Not FromKanjyoKamokuCode.Equals(-1) Then

            'TO勘定科目が入力されている時
            If Not uclToKamokuHojoCode.KamokuCode.Equals(-1) Then

                If CType(uclFromKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).ProjectShiyoKbn = CType(uclToKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).ProjectShiyoKbn Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Checked only when both tax rate fields are filled. For each selected entry it computes the
    ''' date the entry will have after replacement and asks for the TO tax rate division at that
    ''' date; a result Code of 1 fails. The tax rate data is fetched once, before the loop.
    ''' </summary>
    Private Function IsNotExistZeiritsu() As Boolean

        If Not Me.IsEmptyText(uclFromZeiritsuKbn.Text) AndAlso
            Not Me.IsEmptyText(uclToZeiritsuKbn.Text) Then

            Dim tsukisuCalcGW As New ZaiFwTsukisuCalcLogicGW
            Dim denpyoDate As DateTime
            Dim shohizeiKbnGW As ZaiFwShohizeiKbnLogicGW
            Dim zaiTorihikiSakiData As ZaiZeiritsuData
            Dim zeiritsuGW = New ZaiFwZeiritsuLogicGW()

            shohizeiKbnGW = New ZaiFwShohizeiKbnLogicGW
            zaiTorihikiSakiData = zeiritsuGW.GetZeiritsuData(UserContext)


            For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In Me.chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows

                ' Dates are composed as in DateErrorCheck: entered destination parts override,
                ' missing parts come from the entry's own date, and with neither entered the entry
                ' keeps its date. This uses ConvertGappiToNengetsu, which is given no
                ' ShiwakeInputKaishiTsuki.
                If txtToMonth.DBValue IsNot DBNull.Value AndAlso txtToDay.DBValue IsNot DBNull.Value Then

                    denpyoDate = tsukisuCalcGW.ConvertGappiToNengetsu(UserContext, KiKbn, txtToMonth.DBValue, txtToDay.DBValue)
                ElseIf txtToMonth.DBValue IsNot DBNull.Value AndAlso txtToDay.DBValue Is DBNull.Value Then
                    denpyoDate = tsukisuCalcGW.ConvertGappiToNengetsu(UserContext, KiKbn, txtToMonth.DBValue, row.DenpyoDate.Day)
                ElseIf txtToMonth.DBValue Is DBNull.Value AndAlso txtToDay.DBValue IsNot DBNull.Value Then
                    denpyoDate = tsukisuCalcGW.ConvertGappiToNengetsu(UserContext, KiKbn, row.DenpyoDate.Month, txtToDay.DBValue)
                Else
                    denpyoDate = tsukisuCalcGW.ConvertGappiToNengetsu(UserContext, KiKbn, row.DenpyoDate.Month, row.DenpyoDate.Day)
                End If


                ' The client's UseBeforeTermNewTax setting is passed with the date and the TO
                ' division, so the same division can give different results for different entries.
                Dim convert As ZaiFwZeiritsuListData = shohizeiKbnGW.GetZeiritsu(UserContext, zaiTorihikiSakiData, KomonsakiBasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax, denpyoDate, uclToZeiritsuKbn.GetZeiRitsuList.ZeiritsuKbn)
                If convert.Code.Equals(1) Then

                    CloseProgress()
                    txtFromMonth.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")

                    txtFromMonth.ClearError()
                    Me.txtFromMonth.Focus()
                    ' The gateway references are dropped on the error exit here and on the normal
                    ' exit after the loop.
                    shohizeiKbnGW = Nothing
                    tsukisuCalcGW = Nothing
                    zeiritsuGW = Nothing
                    Return True
                End If
            Next
            shohizeiKbnGW = Nothing
            tsukisuCalcGW = Nothing
            zeiritsuGW = Nothing

        End If


        Return False

    End Function

    ''' <summary>
    ''' 新設科目の部門、プロジェクト利用区分をチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShiwakeBumonProjectKbnCheck() As Boolean

        Dim kamokuData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim FromKanjyoKamokuCode As Integer

        ' Runs only when department or project management is on and both accounts are chosen. Each
        ' entry's debit side is checked before its credit side against the TO account row; OrElse
        ' skips the credit side once the debit side fails.
        If BumonKanriShiyoKubun = True OrElse ProjectKanriShiyoKubun = True Then

            FromKanjyoKamokuCode = uclFromKamokuHojoCode.KamokuCode
            ' FROM勘定科目が入力されている時
            If Not FromKanjyoKamokuCode.Equals(-1) Then

                'TO勘定科目が入力されている時
                If Not uclToKamokuHojoCode.KamokuCode.Equals(-1) Then

                    FromKanjyoKamokuCode = uclFromKamokuHojoCode.KamokuCode
                    kamokuData = CType(uclToKamokuHojoCode.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

                    Dim row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow

                    For Each row In Me.chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows

                        ' 科目、部門、プロジェクト入力エラーとなっていればメッセージを出力する
                        If IsKamokuBumonProjectKbnCheck(row.KariKamokuCode, FromKanjyoKamokuCode, row.KariBumonNaibuID, kamokuData) OrElse
                            IsKamokuBumonProjectKbnCheck(row.KashiKamokuCode, FromKanjyoKamokuCode, row.KashiBumonNaibuID, kamokuData) Then
                            CloseProgress()
                            uclToKamokuHojoCode.SetError()

                            UIUtil.ShowMessage(UserContext, "Zai_Err_AfterReplace", "", "", "", "", "", "")
                            uclToKamokuHojoCode.ClearError()
                            Me.uclToKamokuHojoCode.Focus()
                            Return True

                        End If

                    Next

                End If
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' 部門、プロジェクト入力チェック
    ''' </summary>
    ''' <param name="targetKamokuCode">科目</param>
    ''' <param name="fromKamokuCode">FROM勘定科目</param>
    ''' <param name="BumonNaibuID">部門</param>
    ''' <param name="AfterKamokuInfo">TO勘定科目行</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsKamokuBumonProjectKbnCheck( _
                                                ByVal targetKamokuCode As Integer, _
                                                ByVal fromKamokuCode As Integer, _
                                                ByVal BumonNaibuID As Integer, _
                                                ByVal AfterKamokuInfo As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        ' Only the side whose account code equals the FROM code is examined; other sides return
        ' False. A department ID not found in BumonInfoData fails when department management is on
        ' and the TO account uses departments, or project management is on and it uses projects.
        ' The empty Then branches fall through to Return True.
        If targetKamokuCode = fromKamokuCode Then
            Dim BumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing
            BumonInfo = BumonInfoData.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, BumonNaibuID)
            '部門がからの時はエラー
            If BumonInfo Is Nothing Then
                If BumonKanriShiyoKubun AndAlso AfterKamokuInfo.BumonShiyoKbn Then
                ElseIf ProjectKanriShiyoKubun AndAlso AfterKamokuInfo.ProjectShiyoKbn Then
                Else
                    Return False
                End If
                Return True

            Else
                '部門使用の場合
                If BumonKanriShiyoKubun = True Then
                    ' A found department with KyotsuhiBumon "0" or "1" under department management
                    ' needs the TO account's BumonShiyoKbn. For example, "1" with BumonShiyoKbn
                    ' False returns True; other KyotsuhiBumon values skip this test.
                    If BumonInfo.KyotsuhiBumon = "0" OrElse BumonInfo.KyotsuhiBumon = "1" Then
                        If AfterKamokuInfo.BumonShiyoKbn Then
                        Else
                            Return True
                        End If
                    End If
                End If
                'プロジェクト使用の場合
                If ProjectKanriShiyoKubun = True Then

                    ' Likewise, KyotsuhiBumon "5" or "6" under project management needs the TO
                    ' account's ProjectShiyoKbn, checked independently of the department test
                    ' above.
                    If BumonInfo.KyotsuhiBumon = "5" OrElse BumonInfo.KyotsuhiBumon = "6" Then
                        If AfterKamokuInfo.ProjectShiyoKbn Then
                        Else
                            Return True
                        End If
                    End If

                End If
            End If
        End If
        Return False
    End Function


End Class
