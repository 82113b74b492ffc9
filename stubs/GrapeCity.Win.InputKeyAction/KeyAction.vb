' Stand-in for the GrapeCity InputMan key action names that some Designer files OR with a Modifier and cast
' to KeyActions (083's shortcut lists: Ctrl+Add ...), written for this project from those callers (not the
' vendor's code). It stands in an assembly of its own: parts that import both GrapeCity.Win.Input and
' GrapeCity.Win.ElTabelle and write an unqualified KeyAction (ElTabelle's) don't reference it.
Namespace GrapeCity.Win.Input

    ''' <summary>Calculator key actions of an edit box (the same actions as KeyActions.Add ... Divide)</summary>
    Public Enum KeyAction
        Add = KeyActions.Add
        Subtract = KeyActions.Subtract
        Multiply = KeyActions.Multiply
        Divide = KeyActions.Divide
    End Enum

End Namespace
