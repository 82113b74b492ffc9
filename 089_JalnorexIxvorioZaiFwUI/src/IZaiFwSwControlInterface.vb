Public Interface IZaiFwSwControlInterface

    ''' <summary>
    ''' The code arrives as Object, so implementers must check or convert its type and handle
    ''' Nothing.
    ''' </summary>
    Sub SelectGuide(ByVal SelectCode As Object)

End Interface
