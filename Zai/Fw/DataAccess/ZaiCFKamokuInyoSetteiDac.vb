' Reads and deletes rows of the M_ZaiCFKamokuInyoSettei table, either by the pair JimushoID and
' NaibuID or by that pair extended with CFKamokuNaibuID and Renban. Inserts go to the base
' InsertInfoBulkCopy and updates to the base UpdateInfo. Every statement is built as text with
' @-placeholders and a DacBase.ParameterCollection. The method then calls ExecSelect or
' ExecDelete, with or without the caller's connection and transaction depending on whether con is
' Nothing. Both selects fill a fresh case-sensitive ZaiCFKamokuInyoSetteiData produced by
' GetZaiCFKamokuInyoSetteiSet.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>管理会計 科目要素設定 データアクセスクラス</summary>
<ClassVersion("11.0.0")>
Public Class ZaiCFKamokuInyoSetteiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The literal equals the name of the typed DataSet class created in
            ' GetZaiCFKamokuInyoSetteiSet and must be edited along with any rename of that class.
            Return "ZaiCFKamokuInyoSetteiData"
 End Get
  End Property


    ''' <summary>
    ''' 指定した Query キーで該当データを取得します．
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>該当データのデータセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKamokuInyoSettei "
        ' Each fragment ends with a space so that joined pieces such as "@JimushoID AND" stay
        ' separate tokens.
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        ' Both conditions must hold, so only rows matching the office ID and NaibuID together are
        ' returned; a row with the right office but another NaibuID is left out.
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        ' The sort uses only the filtered columns, whose values are the same on every returned
        ' row, so the relative order of the rows is left to the database.
        sql &= "NaibuID"

        prms.Add("@JimushoID", JimushoID)
        ' Each Add must use the same name as its placeholder, including the @ sign, or the
        ' statement runs with an unbound parameter.
        prms.Add("@NaibuID", NaibuID)

        ' With no connection, the overload without con and trans runs. Otherwise the caller's
        ' connection and transaction pass through, and DataVersion is forwarded unchanged either
        ' way.
        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiSet), DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This overload adds CFKamokuNaibuID and Renban to the key and is not part of ZaiDacInterface,
    ''' so it is reachable only through this class type.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal CFKamokuNaibuID As Integer, _
                              ByVal Renban As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKamokuInyoSettei "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "CFKamokuNaibuID = @CFKamokuNaibuID "
        sql &= "AND "
        ' All four conditions are joined by AND; for example, NaibuID 3, CFKamokuNaibuID 7 and
        ' Renban 2 returns at most the rows carrying exactly those values for the office.
        sql &= "Renban = @Renban "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "CFKamokuNaibuID, "
        sql &= "Renban"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@CFKamokuNaibuID", CFKamokuNaibuID)
        ' The four Add calls pair one to one with the four placeholders, and all three Integer
        ' values are passed as they are.
        prms.Add("@Renban", Renban)

        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiSet), DataVersion)
        End If

    End Function


    ''' <summary>管理会計 科目要素設定 データセットを返します．</summary>
    ''' <returns>管理会計 科目要素設定 データセット</returns>
    Private Function GetZaiCFKamokuInyoSetteiSet() As DataSet

        ' A new typed instance per call, handed to ExecSelect through the GetDataSet delegate.
        Dim data As New ZaiCFKamokuInyoSetteiData

        ' With CaseSensitive on, string comparisons in this DataSet's Select filters, key lookups
        ' and constraints treat "abc" and "ABC" as different.
        data.CaseSensitive = True

        Return data

    End Function


    ''' <summary>
    ''' 新しい行を挿入します．
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts go to the base InsertInfoBulkCopy rather than InsertInfo, with every argument
        ' forwarded unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function


    ''' <summary>
    ''' 更新します．
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Updates are forwarded to the base UpdateInfo with all arguments as received.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKamokuInyoSettei "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        ' This last fragment has no trailing space, which is harmless because nothing is appended
        ' after it; any condition added later needs a leading space.
        sql &= "(NaibuID = @NaibuID)"
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' A supplied con makes the delete run on the caller's connection with trans; otherwise the
        ' overload without them is used.
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This overload is outside ZaiDacInterface and deletes only rows matching all four key values,
    ''' the same key that the four-argument SelectInfo reads.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal NaibuID As Integer, _
                                ByVal CFKamokuNaibuID As Integer, _
                                ByVal Renban As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKamokuInyoSettei "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID) "
        sql &= "AND "
        sql &= "(CFKamokuNaibuID = @CFKamokuNaibuID) "
        sql &= "AND "
        ' All four conditions are joined by AND, so rows sharing the office, NaibuID and
        ' CFKamokuNaibuID but carrying another Renban are kept.
        sql &= "(Renban = @Renban)"
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@CFKamokuNaibuID", CFKamokuNaibuID)
        prms.Add("@Renban", Renban)

        ' The result is the Integer that ExecDelete returns on whichever branch runs.
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function

End Class
