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
''' ZaiGtHokokushikiShisanhyoOutputEditControl does, whose pages it makes: one ZaiGtKanjoshikiShisanhyoOutputEdit document
''' per header of the result, each reading its page set by HairetsuNumber.
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiGtKanjoshikiShisanhyoOutputEditControl
    Inherits ZaiGtHokokushikiShisanhyoOutputEditControl

    Protected Overrides Function NewEdit() As AREditBase
        Return New ZaiGtKanjoshikiShisanhyoOutputEdit()
    End Function

End Class
