' Wraps the inherited text editor so that copy, cut, paste and undo each raise a matching
' parameterless event before running the inherited operation.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Namespace Global.Jalnorex.Ixvorio.Evrilix.Fw.UI
Public Class EvrilixFwTextEditorBase
    Inherits Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    Public Event CopyEvent()
    Public Event CutEvent()
    Public Event PasteEvent()
    Public Event UndoEvent()
    Public Overrides Sub Copy()
        ' RaiseEvent runs handlers synchronously, so they see the editor as it was before MyBase
        ' acts, as in the other three overrides.
        RaiseEvent CopyEvent()

        MyBase.Copy()
    End Sub
    Public Overrides Sub Cut()
        RaiseEvent CutEvent()
        MyBase.Cut()
    End Sub
    Public Overrides Sub Paste()
        RaiseEvent PasteEvent()
        MyBase.Paste()
    End Sub
    Public Overrides Sub Undo()
        RaiseEvent UndoEvent()
        MyBase.Undo()
    End Sub
End Class
End Namespace
