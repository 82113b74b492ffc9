' Validates and runs a bulk replacement of 仕訳 rows on this form. IsToKingakuErrorCheck and
' CheckInvoiceSiwake are guard checks that return True when processing must stop. IkkatsuChikan
' collects the before/after criteria from the input controls and, in multi-user mode, locks the
' affected months. It then calls the replacement service twice: once to fill a confirmation list
' dialog, and once with the rows the user kept. CheckInvoiceSiwake and IkkatsuChikan apply the
' same exclusion rules to the rows in chikanTaishoDenpyo, and ShowProgress and CloseProgress share
' the myProgress field, which the checks clear before showing any message.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiSpIkkatsuChikan
    Inherits FormBase
    Implements IZaiFwBaseDataInterface

#Region "定数"
#End Region

#Region "変換先金額のエラーチェック"
    ''' <summary>
    ''' 変換先金額のエラーチェック
    ''' </summary>
    Private Function IsToKingakuErrorCheck() As Boolean

        '金額の必須チェック
        If Not txtToKingaku.Value Is Nothing AndAlso txtToKingaku.CalculateValue = 0 AndAlso ShiwakeKingakuZeroInputKbn = False Then

            ' Reached when the field holds a value whose computed amount is exactly 0 and
            ' ShiwakeKingakuZeroInputKbn is False; an empty field (Value Nothing) passes both
            ' branches. The error mark is cleared once the message returns, so only focus stays on
            ' the field, and True here means an error was found.
            CloseProgress()
            txtToKingaku.SetError()

            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_AfterReplace")

            txtToKingaku.ClearError()
            Call txtToKingaku.Focus()
            Return True
        ElseIf Not txtToKingaku.Value Is Nothing AndAlso txtToKingaku.CalculateValue < 0 AndAlso ShiwakeKingakuMinusInputKbn = False Then

            ' Same sequence for a negative amount when ShiwakeKingakuMinusInputKbn is False, with
            ' the message ID chosen by ZaiFwUIUtil from the user context; -500 lands here, while 0
            ' with zero input allowed passes because 0 < 0 is false.
            CloseProgress()
            txtToKingaku.SetError()

            UIUtil.ShowMessage(Me.UserContext, ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext))

            txtToKingaku.ClearError()
            Call txtToKingaku.Focus()
            Return True
        End If

        ' False means the amount is acceptable: empty, positive, or zero or negative where the
        ' matching flag allows it.
        Return False
    End Function
#End Region

#Region "インボイス番号入力外の仕訳存在チェック"
    ''' <summary>
    ''' インボイス番号入力外の仕訳存在チェック
    ''' </summary>
    Private Function CheckInvoiceSiwake() As Boolean
        ' Set to True as soon as one row matches a rule that IkkatsuChikan also uses to leave a
        ' row out of its serial list.
        Dim existInvoiceOutSubstitute As Boolean = False

        If chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo _
            .FirstOrDefault(Function(x) x.IsZeigakuOverWrite OrElse
                            (x.IsZeigakuDenpyoOmit _
                             AndAlso (x.KariInputKbn = "1" OrElse x.KashiInputKbn = "1"))) _
            IsNot Nothing Then
            ' 仮貸どちらかで税額上書き可

            existInvoiceOutSubstitute = True
        Else
            ' Reached only when no row has the tax-overwrite or tax-omit condition; billing
            ' categories are fetched per row because they depend on each row's DenpyoDate, and the
            ' loop stops at the first row that qualifies.
            For Each datarow In chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo
                Dim seikyuInfo As IEnumerable(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(UserContext,
                       datarow.DenpyoDate,
                       KomonsakiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                       KomonsakiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

                Dim seikyuKariKbn As ZaiFwSeikyuKbnData = seikyuInfo.FirstOrDefault(Function(x)
                                                                                        Return x.SeikyuKbn = datarow.KariSeikyuKbn
                                                                                    End Function)

                ' A KariSeikyuKbn that matches no entry in seikyuInfo leaves seikyuKariKbn Nothing
                ' and does not count as an exclusion; the credit side below follows the same rule.
                If seikyuKariKbn IsNot Nothing AndAlso seikyuKariKbn.ControlKbn <> "0" Then
                    ' 請求区分 不課税仮のコントロール区分が0以外

                    existInvoiceOutSubstitute = True
                    Exit For

                End If

                Dim seikyuKashiKbn As ZaiFwSeikyuKbnData = seikyuInfo.FirstOrDefault(Function(x)
                                                                                         Return x.SeikyuKbn = datarow.KashiSeikyuKbn
                                                                                     End Function)

                If seikyuKashiKbn IsNot Nothing AndAlso seikyuKashiKbn.ControlKbn <> "0" Then
                    ' 請求区分 不課税貸のコントロール区分が0以外

                    existInvoiceOutSubstitute = True
                    Exit For

                End If
            Next
        End If

        ' Returns True only when the user answers anything but Yes, meaning cancel; with no
        ' matching rows no dialog is shown and False is returned.
        If existInvoiceOutSubstitute Then
            If UIUtil.ShowConfirmMessage(My.Resources.frmZaiSpIkkatsuChikan_OutsideShiwake,
                          MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then
                Return True
            End If
        End If

        Return False
    End Function
#End Region

#Region "一括置換"
    ''' <summary>
    ''' 置換処理
    ''' </summary>
    ''' <returns>成功時：true、エラー時：false</returns>
    Private Function IkkatsuChikan() As Boolean
        ' Starts as a copy of m_AfterTsukisu, so adding months below leaves that field's list
        ' unchanged.
        Dim tmpUpdateMasterList As List(Of Integer)
        Dim FromTsukisu As Integer
        Dim ToTsukisu As Integer
        Dim tsukiLockFlg As Boolean
        Dim returnValue As Boolean
        ' Internal-ID value that makes the matching criterion go to the service as DBNull instead
        ' of the control's code.
        Const SELECT_ERROR_VALUE As Integer = -1

        Try
            tmpUpdateMasterList = New List(Of Integer)(m_AfterTsukisu)
            FromTsukisu = 0
            ToTsukisu = 0
            tsukiLockFlg = False

            Dim gw As ZaiSpIkkatsuChikanBusinessLogicGW = New ZaiSpIkkatsuChikanBusinessLogicGW()

            Dim parameter As New ZaiSpIkkatsuChikanResultData
            parameter.KiKbn = KiKbn
            parameter.FromTsuki = DenpyoDateMonthFrom
            parameter.ToTsuki = DenpyoDateMonthTo
            parameter.BeforeTsuki = txtFromMonth.DBValue
            parameter.BeforeHi = txtFromDay.DBValue
            ' Each criterion falls back to DBNull when its picker reports -1, so a From account
            ' whose internal ID is -1 sends no account code even if KamokuCode holds text.
            Select Case uclFromKamokuHojoCode.GetKamokuNaibuID()
                Case SELECT_ERROR_VALUE
                    parameter.BeforeKamokuCode = DBNull.Value
                Case Else
                    parameter.BeforeKamokuCode = uclFromKamokuHojoCode.KamokuCode
            End Select
            Select Case uclFromKamokuHojoCode.GetHojoNaibuID()
                Case SELECT_ERROR_VALUE
                    parameter.BeforeHojoCode = DBNull.Value
                Case Else
                    parameter.BeforeHojoCode = uclFromKamokuHojoCode.HojoCode
            End Select
            Select Case uclFromBumonCode.GetBumonNaibuID()
                Case SELECT_ERROR_VALUE
                    parameter.BeforeBumonCode = DBNull.Value
                Case Else
                    parameter.BeforeBumonCode = uclFromBumonCode.Text
            End Select

            parameter.BeforeKingaku = txtFromKingaku.DBValue
            parameter.BeforeTekiyo = txtFromTekiyo.DBValue
            parameter.BeforeKazeikbn = uclFromKazeiKbn.DBValue
            ' Index 0 of the tax-rate combo is sent as DBNull; any other index sends its item
            ' value as a string.
            Select Case uclFromZeiritsuKbn.SelectedIndex
                Case 0
                    parameter.BeforeZeiritsukbn = DBNull.Value
                Case Else
                    parameter.BeforeZeiritsukbn = CStr(uclFromZeiritsuKbn.SelectedItem.Value)
            End Select
            parameter.BeforeKessankbn = txtFromKessanKbn.DBValue

            ' The After fields mirror the Before fields above, with the same DBNull rules, taken
            ' from the To controls.
            parameter.AfterTsuki = txtToMonth.DBValue
            parameter.AfterHi = txtToDay.DBValue
            Select Case uclToKamokuHojoCode.GetKamokuNaibuID()
                Case SELECT_ERROR_VALUE
                    parameter.AfterKamokuCode = DBNull.Value
                Case Else
                    parameter.AfterKamokuCode = uclToKamokuHojoCode.KamokuCode
            End Select
            Select Case uclToKamokuHojoCode.GetHojoNaibuID()
                Case SELECT_ERROR_VALUE
                    parameter.AfterHojoCode = DBNull.Value
                Case Else
                    parameter.AfterHojoCode = uclToKamokuHojoCode.HojoCode
            End Select
            Select Case uclToBumonCode.GetBumonNaibuID()
                Case SELECT_ERROR_VALUE
                    parameter.AfterBumonCode = DBNull.Value
                Case Else
                    parameter.AfterBumonCode = uclToBumonCode.Text
            End Select
            parameter.AfterKingaku = txtToKingaku.DBValue
            parameter.AfterTekiyo = txtToTekiyo.DBValue
            parameter.AfterKazeikbn = uclToKazeiKbn.DBValue
            Select Case uclToZeiritsuKbn.SelectedIndex
                Case 0
                    parameter.AfterZeiritsukbn = DBNull.Value
                Case Else
                    parameter.AfterZeiritsukbn = CStr(uclToZeiritsuKbn.SelectedItem.Value)
            End Select
            parameter.AfterKessankbn = txtToKessanKbn.DBValue

            ' Months are locked only in multi-user mode; otherwise FromTsukisu and ToTsukisu stay
            ' 0 and tsukiLockFlg stays False, so Finally does nothing.
            If ZaiFwUIUtil.IsMultiUserEnable() Then
                Dim logicGW = New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
                FromTsukisu = logicGW.ConvertTsukiToTsukisuDBLess(UserContext, KiKbn, DenpyoDateMonthFrom, m_KomonsakiZaimuBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
                ToTsukisu = logicGW.ConvertTsukiToTsukisuDBLess(UserContext, KiKbn, DenpyoDateMonthTo, m_KomonsakiZaimuBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

                ' Each month index in the range is shifted by KessanTsuki when KiKbn is 0; with
                ' KessanTsuki 3 and a range of 1 to 2, months 4 and 5 are added unless the list
                ' already holds them, which keeps it free of duplicates.
                For i As Integer = FromTsukisu To ToTsukisu
                    ' 仕訳がある月に加えておく
                    Dim j As Integer = i + If(KiKbn = 0, KessanTsuki, 0)

                    If tmpUpdateMasterList.Contains(j) = False Then
                        tmpUpdateMasterList.Add(j)
                    End If
                Next
                ' A result of 1 means a month is occupied; any other count is taken as a
                ' successful lock.
                Dim occupyCheckCount As Integer = New ZaiFwCommonLogicGW().UpdateGetsujiSelecterData(UserContext, tmpUpdateMasterList)
                '専有中チェック 
                If occupyCheckCount = 1 Then
                    ' 排他エラー
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    ' tsukiLockFlg is still False here, so the Finally block sends no release for
                    ' this attempt.
                    Return False
                End If
                ' Set only after the lock call succeeds, so Finally reissues the call only for a
                ' lock this method took.
                tsukiLockFlg = True
            End If

            ' Builds the list of rows to replace with the same exclusion rules as
            ' CheckInvoiceSiwake, but checks every row instead of stopping at the first match.
            Dim serialList As New List(Of Integer)
            For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In chikanTaishoDenpyo.C_ZaiShiwakeSearchKekkaInfo.Rows
                Dim bln As Boolean = False
                '値の照合
                If row.IsZeigakuOverWrite Then
                    '税額上書き可なら問題なし。 除外
                    bln = True
                ElseIf row.IsZeigakuDenpyoOmit AndAlso (row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1") Then
                    '仮貸どちらかが税額入力内&税額補完しない＝伝票真集計にて仮貸どちらかの税額を補完しないため、
                    '　仮２/貸２金額置換が不可　除外
                    bln = True
                Else
                    ' Both the debit and the credit category are checked, and either one having a
                    ' ControlKbn other than "0" excludes the row.
                    Dim seikyuInfo As IEnumerable(Of ZaiFwSeikyuKbnData)
                    seikyuInfo = seikyuKbnLogicGW.GetSeikyuKbn(UserContext,
                           row.DenpyoDate,
                           KomonsakiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                           KomonsakiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

                    Dim seikyuKariKbn As ZaiFwSeikyuKbnData
                    seikyuKariKbn = seikyuInfo.FirstOrDefault(Function(x)
                                                                  Return x.SeikyuKbn = row.KariSeikyuKbn
                                                              End Function)
                    If Not seikyuKariKbn Is Nothing AndAlso seikyuKariKbn.ControlKbn <> "0" Then
                        bln = True
                    End If

                    Dim seikyuKashiKbn As ZaiFwSeikyuKbnData
                    seikyuKashiKbn = seikyuInfo.FirstOrDefault(Function(x)
                                                                   Return x.SeikyuKbn = row.KashiSeikyuKbn
                                                               End Function)
                    If Not seikyuKashiKbn Is Nothing AndAlso seikyuKashiKbn.ControlKbn <> "0" Then
                        bln = True
                    End If
                End If
                If bln = False Then
                    serialList.Add(row.SerialNumber) '除外でない場合
                End If
            Next

            ' Serial numbers become one comma-separated string, so 12, 15 and 20 become
            ' "12,15,20"; if every row was excluded the string is empty.
            parameter.SerialNumber = String.Join(",", serialList.ConvertAll(Of String)(Function(t) t.ToString()).ToArray())

            '処理ダイアログ終了
            CloseProgress()

            'サービスコール（置換の結果(関連する伝票を全て取得)を取得）
            Dim frmZaiSpIkkatsuChikanList As New frmZaiSpIkkatsuChikanList
            ' The list dialog receives the original rows and the result of a first service call
            ' with mode 1, made before any confirmation; End Using disposes the form on every path
            ' out of the block.
            Using (frmZaiSpIkkatsuChikanList)
                frmZaiSpIkkatsuChikanList.ChikanBeforeDenpyo = chikanTaishoDenpyo
                frmZaiSpIkkatsuChikanList.ChikanAfterDenpyo = gw.IkkatsuChikan(Me.UserContext, parameter, 1)
                frmZaiSpIkkatsuChikanList.KanjoKamokuData = IZaiFwBaseData.IKanjoKamokuData
                frmZaiSpIkkatsuChikanList.BumonInfoData = BumonInfoData
                frmZaiSpIkkatsuChikanList.KazeiKbnInfoData = m_KazeiKbnInfoData

                ' Only OK leads to the second call, whose serial numbers come from the dialog's
                ' ReturnValue rather than serialList, so the user's selection decides which rows
                ' go to the mode 0 call.
                If FormController.Instance.ShowDialog(frmZaiSpIkkatsuChikanList, Me) = Windows.Forms.DialogResult.OK Then
                    ShowProgress()
                    parameter.SerialNumber = String.Join(",", frmZaiSpIkkatsuChikanList.ReturnValue.ConvertAll(Of String)(Function(t) t.ToString()).ToArray())
                    gw.IkkatsuChikan(Me.UserContext, parameter, 0)
                    ' Keeps the chosen serial numbers on the form after the replacement.
                    Me.SerialNumberList = New ArrayList(frmZaiSpIkkatsuChikanList.ReturnValue.ToArray())

                    If ZaiFwUIUtil.IsMultiUserEnable() Then
                        '自分自身よりも先に確定すると勘定残高の再集計が行われないため、確定時データベースアップデート
                        Call New ZaiFwCommonLogicGW().SetMasterUpdate(UserContext, Fw.Data.ZaiFwConst.UpdateMaster.Shiharai_Nyukin, String.Empty, String.Empty)
                    End If

                    ' Returning from inside Using and Try still disposes the dialog and runs
                    ' Finally, which clears the month lock.
                    Return True
                End If
            End Using
            gw = Nothing
            ' Reached when the dialog closes with any result other than OK.
            returnValue = False
        Finally
            ' Runs on normal return, early return and exceptions alike; since there is no Catch,
            ' an exception still propagates after this block.
            If tsukiLockFlg Then
                Dim logicGW As New ZaiFwCommonLogicGW()
                ' システムロック情報を削除する
                tmpUpdateMasterList.Clear()

                ' The list is rebuilt from the month range alone, without the m_AfterTsukisu
                ' entries, before the second UpdateGetsujiSelecterData call; in the example above
                ' it holds 4 and 5.
                For i As Integer = FromTsukisu To ToTsukisu
                    ' 仕訳がある月に加え直す
                    tmpUpdateMasterList.Add(i + If(KiKbn = 0, KessanTsuki, 0))
                Next

                logicGW.UpdateGetsujiSelecterData(UserContext, tmpUpdateMasterList)
            End If
        End Try

        Return returnValue


    End Function

    ''' <summary>
    ''' 空白以外かの解析
    ''' </summary>
    ''' <param name="textValue"></param>
    ''' <returns>Except:空白の場合</returns>
    ''' <remarks>SQLインジェクション対策</remarks>
    Private Function IsEmptyText(textValue As String) As Boolean
        '空白の場合
        If textValue.Equals(String.Empty) Then
            ' Only the exact empty string counts, so " " returns False, and a Nothing argument
            ' throws because Equals is called on it.
            Return True
        End If

        Return False
    End Function


    ''' <summary>
    ''' SQL Escape
    ''' </summary>
    ''' <param name="escMoziretsu">Escape対象値</param>
    ''' <returns>Escape後の値</returns>
    ''' <remarks>SQLインジェクション対策</remarks>
    Private Function Esc(escMoziretsu As String) As String
        ' Doubles each single quote, so it's becomes it''s.
        Return escMoziretsu.Replace("'", "''")
    End Function


    ''' <summary>
    ''' Regex
    ''' </summary>
    ''' <param name="escMoziretsu">Escape対象値</param>
    ''' <returns>Escape後の値</returns>
    ''' <remarks>SQLインジェクション対策</remarks>
    Private Function WildCardEsc(escMoziretsu As String) As String
        ' Quotes are doubled first, then each [, ], * or % is wrapped in brackets so it is matched
        ' literally; "50%*" becomes "50[%][*]".
        Return Regex.Replace(Esc(escMoziretsu), "([\[\]*%])", "[$1]")
    End Function

#End Region

#Region "プログレス"
    ''' <summary>
    ''' プログレス表示
    ''' </summary>
    Private Sub ShowProgress()
        ' Each call replaces the myProgress reference with a new dialog shown over this form, and
        ' CloseProgress is the only code here that closes it.
        myProgress = New JalnorexProgressDialog
        '処理中メッセージを表示する
        myProgress.Title = "処理中....."
        myProgress.Message = "ただいま処理中です。" & vbCrLf & _
                                  "しばらくお待ちください。"
        myProgress.TextVisible = True
        myProgress.UseWaitMessage = True
        myProgress.Maximum = 100
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
        myProgress.Show(Me)
    End Sub

    ''' <summary>
    ''' プログレス終了(共通処理)
    ''' </summary>
    Private Sub CloseProgress()
        '処理ダイアログ開始・終了
        If Not myProgress Is Nothing Then
            ' Setting the field to Nothing makes repeated CloseProgress calls do nothing, so the
            ' checks and IkkatsuChikan can call it before any message.
            myProgress.Close()
            myProgress = Nothing
        End If
    End Sub
#End Region

#Region "例外処理"
    ''' <summary>
    ''' 例外発生時の終了
    ''' </summary>
    ''' <param name="ex">例外</param>
    Private Sub ChikanException(ByVal ex As Exception)
        ' The innermost exception is examined, so a SqlException wrapped in other exceptions is
        ' still recognised.
        Dim baseEx As Exception = ex.GetBaseException()
        If (TypeOf baseEx Is System.Data.SqlClient.SqlException) Then
            ' For SQL error numbers -2 and 1205, the progress dialog is closed and a dedicated
            ' message naming the button text is shown instead of the generic error.
            If (DirectCast(baseEx, System.Data.SqlClient.SqlException).Number = -2 OrElse DirectCast(baseEx, System.Data.SqlClient.SqlException).Number = 1205) Then
                CloseProgress()

                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_WriteWaitShiwakeShori", "Shori", btnChikan.Text)
                Return
            End If
        End If
        ' Every other exception, including other SQL errors, shows the generic error with the
        ' original exception, and the progress dialog is left as it is.
        UIUtil.ShowErrorMessage("置換ボタン押下時に例外が発生しました。", ex)
    End Sub
#End Region
End Class
