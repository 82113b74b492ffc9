''' <summary>
''' Declares a public class whose body here adds no fields, methods or behaviour.
''' </summary>
Public Class frmZaiWaribikiTegata

End Class
