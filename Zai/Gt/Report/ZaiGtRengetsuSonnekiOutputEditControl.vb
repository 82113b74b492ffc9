' At report start, walks the result data's header array and, for each index whose detail set has
' rows, records that index on the shared result object and adds one document whose edit class is
' chosen by the amount unit. The object is released again at report end.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Gt.Data
''' <summary>
''' 出力制御クラス
''' </summary>
''' <remarks>RIバージョン：480</remarks> 
'■クラスバージョン
<ClassVersion("1.0.0")> _
Public Class ZaiGtRengetsuSonnekiOutputEditControl
    Inherits AREditControllerBase

    ''' <summary>
    ''' Held only from ReportStart to ReportEnd, and it is the same object written back to
    ''' OutputInfo.Customize.
    ''' </summary>
    Private customInfo As ZaiGtRengetsuSonnekiResultData

    Private Sub ZaiGtRengetsuSonnekiOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim reportEdit As ZaiGtRengetsuSonnekiOutputEdit
        Dim reportEdit2 As ZaiGtRengetsuSonneki2OutputEdit
        Dim reportEdit3 As ZaiGtRengetsuSonneki3OutputEdit

        customInfo = CType(Me.OutputInfo.Customize, ZaiGtRengetsuSonnekiResultData)

        ' The bound comes from the header array, so the detail array is read with the same index
        ' and must be at least as long.
        For i As Integer = 0 To customInfo.RengetsuSonnekiOutputHeaderDs.Length - 1
            ' Indexes with no detail rows add no document.
            If customInfo.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Count <> 0 Then
                '配列番号を設定
                customInfo.HairetsuNumber = i

                ' Set before each AddDocument so the document added for index i goes with that
                ' index.
                Me.OutputInfo.Customize = customInfo

                ' Values 0, 1 and 2 pick the three edit classes; any other value adds nothing. For
                ' example, unit 1 with three non-empty indexes adds three Sonneki2 documents.
                If customInfo.KingakuTanni = 0 Then
                    reportEdit = New ZaiGtRengetsuSonnekiOutputEdit
                    AddDocument(reportEdit, Me.OutputInfo)
                ElseIf customInfo.KingakuTanni = 1 Then
                    reportEdit2 = New ZaiGtRengetsuSonneki2OutputEdit
                    AddDocument(reportEdit2, Me.OutputInfo)
                ElseIf customInfo.KingakuTanni = 2 Then
                    reportEdit3 = New ZaiGtRengetsuSonneki3OutputEdit
                    AddDocument(reportEdit3, Me.OutputInfo)
                End If
            End If
        Next
    End Sub

    Private Sub ZaiGtRengetsuTaishakuOutputEditControl_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        customInfo = Nothing
    End Sub
End Class
