''' <summary>
''' Declares a public class whose body here holds no members or behavior.
''' </summary>
Public Class ZaiFwMenuPageProjectKanri

End Class
