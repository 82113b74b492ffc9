' Reads and writes the export pattern detail rows of a JimushoID, either the shared
' M_ZaiShiwakeDataExportPatternMeisai table or its per-user User table. SelectInfo and
' SelectInfoUser run the same join to M_ZaiShiwakeDataExportKomoku to pick up ExportKomokuName.
' They differ only in the table read and an extra UserID filter. Both fill the typed DataSet
' produced by GetShiwakePattenNameData. InsertPatternMeisai writes every row of a supplied
' DataSet. Every public method takes an optional connection and transaction: with con Nothing the
' inherited overload without them is used, otherwise the statement runs on the caller's connection
' and transaction.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data
Imports System.Data.SqlClient

<ClassVersion("11.0.0")>
Public Class ZaiSpShiwakeDataChushutsuDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' Factory handed to ExecSelect. CaseSensitive=True makes string comparisons inside the filled
    ''' table distinguish case.
    ''' </summary>
    Private Function GetShiwakePattenNameData() As DataSet
        Dim ds As New CZaiShiwakeDataExportPatternMeisaiData
        CType(ds.C_ZaiShiwakeDataExportPatternMeisai, DataTable).CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' The INNER JOIN drops any pattern row whose ExportKomokuID has no Komoku row under the same
    ''' JimushoID. Ordering by PatternID and then DisplayOrder keeps each pattern's rows together in
    ''' display order.
    ''' </summary>
    Public Function SelectInfo(ByVal userContext As UserContextData, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As CZaiShiwakeDataExportPatternMeisaiData
        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)

        Dim sql As String
        sql = " SELECT" & _
              "	PattenMeisai.JimushoID," & _
              "	PattenMeisai.PatternID," & _
              "	PattenMeisai.ExportKomokuID," & _
              "	PattenMeisai.DisplayOrder," & _
              "	Komoku.ExportKomokuName " & _
              "FROM" & _
              "	M_ZaiShiwakeDataExportPatternMeisai AS PattenMeisai" & _
              " INNER JOIN" & _
              "	M_ZaiShiwakeDataExportKomoku AS Komoku" & _
              " ON" & _
              "	PattenMeisai.JimushoID = Komoku.JimushoID" & _
              " AND   PattenMeisai.ExportKomokuID = Komoku.ExportKomokuID" & _
              " WHERE" & _
              "	PattenMeisai.JimushoID = @JimushoID " & _
              "ORDER BY" & _
              "	PattenMeisai.PatternID," & _
              "	PattenMeisai.DisplayOrder"

        ' Only con decides the overload, so a con passed without trans reaches ExecSelect with
        ' trans as Nothing.
        If (con Is Nothing) Then
            Return CType(Me.ExecSelect(sql, param, AddressOf GetShiwakePattenNameData, userContext.SubSystemVersion), CZaiShiwakeDataExportPatternMeisaiData)
        Else
            Return CType(Me.ExecSelect(con, trans, sql, param, AddressOf GetShiwakePattenNameData, userContext.SubSystemVersion), CZaiShiwakeDataExportPatternMeisaiData)
        End If
    End Function

    ''' <summary>
    ''' Same query as SelectInfo, but it reads the per-user table and keeps only rows whose UserID
    ''' equals the logged-in user's UserID.
    ''' </summary>
    Public Function SelectInfoUser(ByVal userContext As UserContextData, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As CZaiShiwakeDataExportPatternMeisaiData
        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@UserID", userContext.User.UserID)

        Dim sql As String
        sql = " SELECT" & _
              "	PattenMeisai.JimushoID," & _
              "	PattenMeisai.PatternID," & _
              "	PattenMeisai.ExportKomokuID," & _
              "	PattenMeisai.DisplayOrder," & _
              "	Komoku.ExportKomokuName " & _
              "FROM" & _
              "	M_ZaiShiwakeDataExportPatternMeisaiUser AS PattenMeisai" & _
              " INNER JOIN" & _
              "	M_ZaiShiwakeDataExportKomoku AS Komoku" & _
              " ON" & _
              "	PattenMeisai.JimushoID = Komoku.JimushoID" & _
              " AND   PattenMeisai.ExportKomokuID = Komoku.ExportKomokuID" & _
              " WHERE" & _
              "	PattenMeisai.JimushoID = @JimushoID And PattenMeisai.UserID = @UserID " & _
              "ORDER BY" & _
              "	PattenMeisai.PatternID," & _
              "	PattenMeisai.DisplayOrder"

        If (con Is Nothing) Then
            Return CType(Me.ExecSelect(sql, param, AddressOf GetShiwakePattenNameData, userContext.SubSystemVersion), CZaiShiwakeDataExportPatternMeisaiData)
        Else
            Return CType(Me.ExecSelect(con, trans, sql, param, AddressOf GetShiwakePattenNameData, userContext.SubSystemVersion), CZaiShiwakeDataExportPatternMeisaiData)
        End If
    End Function

    ''' <summary>
    ''' The six parameters are created once. The three per-row values start as placeholder 0s and
    ''' are overwritten on each pass. An empty table runs no statement.
    ''' </summary>
    Public Sub InsertPatternMeisai(ByVal shiwakePatternMeisai As CZaiShiwakeDataExportPatternMeisaiData,
                                   ByVal userContext As UserContextData,
                                   Optional ByVal con As SqlConnection = Nothing,
                                   Optional ByVal trans As SqlTransaction = Nothing)

        Dim param As New ParameterCollection
        ' The time is taken once before the loop, so every row inserted in one call gets the same
        ' LastUpdateTime and LastUpdateUserID.
        Dim NowTime As Date = Date.Now
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@PatternID", 0)
        param.Add("@ExportKomokuID", 0)
        param.Add("@DisplayOrder", 0)
        param.Add("@LastUpdateUserID", userContext.User.UserID)
        param.Add("@LastUpdateTime", NowTime)

        Dim dr As CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow

        ' Each row issues its own INSERT, reusing the same ParameterCollection with only
        ' PatternID, ExportKomokuID and DisplayOrder changed.
        For Each dr In shiwakePatternMeisai.C_ZaiShiwakeDataExportPatternMeisai
            param("@PatternID").Value = dr.PatternID
            param("@ExportKomokuID").Value = dr.ExportKomokuID
            param("@DisplayOrder").Value = dr.DisplayOrder

            Dim sql As String
            sql = " INSERT INTO" & _
                  "	M_ZaiShiwakeDataExportPatternMeisai " & _
                  "(JimushoID,PatternID,ExportKomokuID,DisplayOrder,LastUpdateUserID,LastUpdateTime) " & _
                  "VALUES " & _
                  "(@JimushoID,@PatternID,@ExportKomokuID,@DisplayOrder,@LastUpdateUserID,@LastUpdateTime)"

            ' When con and trans are supplied, all rows of this call run inside that transaction,
            ' so the caller can commit or roll back them together.
            If (con Is Nothing) Then
                ' DB操作:挿入
                Me.ExecInsert(sql, param, userContext.SubSystemVersion)
            Else
                ' DB操作:挿入
                Me.ExecInsert(con, trans, sql, param, userContext.SubSystemVersion)
            End If

        Next
    End Sub

End Class
