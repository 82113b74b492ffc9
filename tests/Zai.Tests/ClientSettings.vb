Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The seeded client's own settings (columns of its M_ZaiBasicInfo and M_CmmKomonsakiInfo rows) that decide which jobs
''' the menu offers: switched as its user does in the basic settings, and put back. Each setting is {table, column, value}.
''' </summary>
Friend Module ClientSettings

    ''' <summary>Gives each setting its value; returns the values they had, for Restore.</summary>
    Friend Function Switch(settings As Object()()) As Object()
        Dim kept As New List(Of Object)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            For Each setting As Object() In settings
                Dim where As String = " WHERE JimushoID = '0001' AND NaibuID = 1"
                kept.Add(New SqlCommand("SELECT " & setting(1).ToString() & " FROM " & setting(0).ToString() & where, con).ExecuteScalar())
                Using cmd As New SqlCommand("UPDATE " & setting(0).ToString() & " SET " & setting(1).ToString() & " = @value" & where, con)
                    cmd.Parameters.AddWithValue("@value", setting(2))
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return kept.ToArray()
    End Function

    ''' <summary>Puts back the values Switch returned.</summary>
    Friend Sub Restore(settings As Object()(), kept As Object())
        Switch(settings.Select(Function(setting, i) New Object() {setting(0), setting(1), kept(i)}).ToArray())
    End Sub

    ''' <summary>Runs the body with the settings switched, then puts them back.</summary>
    Friend Sub Run(settings As Object()(), body As Action)
        Dim kept As Object() = Switch(settings)
        Try
            body()
        Finally
            Restore(settings, kept)
        End Try
    End Sub

End Module
