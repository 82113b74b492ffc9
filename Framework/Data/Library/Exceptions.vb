' Exception types for this library. Pap05Exception is the common base, and three subclasses mark
' database, argument and state errors, so catching the base handles all four. Every constructor
' only passes the message and inner exception on to its base class.
Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>業務処理の例外</summary>
    <Serializable()>
    Public Class Pap05Exception
        Inherits System.Exception

        ''' <summary>
        ''' Only the base type has a parameterless constructor; the subclasses require a message.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal innerException As System.Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

    ''' <summary>データベース処理の例外</summary>
    <Serializable()>
    Public Class Pap05DBException
        Inherits Pap05Exception

        ''' <summary>
        ''' The inner-exception form keeps the caught error reachable through InnerException.
        ''' </summary>
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal innerException As System.Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

    ''' <summary>引数が不正なときの例外</summary>
    <Serializable()>
    Public Class Pap05ArgumentException
        Inherits Pap05Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal innerException As System.Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

    ''' <summary>状態が不正なときの例外</summary>
    <Serializable()>
    Public Class Pap05InvalidOperationException
        Inherits Pap05Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal innerException As System.Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
