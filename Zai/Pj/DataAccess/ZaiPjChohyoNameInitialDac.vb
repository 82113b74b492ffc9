' Reads the original report-name rows of one chart of accounts for the signed-in office and
' returns them as a ZaiProjectChohyoNameData set for the current client.
' SelectChohyoNameInitialData builds a parameterised query and picks the ExecSelect overload by
' whether a connection is passed. It hands over CreateChohyoNameDataSet so the rows are filled
' into a case-sensitive typed set.
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' ZaiPjChohyoNameInitialDac: Pj帳票名の初期データ（原本）取得
''' (written for the build from its caller 086 ZaiPjOutputNameInputBusinessLogic.GetInitialData;
''' the project's own class was missing)
''' </summary>
Public Class ZaiPjChohyoNameInitialDac

    Inherits ZaiDacBase

    ''' <summary>
    ''' 科目体系の原本帳票名を、顧問先のPj帳票名データとして取得する.
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="kamokuTaikeiID">科目体系コード</param>
    Public Function SelectChohyoNameInitialData(ByVal userContext As UserContextData, _
                                                ByVal kamokuTaikeiID As Integer, _
                                                Optional ByVal con As SqlConnection = Nothing, _
                                                Optional ByVal trans As SqlTransaction = Nothing, _
                                                Optional ByVal dataVersion As Integer = 0) As ZaiProjectChohyoNameData

        ' Every column of the original table is read, and the current client's NaibuID is added
        ' from a parameter as an extra NaibuID column, so each row comes back tagged with that
        ' client.
        Dim selectSQL As New StringBuilder
        selectSQL.Append("SELECT ")
        selectSQL.Append("    *, ")
        selectSQL.Append("    @NaibuID AS NaibuID ")
        selectSQL.Append("FROM M_ZaiProjectChohyoNameGenpon ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("  AND KamokuTaikeiID = @KamokuTaikeiID ")

        ' The same @NaibuID parameter feeds the select list, while @JimushoID and @KamokuTaikeiID
        ' feed the filter.
        Dim dalParam As New DacBase.ParameterCollection
        dalParam.Add("@JimushoID", userContext.JimushoID)
        dalParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        dalParam.Add("@KamokuTaikeiID", kamokuTaikeiID)

        ' With no connection, ExecSelect runs on its own; given one, the query runs on con and
        ' trans, and trans may still be Nothing. dataVersion is passed unchanged either way.
        If con Is Nothing Then
            Return CType(ExecSelect(selectSQL.ToString, dalParam, AddressOf CreateChohyoNameDataSet, dataVersion), ZaiProjectChohyoNameData)
        Else
            Return CType(ExecSelect(con, trans, selectSQL.ToString, dalParam, AddressOf CreateChohyoNameDataSet, dataVersion), ZaiProjectChohyoNameData)
        End If
    End Function

    ''' <summary>
    ''' Factory for the empty result set that ExecSelect fills; CaseSensitive makes string
    ''' comparisons in this set's filters and Select calls case-sensitive.
    ''' </summary>
    Private Function CreateChohyoNameDataSet() As DataSet
        Dim dataSet As New ZaiProjectChohyoNameData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

End Class
