' Reads and deletes M_ZaiSeikyuKbnInfo rows by JimushoID alone, passes whole-DataSet inserts and
' updates to ZaiDacBase, and builds a renumbered list for journal import and export. SelectInfo,
' DeleteInfo and GetShiwakeImportExportSeikyuData all take an optional connection and transaction
' and share GetSeikyuKbnInfoSet, so every read returns a case-sensitive ZaiSeikyuKbnInfoData set.
' The import/export query merges rows that share Remarks and Code into one span, then gives the
' groups consecutive codes with a shift above 7.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
''' <summary>請求区分情報データアクセスクラス</summary>
''' <remarks></remarks>
Public Class ZaiSeikyuKbnInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The class name of the set that GetSeikyuKbnInfoSet returns and that
            ' GetShiwakeImportExportSeikyuData casts to.
            Return "ZaiSeikyuKbnInfoData"
        End Get
    End Property

#Region "    制約条件\主キーで取得"
    '制約条件\主キーで取得 
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Int32 = 0) As System.Data.DataSet _
                               Implements ZaiDacInterface.SelectInfo
        '取得SQL定義 
        Dim sql As String = ""
        Dim args As New DacBase.ParameterCollection
        '取得SQL作成 
        sql += "SELECT * FROM M_ZaiSeikyuKbnInfo "
        ' The filter uses JimushoID only, so every row of that office is returned, whatever
        ' NaibuID is passed in.
        sql += "WHERE JimushoID=@JimushoID "
        ' Rows of each SeikyuKbn are grouped together and listed in FromDate order within it.
        sql += "ORDER BY JimushoID,SeikyuKbn,FromDate"
        args.Add("@JimushoID", JimushoID)
        'SQL実行 
        If con Is Nothing Then
            Return ExecSelect(sql, args, AddressOf GetSeikyuKbnInfoSet, DataVersion)
        End If
        Return ExecSelect(con, trans, sql, args, AddressOf GetSeikyuKbnInfoSet, DataVersion)
    End Function

    '抽出結果の設定 
    Private Function GetSeikyuKbnInfoSet() As System.Data.DataSet
        ' Shared by both reads; the DirectCast in GetShiwakeImportExportSeikyuData depends on this
        ' method returning ZaiSeikyuKbnInfoData.
        Dim outds As New ZaiSeikyuKbnInfoData
        outds.CaseSensitive = True
        Return outds
    End Function

#End Region

#Region "    更新系処理"
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Int32 = 0, _
                                         Optional ByVal UserID As String = "") _
                                         As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go to the base class's InsertInfoBulkCopy unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Int32 = 0, _
                                         Optional ByVal UserID As String = "") _
                                         As Integer Implements ZaiDacInterface.UpdateInfo
        ' MyBase keeps this override from calling itself.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Int32 = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        '削除SQL定義 
        Dim args As New DacBase.ParameterCollection
        Dim sql As String = ""

        '削除SQL作成 
        sql += "DELETE FROM M_ZaiSeikyuKbnInfo "
        ' Like the select, this deletes every row of the office, whatever NaibuID is passed in.
        sql += "WHERE JimushoID=@JimushoID "

        args.Add("@JimushoID", JimushoID)

        ' Without a connection, the trans argument is not used.
        If con Is Nothing Then
            Return ExecDelete(sql, args, DataVersion)
        End If
        Return ExecDelete(con, trans, sql, args, DataVersion)
    End Function
#End Region
#Region "    仕訳インポートエクスポートに使う請求区分取得関数"

    Public Overloads Function GetShiwakeImportExportSeikyuData(ByVal JimushoID As String, _
                                                   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                                   Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                                   Optional ByVal DataVersion As Int32 = 0) As ZaiSeikyuKbnInfoData
        'パラメータ定義 
        Dim args As New DacBase.ParameterCollection
        Dim sql As New System.Text.StringBuilder
        ' The CTE makes one row for each Remarks and Code pair, spanning the earliest FromDate to
        ' the latest ToDate, with the smallest SeikyuKbn of the group.
        sql.Append("WITH Keikasochi (JimushoID, Remarks, FromDate, ToDate, SeikyuKbn, Code) AS (")
        sql.Append("	SELECT	JimushoID, Remarks, MIN(FromDate) AS FromDate, MAX(ToDate) AS ToDate, MIN(SeikyuKbn) AS SeikyuKbn, MIN(Code) AS Code ")
        sql.Append("    FROM    M_ZaiSeikyuKbnInfo")
        ' Only rows whose ControlKbn, compared as a string, is neither '0' nor '1', and whose Code
        ' is 9 or less, take part in the grouping.
        sql.Append("	WHERE	JimushoID=@JimushoID AND ControlKbn NOT IN('0','1') AND Code<=9	")
        sql.Append("	GROUP BY JimushoID, Remarks, Code ")
        sql.Append(")")
        sql.Append("	SELECT	T.JimushoID, ")
        sql.Append("			T.FromDate, T.ToDate, T.SeikyuKbn, ")
        sql.Append("			T.HyojiName, T.Name, T.Ryakusho, T.ControlKbn, T.Remarks, ")
        sql.Append("			T.UseOutSide, T.IsMasterHide, T.MasterHyojiName, T.MasterName, T.MasterRyakusho, ")
        sql.Append("			T.[RowVersion], T.LastUpdateUserID, T.LastUpdateTime, ")
        ' The final shift applies after renumbering; for example the numbers 6, 7, 8, 9 become 6,
        ' 7, 10, 11.
        sql.Append("			CASE WHEN T.Code>7 THEN T.Code + 2 ELSE T.Code END AS Code ")
        sql.Append("	FROM (")
        sql.Append("		SELECT	t1.JimushoID, ")
        sql.Append("				t0.FromDate, t0.ToDate, t0.SeikyuKbn, ")
        sql.Append("				t1.HyojiName, t1.Name, t1.Ryakusho, t1.ControlKbn, t1.Remarks, ")
        sql.Append("				t1.UseOutSide, t1.IsMasterHide, t1.MasterHyojiName, t1.MasterName, t1.MasterRyakusho, ")
        sql.Append("				t1.[RowVersion], t1.LastUpdateUserID, t1.LastUpdateTime,  ")
        ' Groups are numbered in FromDate then Code order, starting at the smallest group Code;
        ' for example groups with codes 3, 5 and 9 become 3, 4 and 5.
        sql.Append("				ROW_NUMBER() OVER(ORDER BY t0.FromDate,t1.Code) - 1 + CAST(MIN(t0.Code) OVER() AS INT) AS Code ")
        sql.Append("		FROM	Keikasochi AS t0  ")
        sql.Append("		LEFT OUTER JOIN M_ZaiSeikyuKbnInfo AS t1 ON ")
        ' The join finds the original rows of each group's earliest period, which supply the name
        ' and control columns. A group whose Remarks is NULL finds no match under "=", so its t1
        ' columns, JimushoID included, come back NULL.
        sql.Append("        t1.JimushoID=t0.JimushoID AND t1.Remarks=t0.Remarks AND t1.FromDate=t0.FromDate AND t1.Code=t0.Code ")
        sql.Append("	) AS T;")
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        'SQL実行 
        If con Is Nothing Then
            ' DirectCast succeeds only if ExecSelect returns a ZaiSeikyuKbnInfoData instance; any
            ' other type throws InvalidCastException here.
            Return DirectCast(ExecSelect(sql.ToString, args, AddressOf GetSeikyuKbnInfoSet, DataVersion), _
                                             ZaiSeikyuKbnInfoData)
        End If
        Return DirectCast(ExecSelect(con, trans, sql.ToString, args, AddressOf GetSeikyuKbnInfoSet, DataVersion), _
                                     ZaiSeikyuKbnInfoData)
    End Function
#End Region
End Class
