' Requires a read-write menu data property and a handler with the standard button click event
' signature.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Windows.Forms

Public Interface IZaiMenuForm

    Property MenuData() As ZaiMenuControlData
    Sub ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

End Interface
