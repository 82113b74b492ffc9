Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' Rows a job test writes for what its user would have set up first, and the figures it reads back: statements on the
''' program's own database (Pap05DB), values as parameters @p0, @p1, ...
''' </summary>
Friend Module Db

    Friend Sub Exec(sql As String, ParamArray values() As Object)
        Using con As SqlConnection = Connection.Create("Pap05DB"), cmd As SqlCommand = Command(con, sql, values)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using con As SqlConnection = Connection.Create("Pap05DB"), cmd As SqlCommand = Command(con, sql, values)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Function Command(con As SqlConnection, sql As String, values() As Object) As SqlCommand
        con.Open()
        Dim cmd As New SqlCommand(sql, con)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
        Next
        Return cmd
    End Function

End Module
