' Builds one report out of several sub-documents, one for each header entry. At report start it
' reads the custom result data from the output info. For each index whose detail set has rows, it
' stores that index in HairetsuNumber and adds a document. Report end releases the shared field.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmRengetsuOutputEditControl
    Inherits AREditControllerBase

    Dim customInfo As ZaiBmRengetsuOutputResultData

    Private Sub ZaiBmRengetsuOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

        customInfo = DirectCast(Me.OutputInfo.Customize, ZaiBmRengetsuOutputResultData)

        For intCnt As Integer = 0 To customInfo.RengetsuOutputHeaderDs.Length - 1
            ' Indexes with an empty detail table produce no document and leave HairetsuNumber
            ' unchanged.
            If customInfo.RengetsuOutputMeisaiDs(intCnt).C_ZaiBumonRengetsuOutputMeisai.Count <> 0 Then
                customInfo.HairetsuNumber = intCnt
                Me.OutputInfo.Customize = customInfo
                ' A Tanni of 0 uses the ZaiBmRengetsuOutputEdit layout, and any other value uses
                ' ZaiBmRengetsu2OutputEdit.
                If customInfo.Tanni = 0 Then
                    Dim edit As New ZaiBmRengetsuOutputEdit
                    Me.AddDocument(edit, Me.OutputInfo)
                Else
                    Dim edit As New ZaiBmRengetsu2OutputEdit
                    Me.AddDocument(edit, Me.OutputInfo)
                End If
            End If
        Next
    End Sub
    Private Sub ZaiBmRengetsuOutputEditControl_ReportEnd(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportEnd

        customInfo = Nothing
    End Sub
End Class
