' On report start, adds one sub-document per header entry whose detail rows are non-empty, setting
' HairetsuNumber on the output data to that entry's index just before each AddDocument call.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.TypeUtils
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 帳票出力コントロール ...ZaiGtNikiHikakuShisanhyoOutputEditControl.
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiGtNikiHikakuShisanhyoOutputEditControl
    Inherits AREditControllerBase

    ''' <summary>出力情報</summary>
    Dim customInfo As ZaiGtNikiHikakuShisanhyouOutputResultData

    Private Sub ZaiGtNikiHikakuShisanhyoOutputEditControl_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        customInfo = CType(Me.OutputInfo.Customize, ZaiGtNikiHikakuShisanhyouOutputResultData)
        ' Starts the index at 0, which is its value if no document gets added.
        customInfo.HairetsuNumber = 0

        Dim control As New ZaiGtNikiHikakuShisanhyoOutputEdit()

        '帳票のページ数分設定
        For HairetsuNumber = 0 To customInfo.NikiHikakuShisanhyoOutputHeaderDs.Length - 1

            ' Details are read by the header index, so the detail array needs at least as many
            ' entries as the header array.
            If customInfo.NikiHikakuShisanhyoOutputMeisaiDs(HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Count = 0 Then
                Continue For
            End If

            ' With detail counts 3, 0, 2, documents are added for indexes 0 and 2.
            customInfo.HairetsuNumber = HairetsuNumber
            '現在のページ数をセット
            Me.OutputInfo.Customize = customInfo

            Dim Control2 = New ZaiGtNikiHikakuShisanhyoOutputEdit()
            Me.AddDocument(Control2, OutputInfo)

        Next HairetsuNumber

    End Sub

End Class
