Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 帳票出力コントロール ...ZaiGtHokokushikiShisanhyoOutputEditControl.
''' </summary>
''' <remarks>
''' Written for this build: the report-style trial balance (038 frmZaiGtShisanhyoOutput prints it under this name;
''' its Excel form is ZaiGtHokokushikiShisanhyoOutputEditControl_exl), as its sibling
''' ZaiGtNikiHikakuShisanhyoOutputEditControl does: one ZaiGtHokokushikiShisanhyoOutputEdit document per header of
''' the result, each reading its page set by HairetsuNumber.
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiGtHokokushikiShisanhyoOutputEditControl
    Inherits AREditControllerBase

    ''' <summary>出力情報</summary>
    Dim customInfo As ZaiGtShisanhyoHakushiOutputResultData

    Private Sub ZaiGtHokokushikiShisanhyoOutputEditControl_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        customInfo = CType(Me.OutputInfo.Customize, ZaiGtShisanhyoHakushiOutputResultData)

        '帳票のページ数分設定
        For HairetsuNumber As Integer = 0 To customInfo.ShisanhyoHakushiHeaderDs.Length - 1
            ' A header with no detail rows gets no document.
            If customInfo.ShisanhyoHakushiMeisaiDs(HairetsuNumber).C_ZaiShisanhyoHakushiMeisai.Count = 0 Then
                Continue For
            End If
            customInfo.HairetsuNumber = HairetsuNumber
            Me.OutputInfo.Customize = customInfo
            Me.AddDocument(NewEdit(), OutputInfo)
        Next HairetsuNumber

    End Sub

    ''' <summary>The page set's report (the account-style trial balance prints the same pages on its own report).</summary>
    Protected Overridable Function NewEdit() As AREditBase
        Return New ZaiGtHokokushikiShisanhyoOutputEdit()
    End Function

End Class
