''' <summary>
''' Requires a guide selection method that accepts any code object, plus a read-write flag for
''' whether the guide is shown.
''' </summary>
Public Interface IZaiFwSwControlInterface

    Sub SelectGuide(ByVal SelectCode As Object)

    ''' <summary>ガイドを表示するか</summary>
    Property IsShowGuide As Boolean

End Interface
