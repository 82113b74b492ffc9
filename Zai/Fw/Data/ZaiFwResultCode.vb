''' <summary>
''' Result codes of the logic results (ResultData.Code As Integer). Integer constants, so that
''' Code.Equals(ZaiFwResultCode.Ok) compares by value: 0 success (083 tests the same result with Code.Equals(0)).
''' </summary>
Public NotInheritable Class ZaiFwResultCode

    Private Sub New()
    End Sub

    Public Const Ok As Integer = 0

End Class
