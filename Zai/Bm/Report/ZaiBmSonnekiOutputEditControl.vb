' For each header entry whose detail data has rows, adds one report document to the output,
' choosing between two document classes by the ShutsuKingaku value.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data

<ClassVersion("1.0.0")>
Public Class ZaiBmSonnekiOutputEditControl
    Inherits AREditControllerBase

    Private customInfo As ZaiBmSonnekiOutputResultData

    Private Sub ZaiBmSonnekiOutputEditControl_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        customInfo = CType(Me.OutputInfo.Customize, ZaiBmSonnekiOutputResultData)
        ' Loops over the header array but indexes SonnekiOutputMeisaiDs with the same index, so
        ' that array needs at least as many entries. Entries with no detail rows add no document.
        For i = 0 To customInfo.SonnekiOutputHeaderDs.Length - 1
            If customInfo.SonnekiOutputMeisaiDs(i).C_ZaiBumonSonnekiOutputMeisai.Count <> 0 Then
                ' Records the current index on the shared data and assigns it back to OutputInfo
                ' before AddDocument is called.
                customInfo.HairetsuNumber = i
                Me.OutputInfo.Customize = customInfo
                ' A value of 3 selects ZaiBmSonnekiOutputHasseiRuikeiEdit; any other value selects
                ' ZaiBmSonnekiOutputEdit.
                If customInfo.ShutsuKingaku = 3 Then
                    Dim edit As New ZaiBmSonnekiOutputHasseiRuikeiEdit
                    AddDocument(edit, Me.OutputInfo)
                Else
                    Dim editOld As New ZaiBmSonnekiOutputEdit
                    AddDocument(editOld, Me.OutputInfo)
                End If
            End If
        Next
    End Sub

    Private Sub ZaiBmSonnekiOutputEditControl_ReportEnd(sender As Object, e As EventArgs) Handles Me.ReportEnd
        customInfo = Nothing
    End Sub
End Class
