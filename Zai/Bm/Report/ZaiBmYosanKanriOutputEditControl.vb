' On report start, takes the customize data from the output info and adds one child report
' document per department detail set that has rows. Each document is added with the same output
' info after the array index is stored on the shared data object; the data reference is cleared at
' report end.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 予算管理帳票編集コントローラー
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiBmYosanKanriOutputEditControl
    Inherits AREditControllerBase

    Private customInfo As Zai.Bm.Data.ZaiBmYosanKanriOutputResultData

    Private Sub ZaiBmYosanKanriOutputEditControl_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

        '情報取得 ZaiBmYosanKanriOutputResultData
        customInfo = CType(OutputInfo.Customize, Zai.Bm.Data.ZaiBmYosanKanriOutputResultData)

        '部門分帳票出力
        For hairetsuNumber As Integer = 0 To customInfo.YosanKanriMeisaiDs.Length - 1

            ''配列にデータ無しならチェック終了
            If IsNothing(customInfo.YosanKanriMeisaiDs(hairetsuNumber)) = True Then
                ' Entries after the first Nothing are never examined, even if they hold data.
                Exit For
            End If

            ' A detail set with zero rows produces no document.
            If customInfo.YosanKanriMeisaiDs(hairetsuNumber).C_ZaiBumonYosanKanriOutputMeisai.Count <> 0 Then

                '配列番号をオブジェクトに保持

                customInfo.HairetsuNumber = hairetsuNumber

                ' The index is written on the shared object before each AddDocument call, so each
                ' document is added while its own index is set.
                Me.OutputInfo.Customize = customInfo

                '部門分帳票を作成
                Dim ZaiBmYosanKanriOutputEdit As New ZaiBmYosanKanriOutputEdit
                Me.AddDocument(ZaiBmYosanKanriOutputEdit, OutputInfo)

            End If

        Next


    End Sub


    Private Sub ZaiBmYosanKanriOutputEditControl_ReportEnd(sender As Object, e As EventArgs) Handles MyBase.ReportEnd

        ' Drops the reference held since ReportStart.
        customInfo = Nothing

    End Sub
End Class
