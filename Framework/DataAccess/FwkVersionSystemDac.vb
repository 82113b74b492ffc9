' Reads the version rows of one subsystem from M_FwkVersion in two shapes. One is a DataSet sorted
' newest first, whose first row is the current version. The other is a typed collection sorted
' oldest first. Both queries build their parameter through one shared helper.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' サブシステムのバージョン（M_FwkVersion：SubSystemID, DataVersion, Revision）を読む
    ''' </summary>
    Public Class FwkVersionSystemDac
        Inherits DacBase

        ''' <summary>
        ''' サブシステムのシステム一覧（新しいデータバージョン順）。最初の行が現在のバージョン。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="subSystemID">サブシステムID</param>
        ''' <param name="nendoKbn">年度区分（年度ごとの一覧は持たないので "0" だけを扱う）</param>
        ''' <param name="dataVersion">データバージョン</param>
        Public Function SelectSystemListSubNendo(ByVal userContext As UserContextData, ByVal subSystemID As String, ByVal nendoKbn As String, ByVal dataVersion As Integer) As FwkVersionSystemData
            Dim result As New FwkVersionSystemData
            ' nendoKbn is not used by the query, so every value returns the same list; dataVersion
            ' is passed on to ExecSelect.
            result.SystemListDs = ExecSelect("SELECT SubSystemID, DataVersion, Revision FROM M_FwkVersion WHERE SubSystemID = @SubSystemID ORDER BY DataVersion DESC", CreateParams(subSystemID), CType(Nothing, GetDataSet), dataVersion)
            ' The table is renamed so callers can reach it as SystemList.
            result.SystemListDs.Tables(0).TableName = "SystemList"
            Return result
        End Function

        ''' <summary>サブシステムのバージョン履歴（データバージョン順）</summary>
        Public Function SelectVersionHistory(ByVal subSystemID As String) As VersionControlDataCollection
            Dim table As DataTable = ExecSelect("SELECT SubSystemID, DataVersion, Revision FROM M_FwkVersion WHERE SubSystemID = @SubSystemID ORDER BY DataVersion", CreateParams(subSystemID), CType(Nothing, GetDataSet)).Tables(0)
            Dim result As New VersionControlDataCollection
            For Each row As DataRow In table.Rows
                ' A NULL Revision becomes an empty string, while SubSystemID and DataVersion are
                ' converted directly.
                result.Add(New VersionControlData With {
                    .SubSystemID = Convert.ToString(row("SubSystemID")),
                    .DataVersion = Convert.ToInt32(row("DataVersion")),
                    .Revision = If(row.IsNull("Revision"), String.Empty, Convert.ToString(row("Revision")))})
            Next
            Return result
        End Function

        ''' <summary>
        ''' A fresh collection is built on each call, so the two queries never share parameter
        ''' objects.
        ''' </summary>
        Private Shared Function CreateParams(ByVal subSystemID As String) As ParameterCollection
            Dim params As New ParameterCollection
            params.Add("@SubSystemID", subSystemID)
            Return params
        End Function

    End Class

End Namespace
