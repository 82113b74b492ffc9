''' <summary>
''' Values of an output option's radio buttons as the report logic stores them (Integer).
''' </summary>
Public NotInheritable Class RadioButtons

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Whether an option is chosen. Integer constants, not an Enum, so Integer.Equals compares them
    ''' by value: 1 chosen (046 ZaiGtShisanhyoFormOutputCreateLogic tests the same flag with = 1).
    ''' </summary>
    Public NotInheritable Class ChoiceKbn

        Private Sub New()
        End Sub

        Public Const [Select] As Integer = 1

    End Class

End Class
