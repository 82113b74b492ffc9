' The form takes an output month and a set of reports checked in a grid, builds the data for each
' checked report and hands it to printing. On load it pre-fills the month from the last processed
' month in basic info, but only if that month passes the month check, and fills the report list
' from two group codes. F9 checks the month, turns the option buttons into integer codes and
' collects one result per checked grid row into a print instruction. If the item report has no
' data, the user is asked before printing goes ahead. Focus entering or leaving the month field
' turns SF2/SF3 paging on or off.
#Region " Imports "
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Infragistics.Win.Misc
Imports GrapeCity.Win.ElTabelle
#End Region

Partial Public Class frmZaiKbKessanKomokuOutput

#Region " 内部定数宣言 "
    ' 決算書項目ユニーク名称（決算書項目内容編集）
    Private Const KbKessanKomokuHyoshi As String = "KbKessanKomokuHyoshi"
    ''' <summary>
    ''' Group codes passed through GroupCode to GetReportList to fill the report list grid on load.
    ''' </summary>
    Private Const KbKessanKomoku As String = "KbKessanKomoku"

    ' 帳票パターンコード対応付けユニーク名(ナレッジ)
    Private Const KbKessanKomokuHyoshiEditName As String = "ZaiKbKessanKomokuHyoshiOutputEdit"
    ''' <summary>
    ''' Report codes matched against column 0 of each checked grid row in F9; a row holding any
    ''' other value is skipped. The same names key the entries added to the print instruction.
    ''' </summary>
    Private Const KbKessanKomokuEditName As String = "ZaiKbKessanKomokuOutputEdit"

    ' ガイド操作スプレッドテキスト
    Private Const SF2Text As String = "案内前進"
    ''' <summary>
    ''' Labels shown on the SF2/SF3 keys only while the output month field has focus; they are
    ''' cleared again on Leave.
    ''' </summary>
    Private Const SF3Text As String = "案内後退"

#End Region

#Region " フォーム関連 "

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームのOpen時処理
    Private Sub frmZaiKbKessanKomokuOutput_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            ' システム日付.年月を取得し設定します。
            Dim bGW As ZaiFwBasicInfoLogicGW = New ZaiFwBasicInfoLogicGW
            Dim bData As ZaiBasicInfoData = New ZaiBasicInfoData
            bData = bGW.GetBasicInfoData(Me.UserContext)
            ' Only the first basic info row is read. A last processed month of 0 or less leaves
            ' the month field as it was.
            If 0 < bData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki Then
                Dim gwTsukisu As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
                ' The month is checked here with period code 1. If it fails, the field is left
                ' empty, so IsValidData makes the user enter a month before output.
                If gwTsukisu.HasTsukiInputCheck(Me.UserContext, 1, bData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) = False Then
                    Me.uclOutputMonth.Value = Nothing
                Else
                    ' The editor takes the month as a string; IsValidData later converts it back
                    ' with CInt.
                    Me.uclOutputMonth.Value = CStr(bData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki)
                End If
            End If
            'リストに表示する帳票一覧を設定
            Dim bListCode As New ArrayList
            bListCode.Add(KbKessanKomokuHyoshi)
            bListCode.Add(KbKessanKomoku)
            ' Holds two elements, cover report code first and item report code second, in the
            ' order the grid list is requested.
            GroupCode = CType(bListCode.ToArray(GetType(String)), String())
            '帳票リスト出力
            GetReportList(GroupCode)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月にフォーカスがを受け取る時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclOutputMonth_Enter(sender As Object, e As EventArgs) Handles uclOutputMonth.Enter
        Try
            '各セルにフォーカスできる状態
            uclFunction.SF2KeyText = SF2Text
            ' Paging is enabled only while focus is here; the SF2/SF3 handlers also check that the
            ' active control is a month editor.
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclOutputMonth_Leave(sender As Object, e As EventArgs) Handles uclOutputMonth.Leave
        Try
            '各セルにフォーカスが外れる時
            uclFunction.SF2KeyText = String.Empty
            ' Clearing the labels and disabling the keys stops SF2/SF3 from showing on other
            ' controls.
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " F6:出力様式 "

    ''' <summary>
    ''' F6:出力様式
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F6KeyDown() Handles uclFunction.F6KeyDown
        Try
            ' The Using block disposes the print style dialog once the modal ShowDialog returns.
            Using zaiFw2PrintStyleInput As frmZaiFw2PrintStyleInput = New frmZaiFw2PrintStyleInput()
                FormController.Instance.ShowDialog(zaiFw2PrintStyleInput, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " F9:出力開始 "

    ''' <summary>
    ''' F9:出力開始 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        Try

            'Validation
            If Me.Validate() = False Then
                ' Form validation runs before the month checks; if it fails, nothing is built or
                ' printed.
                Exit Sub
            End If

            'データ精査
            If IsValidData() = False Then
                ' IsValidData shows its own message and moves focus, so the handler just leaves.
                Exit Sub
            End If

            ' 決算仕訳
            Dim intKessanShiwake As Integer
            ' If neither option is checked, the Integer keeps its default 0, the same code as
            ' optKessanShiwake0.
            If Me.optKessanShiwake1.Checked = True Then
                intKessanShiwake = 1
            ElseIf Me.optKessanShiwake0.Checked = True Then
                intKessanShiwake = 0
            End If

            ' 出力単位
            Dim intOutputTanni As Integer
            ' As above, no checked option leaves the output unit code at 0.
            If Me.optOutputTanni0.Checked = True Then
                intOutputTanni = 0
            ElseIf Me.optOutputTanni1.Checked = True Then
                intOutputTanni = 1
            ElseIf Me.optOutputTanni2.Checked = True Then
                intOutputTanni = 2
            End If

            ' Both results start as Nothing, so the no-data check after the loop applies only when
            ' the item report row was checked.
            Dim infaKbKessanKomokuResultData As ZaiKbKessanKomokuOutputResultData = Nothing
            Dim infaKbKessanKomokuHyoshiResultData As ZaiKbKessanKomokuHyoshiOutputResultData = Nothing

            Dim printinfa As PrintShijiDataInfo = New PrintShijiDataInfo
            Dim arSelectedGroupCode As ArrayList = New ArrayList
            ' Rows 0 to MaxRows-1 are scanned, and any Sel value of 1 or more counts as checked.
            ' Example: with rows 0 and 2 checked, their column 0 codes are processed in that grid
            ' order.
            For intGridRow As Integer = 0 To ReportListSheet.MaxRows - 1
                'グリッドの「指示」が”１”の場合,”帳票コード”を配列にセットします。
                If Me.ReportListSheet(intGridRow, ColumnShurui.Sel) >= 1 Then
                    arSelectedGroupCode.Add(ReportListSheet.GetDBValue(New Position(0, intGridRow)))
                End If
            Next
            For Each strGroupCode As String In arSelectedGroupCode
                Select Case strGroupCode
                    Case KbKessanKomokuHyoshiEditName
                        Dim gwKbKessanKomokuHyoshiOutputCreate As ZaiKbKessanKomokuHyoshiOutputCreateLogicGW = New ZaiKbKessanKomokuHyoshiOutputCreateLogicGW
                        ' The cover report needs only the month count from the month editor. It is
                        ' added to the print instruction without any data flag check.
                        infaKbKessanKomokuHyoshiResultData = gwKbKessanKomokuHyoshiOutputCreate.CreateReportData(Me.UserContext _
                                                                                                         , uclOutputMonth.GetTsukisu() _
                                                                                                         )
                        printinfa.Add(KbKessanKomokuHyoshiEditName, Nothing, infaKbKessanKomokuHyoshiResultData)

                    Case KbKessanKomokuEditName
                        Dim gwKbKessanKomokuOutputCreate As ZaiKbKessanKomokuOutputCreateLogicGW = New ZaiKbKessanKomokuOutputCreateLogicGW
                        ' The item report gets the month count plus the closing-entry code and
                        ' output unit code worked out above.
                        infaKbKessanKomokuResultData = gwKbKessanKomokuOutputCreate.CreateReportData(Me.UserContext _
                                                                                                     , uclOutputMonth.GetTsukisu() _
                                                                                                     , intKessanShiwake _
                                                                                                     , intOutputTanni _
                                                                                                     )
                        ' Only a result with data is added in the loop; a result without data is
                        ' decided after the loop.
                        If infaKbKessanKomokuResultData.OutputDataFlg = True Then
                            printinfa.Add(KbKessanKomokuEditName, Nothing, infaKbKessanKomokuResultData)
                        End If
                End Select
            Next

            ' Example: the item report is checked and OutputDataFlg is False, so the no-data
            ' message appears. Yes adds the empty result and printing continues. Any other answer
            ' exits, so nothing is printed, not even a cover result already added.
            If (Not infaKbKessanKomokuResultData Is Nothing AndAlso _
                infaKbKessanKomokuResultData.OutputDataFlg = False) Then
                Dim msgResult As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "")
                '媒体で出力データがない場合は、出力確定処理を行わない
                If msgResult = System.Windows.Forms.DialogResult.Yes Then
                    printinfa.Add(KbKessanKomokuEditName, Nothing, infaKbKessanKomokuResultData)
                Else
                    Exit Sub
                End If
            End If

            ' If no grid row was checked, the print instruction is passed on with no entries.
            ReportStartCallingAuto(printinfa)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " F12:終了 "

    ''' <summary>
    ''' F12:終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' The guard ignores the key while F12 is disabled.
            If Me.uclFunction.F12Enabled = False Then Exit Sub
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 案内前進・案内後退操作時 "

    ''' <summary>
    ''' SF2:案内前進時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKessanKomokuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' The handler acts only when focus is on a month editor; True pages forward.
            If TypeOf (Me.ActiveControl) Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKessanKomokuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If TypeOf (Me.ActiveControl) Is ZaiFwTsukiAppointTextEditor Then
                ' False pages the month editor backward.
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " SF12:全終了 "

    ''' <summary>
    ''' SF12:全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            ' The guard ignores the key while SF12 is disabled; otherwise every form under
            ' FormController is closed.
            If Me.uclFunction.SF12Enabled = False Then Exit Sub
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 内部処理 "
    ''' <summary>
    ''' データ精査を行う（登録ボタン押下時)
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsValidData() As Boolean
        '出力月
        If uclOutputMonth.Value Is Nothing Then
            ' An empty month is marked as an error, a range message is shown and focus returns to
            ' the field.
            uclOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclOutputMonth.Focus()
            Return False
        End If

        'サービスリクエスト作成
        Dim gwZaiFwTsukisuCalc As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
        ' Unlike the load check, which uses fixed code 1, this uses the editor's own KiKbn and the
        ' entered month.
        Dim isOK As Boolean = gwZaiFwTsukisuCalc.HasTsukiInputCheck(Me.UserContext, CInt(uclOutputMonth.KiKbn), CInt(uclOutputMonth.Value))
        '入力された月が有効な事業年度の月でない場合、エラーメッセージを表示して、フォーカスを移動して終了します。
        If isOK = False Then    '無し
            uclOutputMonth.SetError()
            ' A month outside a valid fiscal year gets its own message, distinct from the
            ' empty-month one.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
            uclOutputMonth.Focus()
            Return False
        End If

        ' The error mark left by an earlier failed check is cleared only once both checks pass.
        uclOutputMonth.ClearError()

        Return True
    End Function

#End Region

End Class
