' Adds one ZaiBmHaifugakuOutputEdit document for each non-empty entry of HaifugakuOutputMeisaiDs
' when the report starts, and drops the held result data when the report ends.
Imports GrapeCity.ActiveReports
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersion("1.0.0")> _
Public Class ZaiBmHaifugakuOutputEditControl
    Inherits AREditControllerBase
    Private customInfo As Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmHaifugakuOutputResultData

    Private Sub ZaiBmHaifugakuOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        customInfo = CType(Me.OutputInfo.Customize, Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmHaifugakuOutputResultData)
        Dim i As Integer
        Dim row As ZaiBmHaifugakuOutputEdit

        For i = 0 To customInfo.HaifugakuOutputMeisaiDs.Length - 1
            ' Empty entries are skipped, so with three entries where the second has no rows,
            ' documents are added for indexes 0 and 2 only.
            If customInfo.HaifugakuOutputMeisaiDs(i).C_ZaiBumonHaifugakuOutputMeisai.Count = 0 Then
                Continue For
            End If
            ' The shared object's HairetsuNumber holds the current index at each AddDocument call.
            customInfo.HairetsuNumber = i

            Me.OutputInfo.Customize = customInfo

            row = New ZaiBmHaifugakuOutputEdit
            Me.AddDocument(row, Me.OutputInfo)
        Next
    End Sub

    Private Sub ZaiBmHaifugakuOutputEditControl_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        customInfo = Nothing

    End Sub

End Class
