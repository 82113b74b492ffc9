' Builds the report when it starts by adding one detail document for each detail dataset that has
' rows. The dataset's index is stored in the customize data just before that document is added
' with the same OutputInfo.
Option Strict Off

Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 二期比較損益報告書コントロール
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("10.2.0")> _
Public Class ZaiBmNikiHikakuSonnekiOutputEditControl
    Inherits Framework.Report.Engine.AREditControllerBase

    ''' <summary>
    ''' ドキュメントの作成開始イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ZaiBmNikiHikakuSonnekiOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
        Dim customizeData As ZaiBmNikiHikakuSonnekiOutputResultData = CType(Me.OutputInfo.Customize, ZaiBmNikiHikakuSonnekiOutputResultData)

        For j As Integer = 0 To customizeData.NikiHikakuSonnekiOutputMeisaiDs.Length - 1
            ' Datasets with zero detail rows are skipped, so they produce no document.
            If 0 < customizeData.NikiHikakuSonnekiOutputMeisaiDs(j).C_ZaiBumonNikiHikakuSonnekiOutputMeisai.Count Then
                ' This value is overwritten on each pass, so it must be set before AddDocument for
                ' this dataset.
                customizeData.HairetsuNumber = j
                Dim rpt As New ZaiBmNikiHikakuSonnekiOutputEdit()
                AddDocument(rpt, Me.OutputInfo)
            End If
        Next
    End Sub
End Class
