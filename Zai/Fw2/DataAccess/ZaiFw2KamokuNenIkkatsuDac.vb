' Adds a delete to the inherited M_ZaiKamokuNenIkkatsu data access that removes all rows for one
' JimushoID and NaibuID whose kikbn is 0 or 1, so rows with, say, kikbn 2 are kept.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.2.0")> _
Public Class ZaiFw2KamokuNenIkkatsuDac
    Inherits ZaiKamokuNenIkkatsuDac

    Public Function DeleteInfoFw2kikbn(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim param As New ParameterCollection()
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        Dim returnValue As Integer = 0
        ' A supplied connection and transaction go to ExecDelete together; otherwise the
        ' connection-less overload runs, and either way the value ExecDelete reports is returned.
        If (con Is Nothing) Then
            returnValue = Me.ExecDelete("DELETE FROM M_ZaiKamokuNenIkkatsu WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND (kikbn = 0 OR kikbn = 1)", param, 0)
        Else
            returnValue = Me.ExecDelete(con, trans, "DELETE FROM M_ZaiKamokuNenIkkatsu WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND (kikbn = 0 OR kikbn = 1)", param, 0)
        End If
        Return returnValue


    End Function

End Class
