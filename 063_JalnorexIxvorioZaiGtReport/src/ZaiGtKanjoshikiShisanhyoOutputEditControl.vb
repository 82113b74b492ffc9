Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 帳票出力コントロール ...ZaiGtKanjoshikiShisanhyoOutputEditControl.
''' </summary>
''' <remarks>
''' Written for this build: the account-style trial balance on blank paper (038 frmZaiGtShisanhyoOutput and
''' frmZaiGtYoyakuRenzokuOutput print it under this name, paper 2 of the trial balance's style), as its sibling
''' ZaiGtHokokushikiShisanhyoOutputEditControl does: one ZaiGtKanjoshikiShisanhyoOutputEdit document per header of the
''' result, each reading its page set by HairetsuNumber.
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiGtKanjoshikiShisanhyoOutputEditControl
    Inherits AREditControllerBase

    ''' <summary>出力情報</summary>
    Dim customInfo As ZaiGtShisanhyoHakushiOutputResultData

    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditControl_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        customInfo = CType(Me.OutputInfo.Customize, ZaiGtShisanhyoHakushiOutputResultData)

        '帳票のページ数分設定
        For HairetsuNumber As Integer = 0 To customInfo.ShisanhyoHakushiHeaderDs.Length - 1
            ' A header with no detail rows gets no document.
            If customInfo.ShisanhyoHakushiMeisaiDs(HairetsuNumber).C_ZaiShisanhyoHakushiMeisai.Count = 0 Then
                Continue For
            End If
            customInfo.HairetsuNumber = HairetsuNumber
            Me.OutputInfo.Customize = customInfo
            Me.AddDocument(New ZaiGtKanjoshikiShisanhyoOutputEdit(), OutputInfo)
        Next HairetsuNumber

    End Sub

End Class
