' Collects a from/to output-month range, validates it, and on F9 produces a predicted
' consumption-tax report. F9 first runs a consumption-tax error check for the range, and
' GetErrDenpyo lets the user review the failing vouchers. If the user accepts, those voucher
' serial numbers are dropped from the predicted tally; the tally is then turned into report data
' and handed to the report engine. GetErrDenpyo and the F9 handler share Me.DialogResult:
' GetErrDenpyo sets it to Cancel when the user declines the error list, and the F9 handler then
' closes the form. SF2/SF3 labels are set and enabled on Enter and cleared and disabled on Leave
' of either month editor; pressing them pages the guide of the active month editor.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.IntelligentCodeHelper
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class frmZaiShYosokuhyoOutput

#Region "定数宣言"
    'ファンクションキー表示内容 
    Const SF2Text As String = "案内前進"
    Const SF3Text As String = "案内後退"
#End Region

#Region "メンバー変数"

    Private m_KomonsakiInfo As CmmKomonsakiInfoData
    Private m_tsukiInfo As CZaiTsukisuData

#End Region


#Region "プロパティ"
    ''' <summary>
    ''' 出力月（自）
    ''' </summary>
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' FromTsuki/ToTsuki pass the editors' DBValue through NullReplace.NInt and are what
            ' the tax error check and the predicted tally receive, while FromTsukisu/ToTsukisu
            ' feed the ordering check and report creation.
            Return NullReplace.NInt(Me.uclFromOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>
    ''' 出力月（至）
    ''' </summary>
    Private ReadOnly Property ToTsuki() As Integer
        Get
            Return NullReplace.NInt(Me.uclToOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>
    ''' 出力月（自）通し月數
    ''' </summary>
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            ' The sequential month count from GetTsukisu is what IsValidForm compares to order the
            ' range and what CreateReportData receives.
            Return Me.uclFromOutputMonth.GetTsukisu()
        End Get
    End Property

    ''' <summary>
    ''' 出力月（至）通し月數
    ''' </summary>
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            Return Me.uclToOutputMonth.GetTsukisu()
        End Get
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' 画面が読み込まれるときに発生します
    ''' </summary>
    Private Sub frmZaiShYosokuhyoOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both lookups run once when the form opens; if either throws, the error is shown and the
        ' form still opens.
        Try
            'メンバー初期化
            m_KomonsakiInfo = New ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(Me.UserContext)
            m_tsukiInfo = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, 1)

            'リンクラベル
            Me.lblExcelHelp.TabStop = False
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス制御用のイベントです
    ''' </summary>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles uclFromOutputMonth.Enter
        Try
            'ファンクションキーの制御
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True

            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス制御用のイベントです
    ''' </summary>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles uclFromOutputMonth.Leave
        Try
            'ファンクションキーの制御
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False

            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（自）から案内を選択する時に呼ばれます
    ''' </summary>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
     Handles uclFromOutputMonth.GuideSelected
        Try

            ' After a month is picked from the guide, focus moves forward to the next tab stop,
            ' wrapping at the end, so entry continues without Tab.
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス制御用のイベントです
    ''' </summary>
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles uclToOutputMonth.Enter
        Try
            'ファンクションキーの制御
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True

            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス制御用のイベントです
    ''' </summary>
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles uclToOutputMonth.Leave
        Try
            'ファンクションキーの制御
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False

            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）でキーイベントが発生した時に呼ばれます
    ''' </summary>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
     Handles uclToOutputMonth.KeyExit
        Try
            ' Pressing Enter on an empty To copies From, so a one-month range needs only one
            ' entry; e.g. From = 4 with To empty becomes the range 4 to 4.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.uclToOutputMonth.Value Is Nothing Then
                '出力月（至）に何も入力されていない状態でエンターキーが押下された場合
                '出力月（至）に出力月（自）の値をセット
                Me.uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' 出力月（至）から案内を選択する時に呼ばれます
    ''' </summary>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
     Handles uclToOutputMonth.GuideSelected
        Try
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9:出力開始 押下時
    ''' </summary>
    Private Sub frmZaiShYosokuhyoOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            'チェック処理
            If Not Me.Validate OrElse Not IsValidForm() Then
                Exit Try
            End If
            ShowProgress()

            Dim checkGw As New ZaiShShohizeiCalcLogicGW
            Dim pRetErrList As CZaiShohizeiErrorListOutputMeisaiData
            Dim ErrDenpyo() As Integer

            ''消費税エラーチェック
            pRetErrList = checkGw.CheckShohizeiError(Me.UserContext, _
                                                1, _
                                                Me.FromTsuki, _
                                                Me.ToTsuki, _
                                                False)
            ' GetErrDenpyo may open the error-list dialog; if the user declines, it sets
            ' DialogResult to Cancel and returns Nothing, so the check below must come before
            ' ErrDenpyo is used.
            ErrDenpyo = GetErrDenpyo(pRetErrList)
            ' Declining the error list ends the whole output and closes this form instead of
            ' tallying with failing vouchers included.
            If Me.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Exit Try
            End If

            '消費税伝票集計（予測）
            Dim shohizeiInfo As CZaiYosokuTotalShohizeiInfoData
            ' Vouchers whose serial numbers are in ErrDenpyo are left out of the predicted tally;
            ' with no error rows this is an empty array.
            shohizeiInfo = checkGw.ShohizeiDenpyoShukeiYosoku(Me.UserContext, Me.FromTsuki, Me.ToTsuki, ErrDenpyo)

            Dim reportCreateLogic As New ZaiShYosokuhyoOutputCreateLogicGW
            Dim resultData As ZaiShYosokuhyoOutputResultData

            ' Report creation takes the sequential month counts rather than the raw month values
            ' that the tax check used.
            resultData = reportCreateLogic.CreateReportData(Me.UserContext, _
                                                            shohizeiInfo, _
                                                            Me.FromTsukisu, _
                                                            Me.ToTsukisu)
            ' Progress is closed before the report starts or the no-data message appears; the
            ' Finally block calls CloseProgress again for the early exits and the exception path.
            CloseProgress()

            ' OutputDataFlg decides between starting the report and showing the no-data message.
            If resultData.OutputDataFlg Then

                Dim printInfo As New PrintShijiDataInfo
                ' The report entry is registered under the "ZaiShYosokuhyoOutputEdit" key, with
                ' resultData as its data and Nothing as the second argument.
                printInfo.Add("ZaiShYosokuhyoOutputEdit", Nothing, resultData)
                Me.ReportStartCallingAuto(printInfo)

            Else

                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")

            End If


        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        Finally
            CloseProgress()
        End Try

    End Sub

    ''' <summary>
    ''' F12:終了の押下イベント
    ''' </summary>
    Private Sub frmZaiShYosokuhyoOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            '画面を閉じる
            Me.Close()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進押下時のイベント
    ''' </summary>
    Private Sub frmZaiShYosokuhyoOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Paging acts only when focus is on a month editor; True pages forward here and False
            ' pages back in the SF3 handler.
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' SF3:案内後退押下時のイベント
    ''' </summary>
    Private Sub frmZaiShYosokuhyoOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了
    ''' </summary>
    Private Sub frmZaiShYosokuhyoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes all forms through FormController.Instance.AllClose, not just this form.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' リンクがクリックされた時に呼ばれます
    ''' </summary>
    Private Sub lblExcelHelp_LinkClicked(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                        Handles lblExcelHelp.LinkClicked
        Try

            ' A hidden throwaway form is passed as the help owner and is disposed by Using once
            ' ShowHelp returns.
            Using dummyForm As New System.Windows.Forms.Form
                dummyForm.Hide()
                ' The help file is CMM.chm in the folder from GetHelpChmPath, opened at the topic
                ' CmmExcelsettei.htm.
                HelpController.Instance.ShowHelp(dummyForm, PathInfo.GetHelpChmPath(False) & "CMM.chm", "CmmExcelsettei.htm")
            End Using
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("ヘルプファイル表示時にエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "確定処理関数"

    ''' <summary>
    ''' 画面の入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>データのチェックを行う</remarks>
    Private Function IsValidForm() As Boolean
        ' Error marks from an earlier failed attempt are cleared first; the checks then stop at
        ' the first failure, mark and focus that editor, and show one message.
        Me.uclFromOutputMonth.ClearError()
        Me.uclToOutputMonth.ClearError()

        Dim caseTsukisu As New ZaiFwTsukisuCalcLogicGW

        '必須入力エラーの確認  
        If Me.uclFromOutputMonth.Value Is Nothing Then
            Me.uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclFromOutputMonth.Focus()
            Return False
        End If
        If Me.uclToOutputMonth.Value Is Nothing Then
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        '範囲指定の妥当性をチェック
        If Me.ToTsukisu < Me.FromTsukisu Then
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        Return True

    End Function


    ''' <summary>
    ''' Returns the distinct serial numbers of vouchers the user agreed to exclude, an empty array
    ''' when there are no error rows, or Nothing after a decline, when it also sets DialogResult to
    ''' Cancel.
    ''' </summary>
    Private Function GetErrDenpyo(ByVal cErrorListData As CZaiShohizeiErrorListOutputMeisaiData) As Integer()
        '集計すると、消費税差額計算に失敗する伝票があった場合にはエラーリストの表示とともに集計対象から外す
        Dim aryErrorNums As New ArrayList
        Dim aryErrorData() As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow
        ' Only rows with GyoKbn = 1 count as failing vouchers; the DataTable.Select result is cast
        ' to the typed row array.
        aryErrorData = DirectCast(cErrorListData.C_ZaiShohizeiErrorListOutputMeisai.Select(String.Format("GyoKbn = {0}", 1)), CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())
        If 0 < aryErrorData.Length Then

            '一旦プログレスを閉じる
            Me.CloseProgress()
            Using frm As New frmZaiShShohizeiErrorList()
                '消費税差額計算失敗結果を格納する
                frm.ShohizeiErrorListOutputMeisai = cErrorListData
                If FormController.Instance.ShowDialog(frm, Me) = Windows.Forms.DialogResult.OK Then
                    ShowProgress()
                    For i As Integer = 0 To aryErrorData.Length - 1
                        ' Each serial number is added once; e.g. error rows with serials 5, 5 and
                        ' 8 give {5, 8}.
                        If Array.IndexOf(DirectCast(aryErrorNums.ToArray(GetType(Integer)), Integer()), aryErrorData(i).ShiwakeSerialNumber) = -1 Then
                            aryErrorNums.Add(aryErrorData(i).ShiwakeSerialNumber)
                        End If
                    Next
                Else
                    ' The Cancel result is the signal the F9 handler checks right after this call
                    ' to close the form.
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel

                    Return Nothing
                End If
            End Using
        End If
        ' With no GyoKbn = 1 rows, the dialog is skipped and an empty Integer array is returned,
        ' not Nothing.
        Return DirectCast(aryErrorNums.ToArray(GetType(Integer)), Integer())
    End Function

#End Region

End Class
