''' <summary>
''' Prints the report by handing the same report engine and output info to two sub-editors, the
''' totals editor first and then the detail editor, each only when its result set's OutputDataFlg is
''' True. Before either runs, it adds the header row counts of the flagged sets to the shared
''' progress maximum.
''' </summary>
Public Class ZaiGtHojoMotochoOutputEditControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase
    ''' <summary>
    ''' 帳票を印刷します
    ''' </summary>
    ''' <param name="report">ActiveReportオブジェクト</param>
    ''' <param name="info">帳票出力パラメータ情報<see cref="OutputInfoItem"/></param>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' CType throws if info.Customize holds another type.
        Dim outputData As Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtHojoMotochoOutputResultData = CType(info.Customize, Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtHojoMotochoOutputResultData)
        Dim zaiGtHojoMotochoMeisaiOutputEdit As New ZaiGtHojoMotochoMeisaiOutputEdit
        Dim zaiGtHojoMotochoGokeiOutputEdit As New ZaiGtHojoMotochoGokeiOutputEdit
        Dim maxCnt As Integer = 0
        '進捗最大値カウント
        If outputData.HojoMotochoGokeiResultDs.OutputDataFlg = True Then
            ' Example: 3 totals-header rows and 5 detail-header rows, both flagged, give maxCnt 8.
            maxCnt += outputData.HojoMotochoGokeiResultDs.HojoMotochoHeaderDs.C_ZaiHojoMotochoGokeiHeader.Rows.Count
        End If
        If outputData.HojoMotochoMeisaiResultDs.OutputDataFlg = True Then
            maxCnt += outputData.HojoMotochoMeisaiResultDs.HojoMotochoHeaderDs.C_ZaiMotochoHeader.Rows.Count
        End If
        Dim commonInfo As Framework.Report.Engine.ReportCommonInfo = Framework.Report.Engine.ReportCommonInfo.Instance
        ' Adds to the existing maximum instead of replacing it, keeping any count already stored
        ' on the shared ReportCommonInfo.Instance.
        commonInfo.ProgressMaxValue = commonInfo.ProgressMaxValue + maxCnt

        info.Customize = outputData
        If outputData.HojoMotochoGokeiResultDs.OutputDataFlg = True Then
            ' Each sub-editor receives this control's UserContext before its OutputEdit runs.
            zaiGtHojoMotochoGokeiOutputEdit.UserContext = Me.UserContext
            zaiGtHojoMotochoGokeiOutputEdit.OutputEdit(report, info)
        End If
        If outputData.HojoMotochoMeisaiResultDs.OutputDataFlg = True Then
            zaiGtHojoMotochoMeisaiOutputEdit.UserContext = Me.UserContext
            zaiGtHojoMotochoMeisaiOutputEdit.OutputEdit(report, info)
        End If
    End Sub
End Class
