' A modal dialog that collects a closing type (annual, interim or quarterly) and an output month
' range, then passes them back through DataHolder as a ZaiKsInputHolder. Load fetches basic info
' through a service gateway, keeps the journal input start month, and proposes the last processed
' month as the start month. The closing-type radio buttons show or hide the quarter panel and the
' end-month controls, then refill the months. The source is basic info, the sixth valid month, or
' the quarter table built by OutputMonthInitialization. OK runs IsValidInputData and asks for
' confirmation when a tax rate is unknown in the range; only then does it set DialogResult.OK.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' DataHolder holds the caller's result only once OK succeeds, because btnOK_Click writes it just
''' before setting DialogResult.OK.
''' </summary>
Public Class frmZaiKsInputShiji
    Inherits Framework.UI.FormBase

    Private Const Tuki As Integer = 2
    Private Const NotYuukouKbn As Integer = 0

    '決算区分
    Private Const Kessan As Integer = 0
    Private Const TyuuKan As Integer = 1
    Private Const SihanKi As Integer = 2

    '四半期区分
    Private Const DaiIti As Integer = 0
    Private Const DaiNi As Integer = 1
    Private Const DaiSan As Integer = 2
    Private Const DaiYon As Integer = 3

    ''' <summary>
    ''' Top positions for pnlOutputMonth. 137 places it below the quarter panel when that panel is
    ''' shown, and 76 is used for annual and interim.
    ''' </summary>
    Private Const SiHankiTop As Integer = 137
    Private Const KessanTyuukiTop As Integer = 76

    ''' <summary>
    ''' Month count that IsValidInputData rejects for either end of a quarterly range.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' Message keys passed to UIUtil.ShowMessage, not message text.
    ''' </summary>
    Private Const ErrorTsukiHanni As String = "Zai_Err_TsukiHanni"
    Private Const ErrorJigyouNendoHanni As String = "Zai_Err_JigyonendoHanni"
    Private Const ErrorJiOver As String = "Zai_Err_JiOver"
    ''' <summary>
    ''' Indexes into the tukis array of OutputMonthInitialization. Slot n holds the n-th valid month
    ''' of the year, which is not necessarily calendar month n.
    ''' </summary>
    Private Const TukiIti As Integer = 1
    Private Const TukiNi As Integer = 2
    Private Const TukiSan As Integer = 3
    Private Const TukiYon As Integer = 4
    Private Const TukiGo As Integer = 5
    Private Const TukiRoku As Integer = 6
    Private Const TukiNana As Integer = 7
    Private Const TukiHati As Integer = 8
    Private Const TukiKu As Integer = 9
    Private Const TukiJuu As Integer = 10
    Private Const TukiJuuIti As Integer = 11
    Private Const TukiJuuNi As Integer = 12

    ''' <summary>
    ''' Zero marks an empty tukis slot, and it is also compared with the filtered view's row count
    ''' in the scan loop.
    ''' </summary>
    Private Const NendoGai As Integer = 0

    ''' <summary>
    ''' Set once in Load and used in btnOK_Click as the start of the range checked for unknown tax
    ''' rates.
    ''' </summary>
    Private shiwakeInputKaishiTsuki As Integer

    ''' <summary>
    ''' Filled in Load only. optKessanKbn_Click declares a local with the same name, so that handler
    ''' fetches its own copy and leaves this field unchanged.
    ''' </summary>
    Private inputShijiResultData As ZaiKsInputShijiResultData

#Region " Form イベント "

    Private Sub frmZaiKsInputShiji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim zaiBasicInfo As Zai.Fw.Data.ZaiBasicInfoData
            Dim inputShijiBL As New ServiceGateway.ZaiKsInputShijiBusinessLogicGW()
            inputShijiResultData = inputShijiBL.GetData(UserContext)
            zaiBasicInfo = inputShijiResultData.ZaiBasicInfo

            ' Only row 0 of M_ZaiBasicInfo is read. An empty table would throw here, and the Catch
            ' would report it.
            shiwakeInputKaishiTsuki = zaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

            ' A zero last-processed month means nothing has been processed yet, so the start month
            ' is left blank for the user.
            If zaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = 0 Then
                uclFromOutputMonth.Value = Nothing
            Else
                Dim tsukiCheckBL As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
                ' The month is proposed only if it passes the same HasTsukiInputCheck that
                ' IsValidInputData applies to the start month, so the default alone never trips
                ' that check.
                If Not tsukiCheckBL.HasTsukiInputCheck(Me.UserContext, 1, zaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) Then
                    uclFromOutputMonth.Value = Nothing
                Else
                    uclFromOutputMonth.Value = zaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki
                End If
            End If

            Me.Activate()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try

    End Sub

    Private Sub optKessanKbn0_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                         Handles optKessanKbn0.CheckedChanged, _
                                                 optKessanKbn1.CheckedChanged, _
                                                 optKessanKbn2.CheckedChanged

        ' Switching buttons also raises this event for the button being unchecked. Returning early
        ' keeps the layout work tied to the newly checked button.
        If TypeOf sender Is FrameWork.UI.JalnorexRadioButton AndAlso _
          DirectCast(sender, FrameWork.UI.JalnorexRadioButton).Checked = False Then
            Return
        End If

        ' Quarterly needs a From–To range plus the quarter choice; annual and interim use the
        ' start month alone, so the end-month controls are hidden.
        If optKessanKbn2.Checked Then
            pnlOutputMonthShihanki.Visible = True
            pnlOutputMonth.Top = SiHankiTop
            lblFromToOutputMonth.Visible = True
            uclToOutputMonth.Visible = True
            lblToOutputMonth.Visible = True
        Else
            pnlOutputMonthShihanki.Visible = False
            pnlOutputMonth.Top = KessanTyuukiTop
            lblFromToOutputMonth.Visible = False
            uclToOutputMonth.Visible = False
            lblToOutputMonth.Visible = False
        End If

    End Sub
    Private Sub optKessanKbn_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                               Handles optKessanKbn0.Click, _
                                       optKessanKbn1.Click, _
                                       optKessanKbn2.Click


        ' This handler uses uclOutputMonthShihanki.Visible as its quarterly test, so it depends on
        ' the visibility already set by optKessanKbn0_CheckedChanged.
        Try
            Dim tsukisuCalcBL As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            Dim result As CZaiTsukisuData = tsukisuCalcBL.GetTsukiInfo(UserContext, 1)

            If Not uclOutputMonthShihanki.Visible Then
                If optKessanKbn0.Checked Then

                    Dim inputShijiBL As New ServiceGateway.ZaiKsInputShijiBusinessLogicGW
                    ' The data is fetched again rather than taken from the field, so annual picks
                    ' up the current last-processed month every time it is clicked.
                    Dim inputShijiResultData As ZaiKsInputShijiResultData = inputShijiBL.GetData(UserContext)
                    Dim zaiBasicInfo As Zai.Fw.Data.ZaiBasicInfoData = inputShijiResultData.ZaiBasicInfo

                    If zaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = 0 Then
                        uclFromOutputMonth.Value = Nothing
                    Else
                        Dim tsukiCheckBL As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
                        If Not tsukiCheckBL.HasTsukiInputCheck(UserContext, 1, zaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) Then
                            uclFromOutputMonth.Value = Nothing
                        Else
                            uclFromOutputMonth.Value = zaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki
                        End If
                    End If

                ElseIf optKessanKbn1.Checked Then
                    ' Interim needs at least six valid months. For example, with 12 valid rows the
                    ' count is 12, and the month in column 2 of the row with SortNumber 6 becomes
                    ' the start month; with 5 valid rows the start month is cleared.
                    result.C_ZaiTsukisu.DefaultView.RowFilter = "Yukokbn = True"
                    Dim intYuukouCnt As Integer = 0
                    intYuukouCnt = result.C_ZaiTsukisu.DefaultView.Count
                    If intYuukouCnt < 6 Then
                        uclFromOutputMonth.Value = Nothing
                    ElseIf 6 <= intYuukouCnt Then
                        result.C_ZaiTsukisu.DefaultView.RowFilter = "SortNumber = 6"
                        ' Column index 2 of the first filtered row holds the month value; the same
                        ' column is read in OutputMonthInitialization.
                        uclFromOutputMonth.Value = result.C_ZaiTsukisu.DefaultView.Item(0).Item(2)
                    End If
                End If
            End If
            ' In quarterly mode the months come from the quarter table, not from the rules above.
            If uclOutputMonthShihanki.Visible Then
                Call OutputMonthInitialization()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("決算区分ラジオボタン選択時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub optOutputMonthShihanki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                        Handles optOutputMonthShihanki1.Click, _
                                                optOutputMonthShihanki2.Click, _
                                                optOutputMonthShihanki3.Click, _
                                                optOutputMonthShihanki0.Click

        Try
            Call OutputMonthInitialization()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("四半期区分選択時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                        Handles uclToOutputMonth.KeyExit

        Try
            ' Pressing Enter on an empty end month copies the start month, giving a one-month
            ' range that still goes through IsValidInputData.
            If uclToOutputMonth.Visible _
            AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
            AndAlso uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim errorFlg As Boolean
            ' IsValidInputData returns True when it finds an error, so the rest runs only on
            ' False.
            errorFlg = IsValidInputData()
            If Not errorFlg Then
                Dim outputHolder = DirectCast(DataHolder, ZaiKsInputHolder)

                If optKessanKbn0.Checked = True Then
                    outputHolder.KessanKbn = Kessan
                ElseIf optKessanKbn1.Checked = True Then
                    outputHolder.KessanKbn = TyuuKan
                ElseIf optKessanKbn2.Checked = True Then
                    outputHolder.KessanKbn = SihanKi
                    If optOutputMonthShihanki0.Checked = True Then
                        outputHolder.ShihankiKbn = DaiIti
                    ElseIf optOutputMonthShihanki1.Checked = True Then
                        outputHolder.ShihankiKbn = DaiNi
                    ElseIf optOutputMonthShihanki2.Checked = True Then
                        outputHolder.ShihankiKbn = DaiSan
                    ElseIf optOutputMonthShihanki3.Checked = True Then
                        outputHolder.ShihankiKbn = DaiYon
                    Else
                        ' No quarter selected while quarterly is checked. The exception goes to
                        ' the Catch below, and the dialog stays open.
                        Throw New Framework.Library.Pap05ArgumentException("決算区分にエラーデータがあります。")
                    End If
                Else
                    Throw New Framework.Library.Pap05ArgumentException("決算区分にエラーデータがあります。")
                End If

                outputHolder.FromOutputMonth = uclFromOutputMonth.Value
                ' The tax-rate check runs up to the end month in quarterly mode and up to the
                ' start month otherwise. For example, annual with start month 3 checks from
                ' shiwakeInputKaishiTsuki to 3.
                Dim prmTsuki As Integer = outputHolder.FromOutputMonth
                If optKessanKbn2.Checked = True Then
                    outputHolder.ToOutputMonth = uclToOutputMonth.Value
                    prmTsuki = outputHolder.ToOutputMonth
                End If
                Dim ShohizeiCheckBL As New Zai.Sh.UI.ServiceGateway.ZaiShShohizeiCalcLogicGW
                ' The gateway reports whether any tax rate is unknown in the range. If it is, the
                ' user must confirm before the holder is finished.
                Dim blnUnknownFlag As Boolean = ShohizeiCheckBL.IsUnknownZeiritsu(UserContext, _
                                                                                  1, _
                                                                                  shiwakeInputKaishiTsuki, _
                                                                                  prmTsuki)
                If blnUnknownFlag Then
                    Dim dr As DialogResult = UIUtil.ShowMessage(UserContext, "Zai_Con_ZeiritsuUnknown", _
                                                                "", "", "", "", "", "")

                    ' Any answer other than Yes returns without setting DialogResult, so the
                    ' dialog stays open with the holder only partly written.
                    If dr <> DialogResult.Yes Then
                        Return
                    End If
                End If

                ' Month counts are taken from both controls even when the end month is hidden in
                ' annual or interim mode.
                outputHolder.FromOutputTsukisu = uclFromOutputMonth.GetTsukisu()
                outputHolder.ToOutputTsukisu = uclToOutputMonth.GetTsukisu()

                DataHolder = outputHolder

                ' Setting DialogResult on a modal form closes it, and this is the only place the
                ' form reports OK.
                Me.DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("OKボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " メソッド "

    Private Sub uclControl_GuideSelected(ByVal selectData As DataSet) _
       Handles uclFromOutputMonth.GuideSelected, uclToOutputMonth.GuideSelected
        ' After a month is picked from the guide, focus moves to the next tab stop, wrapping
        ' around, as if the user had tabbed out.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' 四半期区分の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OutputMonthInitialization()

        ' Builds tukis, then in quarterly mode disables empty quarters and fills the From and To
        ' months for the checked quarter.
        Dim result As New CZaiTsukisuData
        Dim tsukisuCalcBL As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        result = tsukisuCalcBL.GetTsukiInfo(Me.UserContext, 1)

        '月のソートナンバーを格納
        Dim tukis(TukiJuuNi) As Integer
        ' SortNumber scans the rows of the table, while SortNum counts the slots filled so far, so
        ' months with no valid row are skipped and the valid ones are packed to the front.
        Dim SortNumber As Integer = 1
        For SortNum As Integer = 1 To TukiJuuNi
            result.C_ZaiTsukisu.DefaultView.RowFilter = _
                "Yukokbn = True AND SortNumber = " & SortNumber.ToString
            ' This moves to the next SortNumber that has a valid row. For example, if rows 1 and 2
            ' are invalid, slot 1 gets row 3's month and slot 2 gets row 4's.
            Do While _
                result.C_ZaiTsukisu.DefaultView.Count = NendoGai And _
                SortNumber < TukiJuuNi + 1
                SortNumber = SortNumber + 1
                result.C_ZaiTsukisu.DefaultView.RowFilter = _
                    "Yukokbn = True AND SortNumber = " & SortNumber.ToString
            Loop
            ' The scan has passed row 12, so there are fewer valid months than slots. The
            ' remaining tukis entries stay zero.
            If TukiJuuNi < SortNumber Then
                Exit For
            End If
            ' Index 0 of tukis is never written; slots 1 to 12 line up with the Tuki constants.
            tukis(SortNum) = result.C_ZaiTsukisu.DefaultView.Item(0).Item(2)
            SortNumber += 1
        Next SortNum

        '四半期区分を初期化（全月行われていない四半期区分を使用不能にする）
        If uclOutputMonthShihanki.Visible Then
            result.C_ZaiTsukisu.DefaultView.RowFilter = "Yukokbn = True"
            ' A quarter is disabled when none of its three slots holds a month. For example, with
            ' nine valid months slots 10 to 12 are zero, so the fourth quarter is disabled.
            If tukis(TukiIti) = NendoGai And _
                tukis(TukiNi) = NendoGai And tukis(TukiSan) = NendoGai Then
                optOutputMonthShihanki0.Enabled = False
            End If
            If tukis(TukiYon) = NendoGai And _
                tukis(TukiGo) = NendoGai And tukis(TukiRoku) = NendoGai Then
                optOutputMonthShihanki1.Enabled = False
            End If
            If tukis(TukiNana) = NendoGai And _
                tukis(TukiHati) = NendoGai And tukis(TukiKu) = NendoGai Then
                optOutputMonthShihanki2.Enabled = False
            End If
            If tukis(TukiJuu) = NendoGai And _
                tukis(TukiJuuIti) = NendoGai And tukis(TukiJuuNi) = NendoGai Then
                optOutputMonthShihanki3.Enabled = False
            End If
            '出力月を変更
            If optOutputMonthShihanki0.Checked Then
                ' The quarter starts at its first slot and ends at its last non-empty slot,
                ' checking from the third slot back to the first.
                uclFromOutputMonth.Value = tukis(TukiIti)
                If tukis(TukiSan) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiSan)
                ElseIf tukis(TukiNi) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiNi)
                ElseIf tukis(TukiIti) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiIti)
                End If

            ElseIf optOutputMonthShihanki1.Checked Then
                uclFromOutputMonth.Value = tukis(TukiYon)
                If tukis(TukiRoku) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiRoku)
                ElseIf tukis(TukiGo) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiGo)
                ElseIf tukis(TukiYon) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiYon)
                End If

            ElseIf optOutputMonthShihanki2.Checked Then
                uclFromOutputMonth.Value = tukis(TukiNana)
                If tukis(TukiKu) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiKu)
                ElseIf tukis(TukiHati) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiHati)
                ElseIf tukis(TukiNana) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiNana)
                End If

            ElseIf optOutputMonthShihanki3.Checked Then
                uclFromOutputMonth.Value = tukis(TukiJuu)
                If tukis(TukiJuuNi) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiJuuNi)
                ElseIf tukis(TukiJuuIti) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiJuuIti)
                ElseIf tukis(TukiJuu) <> NendoGai Then
                    uclToOutputMonth.Value = tukis(TukiJuu)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 入力データの妥当性チェック
    ''' </summary>
    ''' <returns>
    ''' True ：エラーがある
    ''' False：エラーがない
    ''' </returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean

        Dim tsukisuCalcBL As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW

        ' Error marks from an earlier OK attempt are cleared first. Each check stops at its first
        ' failure, so only one message is shown and one field is focused.
        uclFromOutputMonth.ClearError()
        uclToOutputMonth.ClearError()

        ' The start month must be present and must pass HasTsukiInputCheck with the same argument
        ' 1 used for the defaults.
        If uclFromOutputMonth.Value Is Nothing Then
            UIUtil.ShowMessage(UserContext, _
                                ErrorTsukiHanni, _
                                "", "", "", "", "", "")
            uclFromOutputMonth.SetError()
            uclFromOutputMonth.Focus()
            Return True

        ElseIf (Not tsukisuCalcBL.HasTsukiInputCheck(UserContext, 1, uclFromOutputMonth.Value)) Then
            UIUtil.ShowMessage(UserContext, _
                                ErrorJigyouNendoHanni, _
                                "", "", "", "", "", "")
            uclFromOutputMonth.SetError()
            uclFromOutputMonth.Focus()
            Return True
        End If

        ' The end-month checks apply only in quarterly mode, when the To control is shown.
        If uclToOutputMonth.Visible Then
            If uclToOutputMonth.Value Is Nothing Then
                UIUtil.ShowMessage(UserContext, _
                                   ErrorTsukiHanni, _
                                   "", "", "", "", "", "")
                uclToOutputMonth.SetError()
                uclToOutputMonth.Focus()
                Return True

            ElseIf (Not tsukisuCalcBL.HasTsukiInputCheck(UserContext, 1, uclToOutputMonth.Value)) Then
                UIUtil.ShowMessage(UserContext, _
                                    ErrorJigyouNendoHanni, _
                                    "", "", "", "", "", "")
                uclToOutputMonth.SetError()
                uclToOutputMonth.Focus()
                Return True

            ElseIf NullReplace.NInt(uclToOutputMonth.GetTsukisu()) < _
                NullReplace.NInt(uclFromOutputMonth.GetTsukisu()) Then
                UIUtil.ShowMessage(UserContext, _
                                    ErrorJiOver, _
                                    "", "", "", "", "", "")
                uclFromOutputMonth.SetError()
                uclToOutputMonth.SetError()
                uclFromOutputMonth.Focus()
                Return True

            ElseIf NullReplace.NInt(uclFromOutputMonth.GetTsukisu()) = KessanTsuki Then
                UIUtil.ShowMessage(UserContext, _
                                    ErrorTsukiHanni, _
                                    "", "", "", "", "", "")
                uclFromOutputMonth.SetError()
                uclFromOutputMonth.Focus()
                Return True

            ElseIf NullReplace.NInt(uclToOutputMonth.GetTsukisu()) = KessanTsuki Then
                UIUtil.ShowMessage(UserContext, _
                                    ErrorTsukiHanni, _
                                    "", "", "", "", "", "")
                uclToOutputMonth.SetError()
                uclToOutputMonth.Focus()
                Return True

            End If
        End If

        ' False means no error, which lets btnOK_Click fill the holder.
        Return False

    End Function

#End Region

End Class
