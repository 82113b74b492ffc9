' On report start, adds one ZaiKaYosanKanriOutputEdit document for each entry of
' YosanKanriOutputMeisaiData that has detail rows, passing that entry's index through the shared
' customize data; on report end, clears that data.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ka.Data

Public Class ZaiKaYosanKanriOutputEditControl
    Inherits AREditControllerBase

    Private m_CustomInfo As New ZaiKaYosanKanriOutputResultData

    ''' <summary>
    ''' レポート開始時のイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiKaYosanKanriOutputEditControl_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Try
            m_CustomInfo = CType(OutputInfo.Customize, ZaiKaYosanKanriOutputResultData)

            For I As Integer = 0 To m_CustomInfo.YosanKanriOutputMeisaiData.Count - 1
                ' Entries with no detail rows get no document; for detail counts 3, 0 and 2,
                ' documents are added for indexes 0 and 2.
                If Not (m_CustomInfo.YosanKanriOutputMeisaiData(I).C_ZaiYosanKanriOutputMeisai.Count = 0) Then
                    '印刷する明細がある場合、配列を設定
                    m_CustomInfo.HairetsuNumber = I
                    OutputInfo.Customize = m_CustomInfo

                    Dim ZaiKaYosanKanriOutputEdit As New ZaiKaYosanKanriOutputEdit
                    AddDocument(ZaiKaYosanKanriOutputEdit, OutputInfo)

                End If

            Next

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' レポート終了時のイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiKaYosanKanriOutputEditControl_ReportEnd(sender As Object, e As EventArgs) Handles Me.ReportEnd
        Try
            m_CustomInfo = Nothing

        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
