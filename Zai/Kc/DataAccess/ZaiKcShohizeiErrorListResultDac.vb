' Reads the item names of one fixed category for the user's office from M_ZaiKbnNameInfo, for the
' consumption-tax difference error list. SelectData builds the query text and parameters, then
' hands execution to the inherited ExecSelect. GetZaiKbnNameInfoData supplies the empty typed
' dataset for ExecSelect to fill.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

<ClassVersion("1.0.1")>
Public Class ZaiKcShohizeiErrorListResultDac
    Inherits ZaiKbnNameInfoDac

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>データセットインスタンス</returns>
    ''' <remarks>消費税差額エラー表作成時一覧に設定する区分名情報を取得する</remarks>
    Public Overloads Function SelectData(ByVal userContext As UserContextData, Optional con As SqlConnection = Nothing,
                             Optional trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim param As New DacBase.ParameterCollection()
        Dim sql As StringBuilder = New StringBuilder()

        'SELECT句
        sql.Append("SELECT JimushoID ")
        sql.Append("      ,KbnNameID ")
        sql.Append("      ,KbnNameItemID ")
        sql.Append("      ,KbnName ")
        sql.Append("      ,KbnNameItemName1 ")
        sql.Append("      ,KbnNameItemName2 ")
        sql.Append("      ,KbnNameItemName3 ")
        sql.Append("  FROM M_ZaiKbnNameInfo ")

        'WHERE句
        sql.Append(" WHERE JimushoID = @JimushoID ")
        ' A row must match both the office and the category to be returned, and ORDER BY below
        ' keeps the items in item-ID order.
        sql.Append("  AND  KbnNameID = @KbnNameID ")

        'ORDER BY句
        sql.Append(" ORDER BY KbnNameItemID ")

        Dim sqlStr As String = sql.ToString()

        param.Add("@JimushoId", userContext.JimushoID)
        ' The category ID is bound as the string "63" and never taken from the caller, so every
        ' call reads the same category.
        param.Add("@KbnNameID", "63")

        ' With no connection given, the ExecSelect overload without one is used. Otherwise the
        ' query runs on the caller's connection and transaction, and trans is passed on even when
        ' it is Nothing.
        If con Is Nothing Then
            Return ExecSelect(sqlStr, param, AddressOf GetZaiKbnNameInfoData, DataVersion)
        Else
            Return ExecSelect(con, trans, sqlStr, param, AddressOf GetZaiKbnNameInfoData, DataVersion)
        End If
    End Function

    Private Function GetZaiKbnNameInfoData() As DataSet
        Dim ds As ZaiKbnNameInfoData = New ZaiKbnNameInfoData()
        ' Makes string comparisons within the returned dataset, such as row filters, distinguish
        ' upper and lower case.
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
