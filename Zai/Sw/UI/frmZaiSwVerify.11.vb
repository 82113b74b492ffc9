' Validates the verify screen's journal-slip fields one at a time and prepares the data that these
' checks and the history log need. Each IsCheck method returns True when it rejects a value, after
' it marks a box with SetError, shows a message by ID and moves focus, so callers can stop at the
' first True. The consumption-tax checks build a one-row ZaiShiwakeDenpyoData from either the
' previous-slip display controls or the entry controls, then pass it through SetErrorMessage,
' which maps the logic result to a box and a message. The checks read shared form state:
' zeiritsuData, the first row of basicInfoData, rowShiwakeDenpyo with denpyoPos, and the period
' selector uclVerifyTsuki. SetZaiHistory adds rows to the in-memory history table, and
' CancelAddMode restores the browsing state.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Collections.ObjectModel

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Common
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.Common
Imports Jalnorex.Ixvorio.Zai.Sw.UI.Enums
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports FwConst = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst

''' <summary>
''' ベリファイ画面
''' </summary>
Partial Public Class frmZaiSwVerify
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' 月値：入力された月が有効かチェックします
    ''' </summary>
    Private Function IsCheckMonth(ByVal month As Object) As Boolean
        ' OrElse short-circuits, so Nothing fails before CDec runs. Values 1 through 13 pass, so 0
        ' or 14 is rejected while 13 is accepted.
        If month Is Nothing OrElse
           1 > CDec(month) OrElse 13 < CDec(month) Then
            txtDenpyoDateMonth.SetError()
            ShowMessage("Zai_Err_TsukiHanni")
            txtDenpyoDateMonth.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 日値：入力された日が有効かチェックします
    ''' </summary>
    Private Function IsCheckDay(ByVal day As Object) As Boolean
        ' Only the range 1 to 31 is tested here, so 31 passes for every month. Whether the day
        ' exists in that month is left to IsCheckMonthDay. Nothing fails before CDec is reached.
        If day Is Nothing OrElse
           1 > CDec(day) OrElse 31 < CDec(day) Then
            txtDenpyoDateDay.SetError()
            ShowMessage("Zai_Err_Date")
            txtDenpyoDateDay.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 日付：入力された日付が有効かチェックします
    ''' </summary>
    Private Function IsCheckMonthDay(ByVal month As Integer, ByVal day As Integer) As Boolean
        '日付チェック
        Dim ret As Integer = CheckHiduke(month, day)

        ' CheckHiduke returns 0 for a valid date, 1 for an invalid date and 2 for a month outside
        ' the processing range. Both error cases are flagged on the month box, not the day box.
        If ret = 1 Then
            txtDenpyoDateMonth.SetError()
            ShowMessage("Zai_Err_Date")
        ElseIf ret = 2 Then
            txtDenpyoDateMonth.SetError()
            ShowMessage("Zai_Err_SyoriTsukiHanni")
        End If
        ' Any result other than 0 returns True with focus on the month box. A code other than 0, 1
        ' or 2 gives that result without showing any message.
        If ret = 0 Then
            'エラーなし
            Return False
        End If
        txtDenpyoDateMonth.Focus()
        Return True
    End Function

    ''' <summary>
    ''' 科目コード（借方・科目コード）：入力された借方科目コードに該当する科目が有るかチェックします
    ''' </summary>
    Private Function IsCheckKariKamokuCode() As Boolean
        ' GetKamokuNaibuID yields -1 when the typed code resolves to no account, and any other ID
        ' is accepted.
        If txtKariKamokuCode.GetKamokuNaibuID() = -1 Then
            txtKariKamokuCode.SetError()
            ShowMessage("Zai_Err_KamokuCode")
            txtKariKamokuCode.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 科目コード（借方・科目コード）：前伝票の借方科目コードに該当する科目が有るかチェックします
    ''' </summary>
    Private Function IsCheckPreKariKamokuCode() As Boolean
        ' Tests the account shown in the previous-slip area, but the error mark and the focus go
        ' to the entry-side debit account box.
        If uclPreKariKamokuCode.GetKamokuNaibuID() = -1 Then
            txtKariKamokuCode.SetError()
            ShowMessage("Zai_Err_KamokuCode")
            txtKariKamokuCode.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 入力区分（借方）：入力区分が「システム設定マスタ取引分類マスタ（入力区分）」に有るかチェックします
    ''' </summary>
    Private Function IsCheckKariInputKbn(ByVal inputKbn As String) As Boolean
        ' An empty input class is allowed and skips the master lookup entirely.
        If inputKbn.Equals(String.Empty) Then
            Return False
        End If

        ' The input-class master is fetched through the gateway on every call, and nothing is kept
        ' on the form between calls.
        Dim logicGW As ZaiFwInputKbnLogicGW = New ZaiFwInputKbnLogicGW()
        Dim data As ZaiKbnNameInfoData = logicGW.GetInputKbn(UserContext)

        ' A missing or empty master rejects every non-empty value, because nothing could match it.
        If data Is Nothing OrElse data.M_ZaiKbnNameInfo.Count.Equals(0) Then
            txtKariInputKbn.SetError()
            ShowMessage("Zai_Err_SyohizeiInputKbn")
            txtKariInputKbn.Focus()
            Return True
        Else
            Dim i As Integer
            For i = 0 To data.M_ZaiKbnNameInfo.Count - 1

                ' String.Equals compares exactly, so any difference in case or padding makes the
                ' value fail. The first match returns False.
                If inputKbn.Equals(data.M_ZaiKbnNameInfo(i).KbnNameItemID) Then
                    Return False
                End If
            Next i
        End If
        ' Reached only when the loop finds no matching KbnNameItemID.
        txtKariInputKbn.SetError()
        ShowMessage("Zai_Err_SyohizeiInputKbn")
        txtKariInputKbn.Focus()
        Return True
    End Function

    ''' <summary>
    ''' 税率区分（借方）:入力税率区分が消費税税率マスタにあるかチェックします
    ''' </summary>
    ''' <param name="zeiritsuKbn"></param>
    ''' <returns></returns>
    Private Function IsCheckKariZeiritsuKbn(ByVal zeiritsuKbn As String) As Boolean


        ' An empty tax-rate class passes without consulting zeiritsuData.
        If zeiritsuKbn.Equals(String.Empty) Then
            Return False
        End If

        ' zeiritsuData is a form field filled outside this method. If it is Nothing, every
        ' non-empty value is rejected. An empty M_ZaiZeiritsu table also ends in rejection,
        ' because the loop then runs zero times.
        If zeiritsuData Is Nothing Then
            txtKariZeiritsuKbn.SetError()
            ShowMessage("Zai_Err_SyohizeiZeirituKbn")
            txtKariZeiritsuKbn.Focus()
            Return True
        Else
            Dim i As Integer
            For i = 0 To zeiritsuData.M_ZaiZeiritsu.Count - 1

                If zeiritsuKbn.Equals(zeiritsuData.M_ZaiZeiritsu(i).ZeiritsuKbn) Then
                    Return False
                End If
            Next i
        End If
        txtKariZeiritsuKbn.SetError()
        ShowMessage("Zai_Err_SyohizeiZeirituKbn")
        txtKariZeiritsuKbn.Focus()
        Return True
    End Function

    ''' <summary>
    ''' 科目コード（貸方・科目コード）：入力された貸方科目コードに該当する科目が有るかチェックします
    ''' </summary>
    Private Function IsCheckKashiKamokuCode() As Boolean
        ' Credit-side twin of IsCheckKariKamokuCode, where -1 from GetKamokuNaibuID means that no
        ' account matches.
        If txtKashiKamokuCode.GetKamokuNaibuID() = -1 Then
            txtKashiKamokuCode.SetError()
            ShowMessage("Zai_Err_KamokuCode")
            txtKashiKamokuCode.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 科目コード（貸方・科目コード）：前伝票の貸方科目コードに該当する科目が有るかチェックします
    ''' </summary>
    Private Function IsCheckPreKashiKamokuCode() As Boolean
        ' Reads the previous-slip credit account, but marks and focuses the entry-side credit
        ' account box.
        If uclPreKashiKamokuCode.GetKamokuNaibuID() = -1 Then
            txtKashiKamokuCode.SetError()
            ShowMessage("Zai_Err_KamokuCode")
            txtKashiKamokuCode.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 入力区分（貸方）：入力区分が「システム設定マスタ取引分類マスタ（入力区分）」に有るかチェックします
    ''' </summary>
    Private Function IsCheckKashiInputKbn(ByVal inputKbn As String) As Boolean
        ' Follows the same rules as the debit check: empty passes, a missing or empty master
        ' rejects, and otherwise an exact KbnNameItemID match is required.
        If inputKbn.Equals(String.Empty) Then
            Return False
        End If

        Dim logicGW As ZaiFwInputKbnLogicGW = New ZaiFwInputKbnLogicGW()
        Dim data As ZaiKbnNameInfoData = logicGW.GetInputKbn(UserContext)

        If data Is Nothing OrElse data.M_ZaiKbnNameInfo.Count.Equals(0) Then
            txtKashiInputKbn.SetError()
            ShowMessage("Zai_Err_SyohizeiInputKbn")
            txtKashiInputKbn.Focus()
            Return True
        Else
            Dim i As Integer
            For i = 0 To data.M_ZaiKbnNameInfo.Count - 1

                If inputKbn.Equals(data.M_ZaiKbnNameInfo(i).KbnNameItemID) Then
                    Return False
                End If
            Next i
        End If
        txtKashiInputKbn.SetError()
        ShowMessage("Zai_Err_SyohizeiInputKbn")
        txtKashiInputKbn.Focus()
        Return True
    End Function

    ''' <summary>
    ''' 税率区分（貸方）:入力税率区分が消費税税率マスタにあるかチェックします
    ''' </summary>
    ''' <param name="zeiritsuKbn"></param>
    ''' <returns></returns>
    Private Function IsCheckKashiZeiritsuKbn(ByVal zeiritsuKbn As String) As Boolean

        If zeiritsuKbn.Equals(String.Empty) Then
            Return False
        End If

        ' Uses the same zeiritsuData field as the debit check, so both sides validate against the
        ' same tax-rate list.
        If zeiritsuData Is Nothing Then
            txtKashiZeiritsuKbn.SetError()
            ShowMessage("Zai_Err_SyohizeiZeirituKbn")
            txtKashiZeiritsuKbn.Focus()
            Return True
        Else
            Dim i As Integer
            For i = 0 To zeiritsuData.M_ZaiZeiritsu.Count - 1

                If zeiritsuKbn.Equals(zeiritsuData.M_ZaiZeiritsu(i).ZeiritsuKbn) Then
                    Return False
                End If
            Next i
        End If
        txtKashiZeiritsuKbn.SetError()
        ShowMessage("Zai_Err_SyohizeiZeirituKbn")
        txtKashiZeiritsuKbn.Focus()
        Return True
    End Function

    ''' <summary>
    ''' 請求区分 ：入力された請求区分に該当する科目が有るかチェックします
    ''' </summary>
    ''' <param name="code"></param>
    ''' <param name="isKarikata"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCheckSeikyuKbn(ByVal code As String,
                                      ByVal isKarikata As Boolean) As Boolean

        ' An empty billing class passes without calling the gateway.
        If code.Equals(String.Empty) Then
            Return False
        End If

        Dim seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        ' The billing-class list depends on the slip date and on the UseKeikasochiOutSide and
        ' UseKeikasochiKimatsu flags from the first basic-info row. The same code can therefore
        ' pass for one date and fail for another, and basicInfoData must already hold at least one
        ' row.
        seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(UserContext,
                                                      GetDenpyoDate,
                                                      basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                                      basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
        'データが存在しなかった場合
        If seikyuKbnData Is Nothing OrElse seikyuKbnData.Count = 0 Then
            ' isKarikata picks the debit box when True and the credit box when False, both for the
            ' error mark and for the focus.
            If isKarikata Then
                txtKariSeikyuKbn.SetError()
            Else
                txtKashiSeikyuKbn.SetError()
            End If
            ShowMessage("Zai_Err_SyohizeiSeikyuKbn")
            If isKarikata Then
                txtKariSeikyuKbn.Focus()
            Else
                txtKashiSeikyuKbn.Focus()
            End If
            Return True

        End If
        '請求区分が存在したか
        If seikyuKbnData.FirstOrDefault(Function(y) y.Code.ToString().Equals(code)) Is Nothing Then
            '存在しなかった場合
            If isKarikata Then
                txtKariSeikyuKbn.SetError()
            Else
                txtKashiSeikyuKbn.SetError()
            End If
            ShowMessage("Zai_Err_SyohizeiSeikyuKbn")
            If isKarikata Then
                txtKariSeikyuKbn.Focus()
            Else
                txtKashiSeikyuKbn.Focus()
            End If
            Return True
        Else
            ' Returns False only when some entry's Code.ToString() equals code exactly. For
            ' example, a typed "1" matches an entry whose text is "1", but " 1" does not.
            Return False
        End If
    End Function

    ''' <summary>
    ''' 金額 ： 金額項目に対するチェックを行います
    ''' </summary>
    Private Function IsCheckKingaku(ByVal kingaku As Object) As Boolean
        ' An empty errID means no error. The three tests below are exclusive and run in order, so
        ' at most one message is shown.
        Dim errID As String = String.Empty
        ' When zero entry is disallowed, a zero amount is rejected. For example,
        ' ShiwakeKingakuZeroInputKbn False with kingaku 0 gives Zai_Err_DenpyoKingakuZero.
        If Not ShiwakeKingakuZeroInputKbn AndAlso NDec(kingaku) = 0 Then
            errID = "Zai_Err_DenpyoKingakuZero"              '金額ゼロ入力エラー
        ElseIf ShiwakeKingakuZeroInputKbn AndAlso kingaku Is Nothing Then
            ' When zero entry is allowed, a value that is Nothing is still rejected as blank, so
            ' some value, zero included, must be present.
            errID = "Zai_Err_KingakuBlank"              '金額未入力エラー
        ElseIf Not ShiwakeKingakuMinusInputKbn AndAlso NDec(kingaku) < 0 Then
            ' The minus error ID comes from ZaiFwUIUtil for the current UserContext rather than
            ' from a fixed string. For example, with zero allowed, minus disallowed and kingaku
            ' -500, the first two tests fail and this one fires.
            errID = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)               '金額マイナス入力エラー
        End If

        If Not errID.Equals(String.Empty) Then
            txtKingaku.SetError()
            ShowMessage(errID)
            txtKingaku.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 消費税額：ベリファイ画面の消費税額項目に入力値チェックを行います
    ''' </summary>
    Private Function IsCheckShohizeigaku(ByVal shohizeigaku As Object,
                                         ByVal kingaku As Object) As Boolean
        ' A tax amount of zero never trips the sign test or the size test, so zero tax passes
        ' whatever the amount is.
        Dim errID As String = String.Empty
        'エラーとなる条件：金額と消費税額の符号が異なる
        If (NDec(kingaku) > 0 AndAlso NDec(shohizeigaku) < 0) OrElse
           (NDec(kingaku) < 0 AndAlso NDec(shohizeigaku) > 0) Then
            ' Take kingaku 1000 with shohizeigaku -80: that is a sign mismatch. Kingaku -1000 with
            ' -1100 passes the sign test but fails the size test below, because 1000 is less than
            ' 1100. Equal sizes such as 1000 and 1000 pass.
            errID = "Zai_Err_ShohizeigakuSignMismatch"
        ElseIf Math.Abs(NDec(kingaku)) < Math.Abs(NDec(shohizeigaku)) Then
            '消費税額が金額を上回った時のエラー
            errID = "Zai_Err_ShohizeigakuOver"
        End If

        If Not errID.Equals(String.Empty) Then
            txtShohizeigaku.SetError()
            ShowMessage(errID)
            txtShohizeigaku.Focus()
            Return True
        End If
        Return False
    End Function

#Region "履歴データ作成処理"
    ''' <summary>
    ''' 履歴データの設定を行います 
    ''' </summary>
    Private Sub SetZaiHistory(ByVal shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow,
                                  ByVal renban As Integer,
                                  ByVal actionKbn As String)

        ' Builds one history row from the slip row and appends it to the in-memory historyData
        ' table. Nothing is written to storage here.
        Dim rowHistory As ZaiHistoryData.M_ZaiHistoryRow
        rowHistory = historyData.M_ZaiHistory.NewM_ZaiHistoryRow()

        rowHistory.JimushoID = UserContext.JimushoID
        rowHistory.NaibuID = UserContext.Komonsaki.NaibuID
        rowHistory.SerialNumber = shiwakeRow.SerialNumber
        rowHistory.Renban = renban
        rowHistory.ActionKbn = actionKbn
        rowHistory.UserID = UserContext.User.UserID
        ' The timestamp is the base time dbDateTime plus the stopwatch's elapsed time, so rows
        ' created later in the session carry later times for as long as myStopwatch keeps running.
        rowHistory.TimeStampDate = dbDateTime + myStopwatch.Elapsed
        ' ActionKinoKbn is fixed to "02" for every row this method builds.
        rowHistory.ActionKinoKbn = "02"
        ' The remaining fields copy the N-prefixed slip values as they stand: debit side, then
        ' credit side, then the shared fields. The caller decides renban and actionKbn.
        rowHistory.NDeleteKbn = shiwakeRow.NDeleteKbn
        rowHistory.NKessanKbn = shiwakeRow.NKessanKbn
        rowHistory.NDenpyoNumber = shiwakeRow.NDenpyoNumber
        rowHistory.NDenpyoDate = shiwakeRow.NDenpyoDate
        '借方
        rowHistory.NKariKamokuNaibuID = shiwakeRow.NKariKamokuNaibuID
        rowHistory.NKariHojoNaibuID = shiwakeRow.NKariHojoNaibuID
        rowHistory.NKariBumonNaibuID = shiwakeRow.NKariBumonNaibuID
        rowHistory.NKariKingaku = shiwakeRow.NKariKingaku
        rowHistory.NKariHasseigaku = shiwakeRow.NKariHasseigaku
        rowHistory.NKariKariUkeShohizei = shiwakeRow.NKariKariUkeShohizei
        rowHistory.NKariKariBaraiShohizei = shiwakeRow.NKariKariBaraiShohizei
        rowHistory.NKariInputKbn = shiwakeRow.NKariInputKbn
        rowHistory.NKariZeiritsuKbn = shiwakeRow.NKariZeiritsuKbn
        rowHistory.NKariKazeiKbn = shiwakeRow.NKariKazeiKbn
        rowHistory.NKariSeikyuKbn = shiwakeRow.NKariSeikyuKbn
        '貸方
        rowHistory.NKashiKamokuNaibuID = shiwakeRow.NKashiKamokuNaibuID
        rowHistory.NKashiHojoNaibuID = shiwakeRow.NKashiHojoNaibuID
        rowHistory.NKashiBumonNaibuID = shiwakeRow.NKashiBumonNaibuID
        rowHistory.NKashiKingaku = shiwakeRow.NKashiKingaku
        rowHistory.NKashiHasseigaku = shiwakeRow.NKashiHasseigaku
        rowHistory.NKashiKariUkeShohizei = shiwakeRow.NKashiKariUkeShohizei
        rowHistory.NKashiKariBaraiShohizei = shiwakeRow.NKashiKariBaraiShohizei

        rowHistory.NKashiInputKbn = shiwakeRow.NKashiInputKbn
        rowHistory.NKashiZeiritsuKbn = shiwakeRow.NKashiZeiritsuKbn
        rowHistory.NKashiKazeiKbn = shiwakeRow.NKashiKazeiKbn
        rowHistory.NKashiSeikyuKbn = shiwakeRow.NKashiSeikyuKbn
        '
        rowHistory.NKingaku = shiwakeRow.NKingaku
        rowHistory.NTekiyo = shiwakeRow.NTekiyo
        rowHistory.NTokureiName = shiwakeRow.NTokureiName
        rowHistory.NIsZeigakuOverWrite = shiwakeRow.NIsZeigakuOverWrite
        rowHistory.NIsZeigakuDenpyoOmit = shiwakeRow.NIsZeigakuDenpyoOmit

        ' The row joins historyData only here, after every field has been set.
        historyData.M_ZaiHistory.AddM_ZaiHistoryRow(rowHistory)
    End Sub

#End Region

    ''' <summary>
    ''' 追加処理をキャンセルします。
    ''' </summary>
    Private Sub CancelAddMode()
        ' Leaving add mode turns Mode off and enables the F7, F8, F11 and SF6 function keys again.
        Mode = False

        'ボタン使用可
        uclBaseFunction.F7Enabled = True
        uclBaseFunction.F8Enabled = True
        uclBaseFunction.F11Enabled = True
        uclBaseFunction.SF6Enabled = True

        ' With no loaded slips there is nothing to show, so the screen moves to the no-input
        ' state. Otherwise the last slip is shown.
        If rowShiwakeDenpyo.Length.Equals(0) Then
            '最後の伝票が表示されている状態
            SetNyuryokuHuka()
        Else
            ' denpyoPos is pointed at the last row before SetMaeDenpyo runs. For example, five
            ' loaded slips give position 4.
            denpyoPos = rowShiwakeDenpyo.Length - 1
            SetMaeDenpyo()
        End If
        ' Clearing the entry area and resetting the tab stops run after either branch, so both
        ' states end with an empty entry area.
        ClearInputDenpyo()
        ShtVerifySetteiTabStop()

    End Sub

    ''' <summary>
    ''' Runs the consumption-tax class logic check on the slip shown in the previous-slip area.
    ''' Returns True on an error, and False when tax processing is off or the data passes.
    ''' </summary>
    Private Function MaeShohizeiKbnLogicCheck() As Boolean
        '消費税処理を使用しなかったら終了
        If Not IsUseShohizei() Then
            Return False
        End If

        Dim shiwakeData As ZaiShiwakeDenpyoData = New ZaiShiwakeDenpyoData()
        Dim shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = shiwakeData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()

        shiwakeRow.JimushoID = UserContext.JimushoID
        shiwakeRow.NaibuID = UserContext.Komonsaki.NaibuID
        ' Reads rowShiwakeDenpyo at denpyoPos, so denpyoPos must be a valid index when this method
        ' is called.
        shiwakeRow.SerialNumber = rowShiwakeDenpyo(denpyoPos).SerialNumber
        shiwakeRow.NDenpyoNumber = txtPreDenpyoNumber.DBValue
        ' The previous-slip month and day become a Date through GappiToNengetsu, which uses the
        ' selected period and the input start month.
        shiwakeRow.DenpyoDate = GappiToNengetsu(CInt(txtPreDenpyoDateMonth.CalculateValue),
                                                CInt(txtPreDenpyoDateDay.CalculateValue))

        '借方
        shiwakeRow.NKariKamokuNaibuID = uclPreKariKamokuCode.GetNaibuIDDBValue()
        shiwakeRow.NKariHojoNaibuID = uclPreKariHojoCode.GetNaibuIDDBValue()
        shiwakeRow.NKariBumonNaibuID = uclPreKariBumonCode.GetBumonNaibuID()
        shiwakeRow.NKariInputKbn = txtPreKariInputKbn.DBValue
        shiwakeRow.NKariZeiritsuKbn = txtPreKariZeiritsuKbn.DBValue
        shiwakeRow.NKariKazeiKbn = txtPreKariKazeiKbn.DBValue
        ' Billing classes are stored through GetSeikyuKbnWithCode rather than as the raw typed
        ' code.
        shiwakeRow.NKariSeikyuKbn = GetSeikyuKbnWithCode(txtPreKariSeikyuKbn.DBValue)
        '貸方
        shiwakeRow.NKashiKamokuNaibuID = uclPreKashiKamokuCode.GetNaibuIDDBValue()
        shiwakeRow.NKashiHojoNaibuID = uclPreKashiHojoCode.GetNaibuIDDBValue()
        shiwakeRow.NKashiBumonNaibuID = uclPreKashiBumonCode.GetBumonNaibuID()
        shiwakeRow.NKashiInputKbn = txtPreKashiInputKbn.DBValue
        shiwakeRow.NKashiZeiritsuKbn = txtPreKashiZeiritsuKbn.DBValue
        shiwakeRow.NKashiKazeiKbn = txtPreKashiKazeiKbn.DBValue
        shiwakeRow.NKashiSeikyuKbn = GetSeikyuKbnWithCode(txtPreKashiSeikyuKbn.DBValue)
        '
        shiwakeRow.NKingaku = txtPreKingaku.DBValue
        shiwakeRow.NTekiyo = txtPreTekiyo.DBValue
        '特例名とメモは計上時のみ入力

        shiwakeData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeRow)

        ' The one-row dataset exists only for this check. Any error mark and focus land on the
        ' entry-side boxes that SetErrorMessage chooses.
        Return SetErrorMessage(shiwakeData)
    End Function

    ''' <summary>
    ''' Entry-area counterpart of MaeShohizeiKbnLogicCheck, and likewise returns False when tax
    ''' processing is off.
    ''' </summary>
    Private Function InputShohizeiKbnLogicCheck() As Boolean
        '消費税処理を使用しなかったら終了
        If Not IsUseShohizei() Then
            Return False
        End If

        Return SetErrorMessage(GetInputAreaShohizeiKbnLogicCheck())
    End Function

    ''' <summary>
    ''' 伝票データの入力内容から消費税区分ロジックチェック用データを作成します
    ''' </summary>
    Private Function GetInputAreaShohizeiKbnLogicCheck() As ZaiShiwakeDenpyoData
        ' Has the same layout as the row built in MaeShohizeiKbnLogicCheck, but is filled from the
        ' entry controls and takes its date from GetDenpyoDate. The serial number still comes from
        ' rowShiwakeDenpyo at denpyoPos.
        Dim shiwakeData As ZaiShiwakeDenpyoData = New ZaiShiwakeDenpyoData()
        Dim shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = shiwakeData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()

        shiwakeRow.JimushoID = UserContext.JimushoID
        shiwakeRow.NaibuID = UserContext.Komonsaki.NaibuID
        shiwakeRow.SerialNumber = rowShiwakeDenpyo(denpyoPos).SerialNumber
        shiwakeRow.NDenpyoNumber = txtDenpyoNumber.DBValue
        shiwakeRow.DenpyoDate = GetDenpyoDate

        '借方
        shiwakeRow.NKariKamokuNaibuID = txtKariKamokuCode.GetNaibuIDDBValue()
        shiwakeRow.NKariHojoNaibuID = txtKariHojoCode.GetNaibuIDDBValue()
        shiwakeRow.NKariBumonNaibuID = txtKariBumonCode.GetBumonNaibuID()
        shiwakeRow.NKariInputKbn = txtKariInputKbn.DBValue
        shiwakeRow.NKariZeiritsuKbn = txtKariZeiritsuKbn.DBValue
        shiwakeRow.NKariKazeiKbn = txtKariKazeiKbn.DBValue
        shiwakeRow.NKariSeikyuKbn = GetSeikyuKbnWithCode(txtKariSeikyuKbn.DBValue)
        '貸方
        shiwakeRow.NKashiKamokuNaibuID = txtKashiKamokuCode.GetNaibuIDDBValue()
        shiwakeRow.NKashiHojoNaibuID = txtKashiHojoCode.GetNaibuIDDBValue()
        shiwakeRow.NKashiBumonNaibuID = txtKashiBumonCode.GetBumonNaibuID()
        shiwakeRow.NKashiInputKbn = txtKashiInputKbn.DBValue
        shiwakeRow.NKashiZeiritsuKbn = txtKashiZeiritsuKbn.DBValue
        shiwakeRow.NKashiKazeiKbn = txtKashiKazeiKbn.DBValue
        shiwakeRow.NKashiSeikyuKbn = GetSeikyuKbnWithCode(txtKashiSeikyuKbn.DBValue)
        '
        shiwakeRow.NKingaku = txtKingaku.DBValue
        shiwakeRow.NTekiyo = txtTekiyo.DBValue
        '特例名とメモは計上時のみ入力

        shiwakeData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeRow)

        Return shiwakeData
    End Function

    Private Function SetErrorMessage(ByVal shiwakeKazeiData As ZaiShiwakeDenpyoData) As Boolean
        ' Returns False only for KazeiKbnLogicErrResult.None, and every other result returns True
        ' after the Select.
        Select Case CallKazeiKbnErrCheckLogic(shiwakeKazeiData)

            Case KazeiKbnLogicErrResult.None
                Return False

            Case KazeiKbnLogicErrResult.KariKazeiKbn
                txtKariKazeiKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiKazeiKbn")
                txtKariKazeiKbn.Focus()
            ' On the debit side, the KariKariUkeShohizei result is reported on the input-class box
            ' and the KariKariBaraiShohizei result on the tax-rate box.
            Case KazeiKbnLogicErrResult.KariKariUkeShohizei, KazeiKbnLogicErrResult.KariInputKbn
                txtKariInputKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiInputKbn")
                txtKariInputKbn.Focus()
            Case KazeiKbnLogicErrResult.KariKariBaraiShohizei, KazeiKbnLogicErrResult.KariZeiritsuKbn
                txtKariZeiritsuKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiZeirituKbn")
                txtKariZeiritsuKbn.Focus()
            Case KazeiKbnLogicErrResult.KariSeikyuKbn
                txtKariSeikyuKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiSeikyuKbn")
                txtKariSeikyuKbn.Focus()

            ' Each credit-side result maps to its own box and message.
            Case KazeiKbnLogicErrResult.KashiKazeiKbn
                txtKashiKazeiKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiKazeiKbn")
                txtKashiKazeiKbn.Focus()
            Case KazeiKbnLogicErrResult.KashiInputKbn
                txtKashiInputKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiInputKbn")
                txtKashiInputKbn.Focus()
            Case KazeiKbnLogicErrResult.KashiZeiritsuKbn
                txtKashiZeiritsuKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiZeirituKbn")
                txtKashiZeiritsuKbn.Focus()
            Case KazeiKbnLogicErrResult.KashiSeikyuKbn
                txtKashiSeikyuKbn.SetError()
                ShowMessage("Zai_Err_SyohizeiSeikyuKbn")
                txtKashiSeikyuKbn.Focus()
        End Select

        ' A result with no matching Case still returns True, but it shows no message and moves no
        ' focus.
        Return True
    End Function

    ''' <summary>
    ''' 期コンボボックスの期の月（年）コンボボックスの指定された月の日付を実数にする関数
    ''' </summary>
    ''' <param name="month">月</param>
    ''' <param name="day">日</param>
    ''' <returns></returns>
    Private Function GappiToNengetsu(ByVal month As Integer, ByVal day As Integer) As Date
        ' Converts a month and day to a Date using the period selected in uclVerifyTsuki and
        ' ShiwakeInputKaishiTsuki from the first basic-info row, so basicInfoData must be loaded.
        Return tsukisuCalcLogicGW.ConvertGappiToNengetsuDBLess(UserContext,
                                                               uclVerifyTsuki.KiKbn,
                                                               month, day,
                                                               basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
    End Function

    ''' <summary>
    ''' 帳票出力帳票出力年月パネルから年月(Date)を取得します。
    ''' </summary>
    ''' <returns>年月(Date)</returns>
    Private Function TsukiFromDate() As Date
        ' Returns the start date of the month chosen in uclVerifyTsuki, with KiKbn cast to
        ' FwConst.KiKbn and Value converted by CInt.
        Return tsukisuCalcLogicGW.GetTsukiFromDate(UserContext,
                                                   CType(uclVerifyTsuki.KiKbn, FwConst.KiKbn),
                                                   CInt(uclVerifyTsuki.Value))
    End Function

    ''' <summary>
    ''' 帳票出力帳票出力年月パネルから年月(Date)を取得します。
    ''' </summary>
    ''' <returns>年月(Date)</returns>
    Private Function TsukiToDate() As Date
        ' When no month is selected, the tax-rate valid date for FwConst.KiKbn.TouKi is returned
        ' instead of a month end.
        If uclVerifyTsuki.Value Is Nothing Then
            Return ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, FwConst.KiKbn.TouKi)
        End If

        ' Otherwise the gateway supplies the end date, using NInt on the selected value and the
        ' input start month from the first row of basicInfoData.
        Return tsukisuCalcLogicGW.GetTsukiToDateDBLess(UserContext,
                                                       CType(uclVerifyTsuki.KiKbn, FwConst.KiKbn),
                                                       NInt(uclVerifyTsuki.Value),
                                                       basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
    End Function
End Class
