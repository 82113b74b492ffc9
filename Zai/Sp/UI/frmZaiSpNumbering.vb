' Numbering screen: it takes a month range in the current or next term, a sort order and a
' numbering method, then asks the business gateway to renumber entries in that range. Load reads
' the active fiscal-year span to decide which sort options are allowed, and the month controls
' keep the numbering-method panel consistent with the chosen range. F10 runs a fixed sequence:
' input checks, a confirmation dialog, optional multi-user month locking, the numbering call and a
' master-update notice. Its Finally block releases any lock it took and closes the progress
' display on every exit path.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Public Class frmZaiSpNumbering
    Inherits frmZaiFwFormBase

#Region "イベント"

    Private Sub frmZaiSpNumbering_Load( _
      ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles MyBase.Load

        Try

            ' Any failure here, including an empty Select result when no row has YukoKbn = 1,
            ' jumps to the Catch, which shows the error and closes the form.
            Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogicGW
            Dim zaiSpNumberingLogic As New ZaiSpNumberingBusinessLogicGW

            ' The year span runs from KikanFrom of the lowest-SortNumber active row to KikanTo of
            ' the highest-SortNumber active row.
            Dim zaiTsukisuData As CZaiTsukisuData = _
            zaiFwTsukisuCalcLogic.GetTsukiInfo(Me.UserContext, ZaiFwConst.KessanKbn.Zensha)

            ' 年度開始月取得
            Dim nendoStartDate As Date = _
            DirectCast(zaiTsukisuData.C_ZaiTsukisu.Select("YukoKbn = 1", "SortNumber Asc")(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanFrom

            ' 年度末月取得
            Dim nendoEndDate As Date = _
            DirectCast(zaiTsukisuData.C_ZaiTsukisu.Select("YukoKbn = 1", "SortNumber Desc")(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanTo

            ' 期首期末月を指定して、対象期間に振替伝票が存在するかチェック
            If zaiSpNumberingLogic.IsExistFurikaeDenpyo(Me.UserContext, nendoStartDate, nendoEndDate) Then

                ' When transfer slips exist in the year, the first sort option is disabled so the
                ' user can only pick the second one.
                optSort0.Enabled = False
                optSort1.Checked = True

            Else

                optSort0.Checked = True

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()

        End Try

    End Sub

    Private Sub optKiKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles optKiKbn0.CheckedChanged, optKiKbn1.CheckedChanged
        Try
            ' Both radio buttons raise CheckedChanged, once on uncheck and once on check, so only
            ' the newly checked one is handled and the update runs once per switch.
            Dim rad As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            If Not DirectCast(rad, JalnorexRadioButton).Checked Then
                Exit Sub

            End If

            If rad.Name.Equals(optKiKbn0.Name) Then
                '当期

                uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                ' Both month controls get the same term so that From and To always refer to the
                ' same term.
                uclToMonth.KiKbn = ZaiFwConst.KiKbn.Toki

            ElseIf rad.Name.Equals(optKiKbn1.Name) Then
                '翌期
                uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
                uclToMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("当期・翌期が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub uclFromMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromMonth.Validated

        Try

            ' Values that were not edited are ignored, so simply tabbing through leaves the panel
            ' state as it is.
            If Not uclFromMonth.Modified Then
                Exit Sub
            End If

            ' A single-month range forces the first numbering method and locks the panel, for
            ' example From = 4 and To = 4. Any other pair re-enables the panel.
            If NullReplace.NInt(uclFromMonth.Value) = NullReplace.NInt(uclToMonth.Value) Then

                optRenbanShitei0.Checked = True
                pnlRenbanShitei.Enabled = False

            Else
                pnlRenbanShitei.Enabled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理月(自)が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    Private Sub uclToMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToMonth.KeyExit

        Try
            ' Pressing Enter on an empty To month fills it from From, which makes a one-month
            ' range by default.
            If e.Key = Framework.Library.GrapeExtension.ExitKeys.EnterKey _
            AndAlso uclToMonth.DBValue Is DBNull.Value Then

                uclToMonth.DBValue = uclFromMonth.DBValue

                ' If From is also empty, To stays DBNull and the panel is left as it is.
                If uclToMonth.DBValue IsNot DBNull.Value Then
                    optRenbanShitei0.Checked = True
                    pnlRenbanShitei.Enabled = False
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub uclToMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToMonth.Validated

        Try
            If Not uclToMonth.Modified Then
                Exit Sub
            End If

            ' This mirrors the From handler so the panel rule holds whichever month was edited
            ' last.
            If NullReplace.NInt(uclFromMonth.Value) = NullReplace.NInt(uclToMonth.Value) Then

                optRenbanShitei0.Checked = True
                pnlRenbanShitei.Enabled = False

            Else
                pnlRenbanShitei.Enabled = True

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理月(至)が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#Region "ファンクションイベント"

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Dim zaiSpNumberingLogic As ZaiSpNumberingBusinessLogicGW = Nothing
        Dim occupyFlg As Boolean = False
        Dim kiKbn As ZaiFwConst.KiKbn
        Dim sortFlg As String
        Dim numberingFlg As String


        Try

            ' The function key event can fire even when the key is shown as disabled, so the
            ' enabled flag is checked here first.
            If Not Me.uclBaseFunction.F10Enabled Then
                Exit Sub
            End If

            ' Validate runs the pending Validated handlers, so the panel state is settled before
            ' the inputs are read.
            If Not Me.Validate() Then
                Exit Sub
            End If

            Me.ShowProgress()

            ' ナンバリング可チェック
            If Not IsValidNumbering() Then
                ' IsValidNumbering closes the progress display itself before showing any error,
                ' and the Finally block closes it again, so exiting here leaves no progress window
                ' open.
                Exit Sub
            End If

            ' The progress display is hidden while the Yes/No confirmation is shown and reopened
            ' only after the user agrees.
            Me.CloseProgress()

            ' 処理確認
            If UIUtil.ShowMessage(UserContext, "Zai_Con_NnumberingStart") _
            <> DialogResult.Yes Then
                Exit Sub
            End If

            Me.ShowProgress()

            ' Locking happens only after validation and confirmation, so an early exit never
            ' leaves months occupied.
            If ZaiFwUIUtil.IsMultiUserEnable Then

                ' 操作月が占有可能かどうかチェックする

                ' 分散コントロールマスタデータを取得する
                Dim dtBunsanCtrl() As DataRow = _
                    (New ZaiFwMenuLogicGW).GetBunsanControl(Me.UserContext).M_ZaiBunsanControl.Select("SubInputKbn = 1")

                ' 子入力が存在した時にエラー終了
                If dtBunsanCtrl.Length > 0 Then
                    Me.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SubInputting")
                    Exit Sub
                End If

                ' 操作月配列を取得
                Dim opeTsukiList As New List(Of Integer)
                Dim i, gentsuki As Integer

                ' Each month in the From–To range is listed, and next-term months are offset by
                ' 13. For example, From 3 to 5 in the next term gives 16, 17 and 18.
                For i = uclFromMonth.GetTsukisu() To uclToMonth.GetTsukisu()
                    ' 月数取得
                    gentsuki = i + If(optKiKbn1.Checked = True, 13, 0)

                    opeTsukiList.Add(gentsuki)
                Next

                ' 占有
                ' 既に占有している場合は、処理を終了する
                If (New ZaiFwCommonLogicGW).UpdateGetsujiSelecterData(Me.UserContext, opeTsukiList) = 1 Then
                    Me.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    Exit Sub
                Else
                    ' This flag is the only thing that triggers the release in the Finally block.
                    occupyFlg = True

                End If
            End If

            ' 期区分、順序、番号指定方法取得
            If optKiKbn0.Checked Then

                kiKbn = ZaiFwConst.KiKbn.Toki

            ElseIf optKiKbn1.Checked Then

                kiKbn = ZaiFwConst.KiKbn.Yokuki

            End If

            If optSort0.Checked Then
                sortFlg = "0"

            ElseIf optSort1.Checked Then
                sortFlg = "1"

            End If

            If optRenbanShitei0.Checked Then
                numberingFlg = "0"

            ElseIf optRenbanShitei1.Checked Then
                numberingFlg = "1"

            End If

            zaiSpNumberingLogic = New ZaiSpNumberingBusinessLogicGW

            ' ナンバリング実行

            zaiSpNumberingLogic.Numbering(Me.UserContext, _
                                                kiKbn, _
                                                uclFromMonth.Value, _
                                                uclToMonth.Value, _
                                                sortFlg, _
                                                numberingFlg, _
                                                txtStartNo.Value)

            ' マスタ更新通知
            If ZaiFwUIUtil.IsMultiUserEnable() Then
                Dim commonLogic As New ZaiFwCommonLogicGW
                commonLogic.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.SpShiwakeTable)
            End If

            Me.CloseProgress()

            ' 処理完了メッセージ通知
            UIUtil.ShowMessage(UserContext, "Zai_Inf_ShoriEnd")

            ' The form closes only after a successful run. On an exception it stays open so the
            ' user can retry.
            Me.Close()

        Catch ex As Exception

            ' Exceptions are routed to KaishiException, which chooses the message based on the SQL
            ' error number.
            KaishiException(ex)


        Finally
            Me.CloseProgress()
            If occupyFlg Then
                ' 排他解除
                Call (New ZaiFwCommonLogicGW).UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If

            zaiSpNumberingLogic = Nothing

        End Try

    End Sub

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            If Not Me.uclBaseFunction.F12Enabled Then
                Exit Sub
            End If

            ' 終了の処理
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            If Not Me.uclBaseFunction.SF12Enabled Then
                Exit Sub
            End If

            ' 終了の処理
            Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "メッソド"

    ''' <summary>
    ''' Every failure path closes the progress display before showing its message, because the
    ''' caller opened it. Each month error marks the control and moves focus to it so the user can
    ''' correct it.
    ''' </summary>
    Private Function IsValidNumbering() As Boolean
        Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogicGW
        Dim isValidTsuki As Boolean = False
        ' If neither term button is checked, kiKbn keeps its default value and that value is used
        ' in the checks below.
        Dim kiKbn As ZaiFwConst.KiKbn
        Dim targetCount As Integer = 0

        ' 期区分の取得
        If optKiKbn0.Checked Then
            kiKbn = ZaiFwConst.KiKbn.Toki
        ElseIf optKiKbn1.Checked Then
            kiKbn = ZaiFwConst.KiKbn.Yokuki
        End If


        ' 処理月(自)の入力チェック 
        If uclFromMonth.DBValue Is DBNull.Value Then
            Me.CloseProgress()
            uclFromMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclFromMonth.Focus()
            Return False
        Else
            ' 仕訳入力状態チェック
            isValidTsuki = zaiFwTsukisuCalcLogic.HasShiwakeTsukiInputCheck(Me.UserContext, CInt(kiKbn), CInt(uclFromMonth.Value))
            If Not isValidTsuki Then
                Me.CloseProgress()
                uclFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclFromMonth.Focus()
                Return False
            End If

            ' Error marks left from an earlier failed attempt are cleared once the month passes.
            If uclFromMonth.IsError Then
                uclFromMonth.ClearError()
            End If
        End If

        ' 処理月(至)の入力チェック
        If uclToMonth.DBValue Is DBNull.Value Then
            Me.CloseProgress()
            uclToMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclToMonth.Focus()
            Return False
        Else
            ' 仕訳入力状態チェック
            isValidTsuki = zaiFwTsukisuCalcLogic.HasShiwakeTsukiInputCheck(Me.UserContext, CInt(kiKbn), CInt(uclToMonth.Value))
            If Not isValidTsuki Then
                Me.CloseProgress()
                uclToMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclToMonth.Focus()
                Return False
            End If

            ' A reversed range is rejected with its own message. For example, From 6 with To 4
            ' fails here.
            If uclToMonth.GetTsukisu < uclFromMonth.GetTsukisu Then
                Me.CloseProgress()
                uclToMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
                uclToMonth.Focus()
                Return False
            End If

            If uclToMonth.IsError Then
                uclToMonth.ClearError()
            End If
        End If

        ' Only rows in the listed guide data whose term matches and whose month count lies inside
        ' the range are counted. For example, with a range of 4–6 and rows 4:10, 5:0 and 6:3,
        ' targetCount becomes 13.
        For Each shiwakeMaisuData As ZaiShiwakeMaisuData In uclShiwakeList.GuideData

            ' 処理月数の範囲になる時かつ期区分が一致する時
            If shiwakeMaisuData.KiKbn = kiKbn AndAlso _
                (uclFromMonth.GetTsukisu <= CInt(shiwakeMaisuData.Tsukisu) AndAlso _
                 CInt(shiwakeMaisuData.Tsukisu) <= uclToMonth.GetTsukisu) Then

                ' 確定月を処理対象に使う時にエラーを返す
                If shiwakeMaisuData.KakuteiTsukiStatus Then
                    Me.CloseProgress()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeKakuteiTsuki")
                    Return False
                End If

                ' 処理対象になる時の仕訳毎数を加算する 
                targetCount = targetCount + shiwakeMaisuData.ShiwakeCount

            End If

        Next

        ' 処理対象伝票数の検索結果がなければ、エラー
        If targetCount = 0 Then
            Me.CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            Return False
        End If

        Return True

    End Function

    '------------------------------------------------------
    '機能：開始実行時例外
    '引数：ex      例外情報
    '戻値：
    '機能：F10:開始実行時に例外が発生した時の処理を行う
    '------------------------------------------------------
    Private Sub KaishiException(ByVal ex As Exception)

        Dim sqlEx As Exception

        ' The innermost exception is examined, so a SqlException wrapped by the gateway is still
        ' recognised.
        sqlEx = ex.GetBaseException()
        If TypeOf sqlEx Is SqlException Then

            ' SQL error numbers -2 and 1205 get a dedicated message with the F10 key caption
            ' filled in. Any other exception gets the generic error dialog.
            If (DirectCast(sqlEx, SqlException).Number = -2 OrElse DirectCast(sqlEx, SqlException).Number = 1205) Then

                Me.CloseProgress()

                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_WriteWaitShiwakeShori", _
                                   "Shori", _
                                   Me.uclBaseFunction.F10KeyText)

            Else

                UIUtil.ShowErrorMessage("F10:開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

            End If

        Else
            UIUtil.ShowErrorMessage("F10:開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End If


    End Sub


#End Region

End Class
