' On F9, validates the input, checks the project calculation state for the chosen output month and
' output kind, builds the project profit-and-loss report data through a service gateway, and
' passes it to the print engine unless there is nothing to output.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway

''' <summary>
''' プロジェクト財務諸表:プロジェクト損益計算書出力
''' </summary>
Public Class frmZaiPjSonnekiOutput

    ''' <summary>
    ''' F9キー押下時の処理
    ''' </summary>
    Private Sub frmZaiPjSonnekiOutput_F9KeyDown() Handles Me.F9KeyDown

        '帳票データ作成Data
        Dim paramData As ZaiPjSonnekiOutputResultData = Nothing
        Try
            ' エラーチェック
            If Not Me.Validate() OrElse Not IsValidInputData() Then
                Return
            End If

            ' The output kind is passed as "0" when optOutputKbn1 is checked and "1" otherwise; a
            ' True result stops here, before any progress dialog opens.
            If IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), IIf(optOutputKbn1.Checked = True, "0", "1"), True) = True Then
                Return
            End If
            ShowProgress()

            '帳票データの作成
            Dim logic As New ZaiPjSonnekiOutputCreateLogicGW()
            paramData = logic.CreateReportData(UserContext, PjCommonInputData(), optHaifugakuSettei0.Checked)
            ' Closed before the no-data message can appear; Finally closes it again on every exit
            ' path, including exceptions.
            CloseProgress()

            ' ０件チェック
            If Not paramData.OutputDataFlg Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Return
            End If
            'パラメタをセット
            Dim printDataInfo As New PrintShijiDataInfo()
            printDataInfo.Add("ZaiPjSonnekiOutputEditControl", Nothing, paramData)

            ReportStartCallingAuto(printDataInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            CloseProgress()
            If paramData IsNot Nothing Then
                paramData = Nothing
            End If

        End Try

    End Sub

End Class
