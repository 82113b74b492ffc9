' Counts and deletes T_ZaiFusenTemp rows of one JimushoID and NaibuID, selected by
' DenpyoKanriNumber, extending ZaiFusenTempDac. Both methods run on the caller's connection and
' transaction when one is given, and otherwise on the base class's connectionless overloads.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient

<ClassVersion("1.3.0")>
Public Class ZaiFw2FusenTempDac
        Inherits ZaiFusenTempDac

    Public Function SelectInfoFw2Count(ByVal jimushoID As String,
                                      ByVal naibuID As Integer,
                                      ByVal denpyoKanriNumber As Integer,
                                      Optional ByVal con As SqlConnection = Nothing,
                                      Optional ByVal trans As SqlTransaction = Nothing,
                                      Optional ByVal DataVersion As Integer = 0) As Integer
        Dim colParam As New DacBase.ParameterCollection
        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        colParam.Add("@DenpyoKanriNumber", denpyoKanriNumber)
        If con Is Nothing Then
            ' Count always yields a number, but ExecScalar returns an Object, so NullReplace.NInt
            ' is used to get the Integer result.
            Return NullReplace.NInt(ExecScalar("SELECT Count('x') " &
                                            "FROM  T_ZaiFusenTemp " &
                                            "WHERE JimushoID = @JimushoID " &
                                            "AND NaibuID = @NaibuID " &
                                            "AND DenpyoKanriNumber = @DenpyoKanriNumber ",
                                            colParam, DataVersion))
        Else
            ' Same query on the caller's connection and transaction; both copies of the SQL must
            ' stay identical.
            Return NullReplace.NInt(ExecScalar(con, trans, "SELECT Count('x') " &
                                            "FROM  T_ZaiFusenTemp " &
                                            "WHERE JimushoID = @JimushoID " &
                                            "AND NaibuID = @NaibuID " &
                                            "AND DenpyoKanriNumber = @DenpyoKanriNumber ",
                                                                           colParam, DataVersion))
        End If
    End Function

    Public Function DeleteInfo(ByVal jimushoID As String,
                            ByVal naibuID As Integer,
                            ByVal kanriNumberList As String(),
                            Optional ByVal con As SqlConnection = Nothing,
                            Optional ByVal trans As SqlTransaction = Nothing,
                            Optional ByVal dataVersion As Integer = 0) As Integer

        ' Creates one parameter name per list element, numbered by position. For example, three
        ' numbers give @KanriNumber0, @KanriNumber1 and @KanriNumber2, joined into IN
        ' (@KanriNumber0,@KanriNumber1,@KanriNumber2). kanriNumberList must not be Nothing. An
        ' empty array yields IN (), which SQL Server rejects, so callers need to pass at least one
        ' number.
        Dim kanriParamNames As String() = kanriNumberList.Select(Function(value, index) "@KanriNumber" & index.ToString()).ToArray()
        Dim sql As String =
        String.Format("DELETE FROM T_ZaiFusenTemp WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoKanriNumber IN ({0})", String.Join(",", kanriParamNames))
        Dim colParam As New DacBase.ParameterCollection
        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        ' Values are added in the same index order used to name them, so each name is bound to its
        ' own element. The values are bound as parameters rather than written into the SQL, and
        ' they stay strings.
        For i As Integer = 0 To kanriNumberList.Length - 1
            colParam.Add(kanriParamNames(i), kanriNumberList(i))
        Next

        If con Is Nothing Then
            Return ExecDelete(sql, colParam, dataVersion)
        Else
            ' Uses the same SQL and parameters on the caller's connection and transaction.
            Return ExecDelete(con, trans, sql, colParam, dataVersion)
        End If

    End Function
End Class
