Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

    End Class

End Namespace
