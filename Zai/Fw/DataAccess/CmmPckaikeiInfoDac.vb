' Reads package settings for a client of an office and removes sub-account mappings that no longer
' match any existing sub-account. The two getters each run a single-value query keyed by
' JimushoID. One returns the package ID for a NaibuID and the other the package name for a package
' ID, so a caller can chain them. DeleteHojoMapping loads conversion detail rows with HenkanCode 2
' into the table that GetHojoMappingData supplies. It checks each row against the sub-account list
' from ZaiHojoKamokuDac and deletes the unmatched rows in one batch.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Pタブデータ情報用　データアクセスクラス
''' </summary>
<ClassVersionAttribute("10.0.0")> Public Class CmmPckaikeiInfoDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' PACKAGEIDを取得　　
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">対象DBのデータバージョン(区分)</param>
    ''' <returns>パッケージID</returns>
    Public Function GetPckaikeiPackageID(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer

        Dim cout As Integer = 0
        Dim param As New Framework.DataAccess.DacBase.ParameterCollection
        Dim sql As New StringBuilder
        Dim sqlText As String = String.Empty

        sql.Append("SELECT PackageID from   M_CmmPckaikeiKomonsakiPackage ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND NaibuID = @NaibuID ")

        sqlText = sql.ToString
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

        ' With no connection the overload without one is called and trans is ignored; with con,
        ' both con and trans are passed on.
        If (con Is Nothing) Then
            cout = NullReplace.NInt(ExecScalar(sqlText, param, 0))
        Else
            cout = NullReplace.NInt(ExecScalar(con, trans, sqlText, param, 0))
        End If
        Return cout
    End Function

    ''' <summary>
    ''' パッケージ名称を取得　　
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="PackageID">パッケージID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">対象DBのデータバージョン(区分)</param>
    ''' <returns>パッケージ名称</returns>
    Public Function GetPckaikeiPackageName(ByVal JimushoID As String, _
                                         ByVal PackageID As Integer, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As String

        Dim packageName As String = String.Empty
        Dim param As New Framework.DataAccess.DacBase.ParameterCollection
        Dim sql As New StringBuilder
        Dim sqlText As String = String.Empty

        sql.Append("SELECT PackageName from   M_CmmPckaikeiPackageDef ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND PackageID = @PackageID ")

        sqlText = sql.ToString
        param.Add("@JimushoID", JimushoID)
        param.Add("@PackageID", PackageID)
        ' The connection is chosen the same way as in GetPckaikeiPackageID, and the scalar goes
        ' through NullReplace.NStr so the result is typed as String.
        If (con Is Nothing) Then
            packageName = NullReplace.NStr(ExecScalar(sqlText, param, 0))
        Else
            packageName = NullReplace.NStr(ExecScalar(con, trans, sqlText, param, 0))
        End If
        Return packageName

    End Function

    ''' <summary>
    ''' 補助科目削除
    ''' </summary>
    Public Sub DeleteHojoMapping(ByVal userContext As Framework.Data.UserContextData, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing)
        Dim param As Framework.DataAccess.DacBase.ParameterCollection
        Dim selectTxtSql As New System.Text.StringBuilder
        ' YosoKbn is split at its first hyphen. The part before it is joined to
        ' M_ZaiKanjoKamoku.YosoKbn to get KamokuNaibuID, and up to 21 characters after it become
        ' HojoNaibuID. For example, with YosoKbn '101-5' CHARINDEX gives 4, so SUBSTRING(..., 0,
        ' 4) yields '101' and SUBSTRING(..., 5, 21) yields '5'.
        selectTxtSql.Append("SELECT	t1.JimushoID, ")
        selectTxtSql.Append("			t1.NaibuID, ")
        selectTxtSql.Append("			t1.PackageID, ")
        selectTxtSql.Append("			t1.HenkanCode, ")
        selectTxtSql.Append("			t1.YosoKbn, ")
        selectTxtSql.Append("			t2.KamokuNaibuID, ")
        selectTxtSql.Append("			SUBSTRING(t1.YosoKbn ,CHARINDEX('-', t1.YosoKbn) + 1 ,21) as HojoNaibuID ")
        selectTxtSql.Append("FROM		M_CmmPckaikeiHenkanDtl AS t1 ")
        ' The left join keeps detail rows whose account part has no match in M_ZaiKanjoKamoku; for
        ' those rows KamokuNaibuID comes back null.
        selectTxtSql.Append("LEFT OUTER JOIN M_ZaiKanjoKamoku AS t2 ")
        selectTxtSql.Append("		ON	t2.JimushoID = t1.JimushoID  ")
        selectTxtSql.Append("		AND	t2.NaibuID = t1.NaibuID  ")
        selectTxtSql.Append("		AND	t2.YosoKbn = SUBSTRING(t1.YosoKbn ,0 ,CHARINDEX('-', t1.YosoKbn)) ")
        selectTxtSql.Append("WHERE	t1.JimushoID = @JimushoID ")
        selectTxtSql.Append("     AND t1.NaibuID = @NaibuID ")
        selectTxtSql.Append("     AND t1.HenkanCode = 2 ")

        param = New Framework.DataAccess.DacBase.ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        'データセットの作成及びデータの取得
        Dim ds As DataSet = ExecSelect(con, trans, selectTxtSql.ToString, param, AddressOf GetHojoMappingData, 0)

        If ds.Tables("M_CmmPckaikeiHenkanDtl").Rows.Count > 0 Then
            Dim checkTxtSql As String = String.Empty
            ' The filter is formatted in two stages: the office and client values are fixed here,
            ' and {0} and {1} are left for each row's KamokuNaibuID and HojoNaibuID inside the
            ' loop.
            checkTxtSql += String.Format("JimushoID='{0}' AND NaibuID={1}", userContext.JimushoID, userContext.Komonsaki.NaibuID)
            checkTxtSql += " AND KamokuNaibuID={0} AND HojoNaibuID={1}"

            Dim deleteTxtSql As String = String.Empty
            ' {0} takes the row's PackageID as a literal and {1} the row counter. Each statement
            ' gets its own @YosoKbn parameter, while @JimushoID and @NaibuID are shared from the
            ' select's parameter collection.
            deleteTxtSql += "DELETE FROM M_CmmPckaikeiHenkanDtl "
            deleteTxtSql += "WHERE JimushoID = @JimushoID "
            deleteTxtSql += "  AND	NaibuID = @NaibuID "
            deleteTxtSql += "	AND	PackageID = {0} "
            deleteTxtSql += " 	AND	HenkanCode = 2 "
            deleteTxtSql += "	AND	YosoKbn = @YosoKbn{1} "

            Dim dac As New ZaiHojoKamokuDac
            ' The sub-account list for the same office and client is loaded once and filtered in
            ' memory for each row instead of being queried per row.
            Dim dsKamokuZei As DataSet = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, 0)

            ' The builder is reused as the buffer for the batch of DELETE statements, one
            ' statement per line.
            selectTxtSql = New System.Text.StringBuilder
            Dim rowIndex As Integer = 0
            For Each dr As DataRow In ds.Tables("M_CmmPckaikeiHenkanDtl").Rows
                Dim drKamoku() As DataRow = dsKamokuZei.Tables(0).Select(String.Format(checkTxtSql, NullReplace.NInt(dr("KamokuNaibuID")), NullReplace.NInt(dr("HojoNaibuID"))))
                ' A row is deleted only when no sub-account has both its KamokuNaibuID and
                ' HojoNaibuID. For example, two unmatched rows produce statements that use
                ' @YosoKbn0 and @YosoKbn1.
                If drKamoku.Length = 0 Then
                    selectTxtSql.Append(String.Format(deleteTxtSql, NullReplace.NInt(dr("PackageID")), rowIndex))
                    selectTxtSql.Append(vbCrLf)
                    param.Add("@YosoKbn" & rowIndex.ToString(), NullReplace.NStr(dr("YosoKbn")))
                    rowIndex += 1
                End If
            Next

            ' If every row matched, the buffer stays empty and no delete is sent.
            If selectTxtSql.Length > 0 Then
                ExecDelete(con, trans, selectTxtSql.ToString, param, 0)
            End If
        End If

    End Sub

    ''' <summary>
    ''' データセット取得用デリゲート
    ''' </summary>
    Private Function GetHojoMappingData() As DataSet
        Dim ds As New DataSet
        ' The table must carry this name because DeleteHojoMapping looks it up by name;
        ' CaseSensitive makes string comparisons within this DataSet case-sensitive.
        ds.Tables.Add("M_CmmPckaikeiHenkanDtl")
        CType(ds, DataSet).CaseSensitive = True
        Return ds
    End Function
End Class
