Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 帳票出力コントロール ...ZaiGtHokokushikiShisanhyoA4OutputEditControl.
''' </summary>
''' <remarks>
''' Written for this build: the A4 report-style trial balance (038 frmZaiGtShisanhyoOutput and frmZaiGtYoyakuRenzokuOutput
''' print it under this name, paper 3 of the trial balance's style), as its sibling ZaiGtHokokushikiShisanhyoOutputEditControl
''' does: one ZaiGtHokokushikiShisanhyoA4OutputEdit document per header of the result, each reading its page set by
''' HairetsuNumber.
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiGtHokokushikiShisanhyoA4OutputEditControl
    Inherits AREditControllerBase

    ''' <summary>出力情報</summary>
    Dim customInfo As ZaiGtHokokushikiShisanhyoA4OutputResultData

    Private Sub ZaiGtHokokushikiShisanhyoA4OutputEditControl_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        customInfo = CType(Me.OutputInfo.Customize, ZaiGtHokokushikiShisanhyoA4OutputResultData)

        '帳票のページ数分設定
        For HairetsuNumber As Integer = 0 To customInfo.ShisanhyoHakushiA4HeaderDs.Length - 1
            ' A header with no detail rows gets no document.
            If customInfo.ShisanhyoHakushiA4MeisaiDs(HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Count = 0 Then
                Continue For
            End If
            customInfo.HairetsuNumber = HairetsuNumber
            Me.OutputInfo.Customize = customInfo
            Me.AddDocument(New ZaiGtHokokushikiShisanhyoA4OutputEdit(), OutputInfo)
        Next HairetsuNumber

    End Sub

End Class
