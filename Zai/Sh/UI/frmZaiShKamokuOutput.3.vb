' A keyboard-driven screen that collects the conditions for a per-kamoku report, checks them, asks
' a service gateway to build the report data and hands that data to the print engine. The inputs
' are a month range, four option groups, a jigyo kbn combo, a From/To kamoku code range and up to
' ten individually chosen kamoku codes. F9 runs the whole path: Validate, ShowProgress,
' IsValidForm, reading the controls, a DataSet of chosen codes, CreateReportData, and finally
' printing. The validation helpers close the progress display themselves when they fail, and the
' Finally block in F9 closes it again on every exit. InitOutputJigyoKbn fills the combo, and
' whether the sixth-business item appears depends on GetItaruDate, which reads the optOutputKbn0
' button.
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShKamokuOutputResultData
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiShKamokuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " フォーム内KeyDown "

    ''' <summary>
    ''' F9:出力開始の処理を行います。
    ''' </summary>
    Private Sub frmZaiShKamokuOutput_F9KeyDown() Handles Me.F9KeyDown
        ' The Finally block below closes the progress display on every exit path, including the
        ' early returns before ShowProgress and after a failed check.
        Try

            ' Form.Validate returns False when validation of the active control is cancelled;
            ' nothing is then checked or output.
            If Me.Validate = False Then
                Return
            End If

            '処理中プログレスバー表示
            Me.ShowProgress()

            '入力チェック
            If IsValidForm() = False Then
                ' IsValidForm has already closed the progress display, shown its message and
                ' focused the failing control.
                Return
            End If

            Dim FromOutputMonth As Integer = CInt(uclFromOutputMonth.Value)
            Dim ToOutputMonth As Integer = CInt(uclToOutputMonth.Value)
            Dim OutputKbn As Integer
            ' The mapping is inverted: optOutputKbn0 sends 1 and optOutputKbn1 sends 0. If no
            ' button in a group is checked, the Integer keeps its default of 0, here and in the
            ' groups below.
            If optOutputKbn0.Checked Then
                OutputKbn = 1
            ElseIf optOutputKbn1.Checked Then
                OutputKbn = 0
            End If
            Dim KessanShiwakeKbn As Integer
            If optKessanShiwake0.Checked Then
                KessanShiwakeKbn = 0
            ElseIf optKessanShiwake1.Checked Then
                KessanShiwakeKbn = 1
            End If
            Dim KazeiShiireDenpyoKbn As Integer
            If optKazeiShiireDenpyo0.Checked Then
                KazeiShiireDenpyoKbn = 0
            ElseIf optKazeiShiireDenpyo1.Checked Then
                KazeiShiireDenpyoKbn = 1
            End If
            ' The values 0, 1 and 2 match the all, range and individual branches of IsValidForm.
            Dim OutputKamokuKbn As Integer
            If optOutputKamoku0.Checked Then
                OutputKamokuKbn = 0
            ElseIf optOutputKamoku1.Checked Then
                OutputKamokuKbn = 1
            ElseIf optOutputKamoku2.Checked Then
                OutputKamokuKbn = 2
            End If

            ' The From/To codes are sent trimmed whatever OutputKamokuKbn is, so the service
            ' receives them even outside range mode.
            Dim FromKamokuCode As String = uclFromKamokuCode.Text.Trim
            Dim ToKamokuCode As String = uclToKamokuCode.Text.Trim

            Dim jigyoKbn As Integer
            ' When InitOutputJigyoKbn has disabled and cleared the combo, nothing is selected and
            ' the value falls back to JigyoKbnAll, the same value as the combo's "all" item.
            If cboOutputJigyoKbn.SelectedItem Is Nothing Then
                jigyoKbn = JigyoKbnAll
            Else
                jigyoKbn = CInt(cboOutputJigyoKbn.SelectedItem.Value)
            End If

            '選択科目コードを設定
            Dim ds As New System.Data.DataSet
            ' Rows hold a slot number (Renban) and the integer code. Only filled controls add a
            ' row, so the table can be empty.
            Dim shiteiKamokuData As DataTable = ds.Tables.Add("shiteiKamokuData")
            shiteiKamokuData.Columns.Add("Renban", GetType(Integer))
            shiteiKamokuData.Columns.Add("KamokuCode", GetType(Integer))
            Dim dr As DataRow
            ' CInt converts the trimmed text. Text that isn't numeric throws and ends in the Catch
            ' below.
            If uclKamokuCode1.Text.Trim.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode1.Text.Trim)
                dr("Renban") = 1
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode2.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode2.Text.Trim)
                dr("Renban") = 2
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode3.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode3.Text.Trim)
                dr("Renban") = 3
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode4.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode4.Text.Trim)
                dr("Renban") = 4
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode5.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode5.Text.Trim)
                dr("Renban") = 5
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode6.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode6.Text.Trim)
                dr("Renban") = 6
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode7.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode7.Text.Trim)
                dr("Renban") = 7
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode8.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode8.Text.Trim)
                dr("Renban") = 8
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode9.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode9.Text.Trim)
                dr("Renban") = 9
                ds.Tables(0).Rows.Add(dr)
            End If
            If uclKamokuCode10.Text.Equals(String.Empty) = False Then
                dr = ds.Tables(0).NewRow
                dr("KamokuCode") = CInt(uclKamokuCode10.Text.Trim)
                ' This row's Renban takes the value of JigyoKbnAll, the same constant the
                ' validation loops use as the last control index.
                dr("Renban") = JigyoKbnAll
                ds.Tables(0).Rows.Add(dr)
            End If

            ' The gateway builds the report from every collected condition plus the DataSet of
            ' chosen codes.
            Dim call_gw As New Sh.UI.ServiceGateway.ZaiShKamokuOutputCreateLogicGW
            Dim reportData As Zai.Sh.Data.ZaiShKamokuOutputResultData = _
                call_gw.CreateReportData(Me.UserContext, OutputKbn, _
                FromOutputMonth, ToOutputMonth, KessanShiwakeKbn, KazeiShiireDenpyoKbn, _
                jigyoKbn, OutputKamokuKbn, FromKamokuCode, ToKamokuCode, ds)

            ' The progress display is closed here so the no-data message is not shown behind it;
            ' Finally closes it once more.
            Me.CloseProgress()

            ' OutputDataFlg False means there is nothing to print, so the message is shown and
            ' printing never starts.
            If reportData.OutputDataFlg = False Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Return
            End If

            '印刷
            Dim printData As New Framework.Report.Engine.PrintShijiDataInfo()
            ' The report data is registered under the edit name "ZaiShKamokuOutputEdit" with
            ' Nothing as the second argument. ReportStartCallingAuto then prints from printData.
            printData.Add("ZaiShKamokuOutputEdit", Nothing, reportData)

            Me.ReportStartCallingAuto(printData)

        Catch ex As Exception
            ' Any exception, from the gateway, a CInt conversion or printing, becomes an error
            ' dialog and the form stays open.
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了の処理を行います。
    ''' </summary>
    Private Sub frmZaiShKamokuOutput_F12KeyDown() Handles Me.F12KeyDown
        Try

            ' Only this form closes; SF12 closes all forms through FormController.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進の処理を行います。
    ''' </summary>
    Private Sub frmZaiShKamokuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            Dim ctl As Control = Me.ActiveControl
            ' Paging applies only to kamoku ID and month editors, and any other focused control
            ' ignores the key. True pages forward.
            If TypeOf (ctl) Is ZaiFwKamokuIDTextEditor Then
                CType(ctl, ZaiFwKamokuIDTextEditor).PageScroll(True)
            ElseIf TypeOf (ctl) Is ZaiFwTsukiAppointTextEditor Then
                CType(ctl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退の処理を行います。
    ''' </summary>
    Private Sub frmZaiShKamokuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            Dim ctl As Control = Me.ActiveControl
            If TypeOf (ctl) Is ZaiFwKamokuIDTextEditor Then
                ' False pages backward through the same two editor types.
                CType(ctl, ZaiFwKamokuIDTextEditor).PageScroll(False)
            ElseIf TypeOf (ctl) Is ZaiFwTsukiAppointTextEditor Then
                CType(ctl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了の処理を行います。
    ''' </summary>
    Private Sub frmZaiShKamokuOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' The shared FormController instance closes every form it manages.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " Control Methods "

    ''' <summary>
    ''' 案内用コントロールとデータテーブルのIndex関連を返す
    ''' </summary>
    ''' <param name="uclKamoku">科目コードテキストコントロール</param>
    ''' <returns>コントロール名末尾の番号</returns>
    Private Function IndexOfKamokuCode(ByVal uclKamoku As ZaiFwKamokuIDTextEditor) As Integer
        ' The number after the "uclKamokuCode" prefix is parsed, so "uclKamokuCode7" gives 7.
        ' Integer.Parse throws if the suffix is not digits.
        Return Integer.Parse(uclKamoku.Name.Substring("uclKamokuCode".Length))
    End Function

#End Region

#Region "入力チェック"

    ''' <summary>
    ''' 画面入力チェック
    ''' </summary>
    Private Function IsValidForm() As Boolean

        '月範囲
        uclFromOutputMonth.ClearError()
        ' Every error marker is cleared first, so after this run only the field that fails now
        ' stays marked.
        uclToOutputMonth.ClearError()

        '科目コード範囲
        uclFromKamokuCode.ClearError()
        uclToKamokuCode.ClearError()

        '選択科目コード
        Dim i As Integer
        ' JigyoKbnAll serves as the last index of the UclKamokuCode controls, here and in every
        ' loop below.
        For i = 1 To JigyoKbnAll
            Me.UclKamokuCode(i).ClearError()
        Next

        '月範囲チェック
        Dim call_gw As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        ' Each failed check follows the same pattern: mark the field, close the progress display,
        ' show a message, focus the field and return False. The first failure ends the whole
        ' check.
        If uclFromOutputMonth.Value Is Nothing Then
            uclFromOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return False
        ElseIf call_gw.HasShiwakeTsukiInputCheck(Me.UserContext, Me.KiKbn, FromTsuki) = False Then
            uclFromOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return False
        End If
        If uclToOutputMonth.Value Is Nothing Then
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        ElseIf call_gw.HasShiwakeTsukiInputCheck(Me.UserContext, Me.KiKbn, ToTsuki) = False Then
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If
        ' The comparison uses the month counts FromTsukisu and ToTsukisu; equal months pass.
        If ToTsukisu < FromTsukisu Then
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' Exactly one kamoku branch runs. If no option is checked, the form passes with no kamoku
        ' check at all.
        If optOutputKamoku0.Checked Then
            '○すべて選択時
            If IsValidKamokuAll() = False Then
                Return False
            End If
        ElseIf optOutputKamoku1.Checked Then
            '○科目範囲選択時
            If IsValidKamokuRange() = False Then
                Return False
            End If
        ElseIf optOutputKamoku2.Checked Then
            '○個別指定選択時
            If IsValidKamokuShitei() = False Then
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' 全出力時入力チェック
    ''' </summary>
    Private Function IsValidKamokuAll() As Boolean

        '科目コード重複チェック
        If IsValidDuplicateKamoku() = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' 範囲出力時入力チェック
    ''' </summary>
    Private Function IsValidKamokuRange() As Boolean

        '科目コード範囲
        If uclFromKamokuCode.GetKamokuNaibuID() = -1 Then

            ' A -1 from GetKamokuNaibuID counts as an invalid code, here and in the chosen-code
            ' checks.
            uclFromKamokuCode.SetError()
            Me.CloseProgress()

            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")

            Me.uclFromKamokuCode.Focus()

            Return False

        End If
        If uclToKamokuCode.GetKamokuNaibuID() = -1 Then

            uclToKamokuCode.SetError()
            Me.CloseProgress()

            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")

            Me.uclToKamokuCode.Focus()

            Return False

        End If
        ' The codes are compared as text, so codes of equal length order by number, for example
        ' "0200" before "0350". Equal From and To pass.
        If uclToKamokuCode.Text < uclFromKamokuCode.Text Then

            uclToKamokuCode.SetError()
            Me.CloseProgress()

            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")

            Me.uclToKamokuCode.Focus()

            Return False

        End If

        '科目コード重複チェック
        If IsValidDuplicateKamoku() = False Then
            Return False
        End If

        '選択科目コード
        Dim i As Integer
        ' Each non-empty chosen code must lie within From..To inclusive by the same text ordering.
        ' With a range "100" to "199", a chosen "205" fails.
        For i = 1 To JigyoKbnAll
            If String.Empty.Equals(Me.UclKamokuCode(i).Text) = False Then
                If Me.UclKamokuCode(i).Text < uclFromKamokuCode.Text OrElse _
                        uclToKamokuCode.Text < Me.UclKamokuCode(i).Text Then
                    Me.UclKamokuCode(i).SetError()
                    Me.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_AppointKamokuHanni", "", "", "", "", "", "")
                    Me.UclKamokuCode(i).Focus()
                    Return False
                End If
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' 個別指定出力時入力チェック
    ''' </summary>
    Private Function IsValidKamokuShitei() As Boolean

        '科目コード重複チェック
        If IsValidDuplicateKamoku() = False Then
            Return False
        End If

        '選択科目コード
        Dim existFlg = False
        Dim i As Integer
        For i = 1 To JigyoKbnAll
            ' At least one chosen control must have an ID other than -1. Blank and unresolved
            ' entries are treated alike.
            If Me.UclKamokuCode(i).GetKamokuNaibuID.Equals(-1) = False Then
                existFlg = True
                Exit For
            End If
        Next
        If existFlg = False Then

            ' When none qualifies, the first chosen-code control gets the error mark and the
            ' focus.
            Me.UclKamokuCode(1).SetError()
            Me.CloseProgress()

            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")

            Me.UclKamokuCode(1).Focus()

            Return False

        End If

        Return True

    End Function

    ''' <summary>
    ''' 科目コード重複チェック
    ''' </summary>
    Private Function IsValidDuplicateKamoku() As Boolean

        Dim kamokuCodes As New ArrayList
        For i As Integer = 1 To JigyoKbnAll
            ' Unresolved controls are skipped, so blank controls never count as duplicates of each
            ' other.
            If Me.UclKamokuCode(i).GetKamokuNaibuID.Equals(-1) = True Then
                Continue For
            End If
            ' DBValue is matched with ArrayList.Contains. If controls 2 and 5 both hold the same
            ' code, control 2 is kept and control 5 is flagged.
            If kamokuCodes.Contains(Me.UclKamokuCode(i).DBValue) = False Then
                kamokuCodes.Add(Me.UclKamokuCode(i).DBValue)
                Continue For
            End If
            Me.UclKamokuCode(i).SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationKanjoCode", "", "", "", "", "", "")
            Me.UclKamokuCode(i).Focus()
            Return False
        Next
        Return True

    End Function

#End Region

#Region "共通初期処理"

    ''' <summary>
    ''' 出力事業区分コンボを初期化する
    ''' </summary>
    Private Sub InitOutputJigyoKbn()

        ' The combo is filled only when KazeiKbn is "1" and JigyobunruiKbn is true. Otherwise it
        ' is disabled and cleared, and F9 then sends JigyoKbnAll.
        If KomonsakiInfo.KazeiKbn.Equals("1") AndAlso _
           KomonsakiInfo.JigyobunruiKbn Then

            Me.cboOutputJigyoKbn.Items.Clear()
            Me.cboOutputJigyoKbn.Enabled = True
            AddComboItem(0, "その他")
            AddComboItem(1, String.Format("第１種事業({0})", KomonsakiInfo.JigyoName1))
            AddComboItem(2, String.Format("第２種事業({0})", KomonsakiInfo.JigyoName2))
            AddComboItem(3, String.Format("第３種事業({0})", KomonsakiInfo.JigyoName3))
            AddComboItem(4, String.Format("第４種事業({0})", KomonsakiInfo.JigyoName4))
            AddComboItem(5, String.Format("第５種事業({0})", KomonsakiInfo.JigyoName5))
            ' The sixth business item appears only if CanUseJigyoDai6Shu accepts the date from
            ' GetItaruDate, which depends on optOutputKbn0 at the time of the call.
            If Fw2.UI.ZaiFw2BasicInfoUtility.CanUseJigyoDai6Shu(UserContext, GetItaruDate()) Then
                AddComboItem(6, String.Format("第６種事業({0})", KomonsakiInfo.JigyoName6))
            End If
            ' "All" is added last, so the following line selects it as the default item.
            AddComboItem(JigyoKbnAll, "全て")

            cboOutputJigyoKbn.SelectedIndex = Me.cboOutputJigyoKbn.Items.Count - 1

        Else
            Me.cboOutputJigyoKbn.Enabled = False
            Me.cboOutputJigyoKbn.Clear()
        End If

    End Sub
    Private Sub AddComboItem(ByVal val As Object, ByVal content As String)
        ' Value holds the code that F9 reads back with CInt, and Content is the text shown in the
        ' list.
        Dim newItem As New GrapeCity.Win.Input.ComboItem
        newItem.Value = val
        newItem.Content = content
        cboOutputJigyoKbn.Items.Add(newItem)
    End Sub
    Private Function GetItaruDate() As Date
        ' With optOutputKbn0 the year-end ToJigyoNendo is used as it is. Otherwise the code adds
        ' one day, then three months, then subtracts one day, so a year-end at the end of March
        ' gives the end of June.
        If optOutputKbn0.Checked Then
            Return UserContext.Komonsaki.ToJigyoNendo
        Else
            Return _
                DateAdd(DateInterval.Day, -1, _
                    DateAdd(DateInterval.Month, 3, _
                        DateAdd(DateInterval.Day, 1, _
                            UserContext.Komonsaki.ToJigyoNendo)))
        End If
    End Function

#End Region

End Class
