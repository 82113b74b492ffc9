''' <summary>
''' Requires two parameterless guide methods, InitializeGuide and GetDBtoGuideData, neither
''' returning a value.
''' </summary>
Public Interface ZaiGuideInterface

    Sub InitializeGuide()

    Sub GetDBtoGuideData()

End Interface
