' Reads and writes M_ZaiVerifyItemCheckSettei rows keyed by JimushoID and NaibuID, filling a
' case-sensitive ZaiVerifyItemCheckSetteiData from GetZaiVerifyItemCheckSetteiSet. SelectInfo and
' DeleteInfo each build their statement with both keys as parameters. Both use the caller's
' connection and transaction when con is passed. Inserts and updates go through the base
' InsertInfo and UpdateInfo.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 検証手法別設定（検証項目の初期チェック設定)
''' </summary>
''' <remarks></remarks>
Public Class ZaiVerifyItemCheckSetteiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセット名称を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Names ZaiVerifyItemCheckSetteiData, the class GetZaiVerifyItemCheckSetteiSet builds.
            Return "ZaiVerifyItemCheckSetteiData"
        End Get
    End Property

    ''' <summary>
    ''' 取得処理を行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "SELECT * "
        commandtext += "FROM M_ZaiVerifyItemCheckSettei "
        commandtext += "where JimushoID = @JimushoID "
        commandtext += "AND "
        commandtext += "NaibuID = @NaibuID "
        commandtext += "ORDER BY "
        commandtext += "JimushoID, "
        ' Both keys are fixed by WHERE, so the result is every row of one JimushoID and NaibuID
        ' pair, and this ORDER BY sets no order among them.
        commandtext += "NaibuID"

        ' Both values are bound as parameters rather than pasted into the SQL text.
        ps.Add("@JimushoID", JimushoID)
        ps.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiVerifyItemCheckSetteiSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiVerifyItemCheckSetteiSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Returns a new empty ZaiVerifyItemCheckSetteiData for ExecSelect to fill; CaseSensitive makes
    ''' its string comparisons exact.
    ''' </summary>
    Private Function GetZaiVerifyItemCheckSetteiSet() As DataSet
        Dim dsSet = New ZaiVerifyItemCheckSetteiData
        dsSet.CaseSensitive = True

        Return dsSet
    End Function

    ''' <summary>
    ''' 追加処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Goes through the base InsertInfo, not InsertInfoBulkCopy.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Left wholly to the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 削除処理を行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "DELETE FROM M_ZaiVerifyItemCheckSettei "
        commandtext += "WHERE (JimushoID = @JimushoID) "
        commandtext += "AND "
        ' Deletes every row of the JimushoID and NaibuID pair.
        commandtext += "(NaibuID = @NaibuID)"

        ps.Add("@JimushoID", JimushoID)
        ps.Add("@NaibuID", NaibuID)

        ' Passing con and trans lets this delete roll back together with a following InsertInfo on
        ' the same transaction, so the settings of one pair can be replaced as one unit.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(commandtext, ps, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, commandtext, ps, DataVersion)
        End If

    End Function

End Class
