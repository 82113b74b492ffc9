' Reads, bulk-inserts, updates and deletes rows of M_ZaiCFKamoku, matched either on JimushoID with
' NaibuID or on that pair plus CFKamokuNaibuID. Each select or delete builds its SQL text and
' named parameters, then calls ZaiDacBase's ExecSelect or ExecDelete. The caller's connection and
' transaction are passed only when a connection was given. Selects supply GetZaiCFKamokuSet so
' ExecSelect receives a factory for the case-sensitive typed ZaiCFKamokuData. For the same
' argument values, each SelectInfo overload selects exactly the rows the matching DeleteInfo
' overload removes.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Only the JimushoID/NaibuID overloads of SelectInfo and DeleteInfo are bound to ZaiDacInterface.
''' The CFKamokuNaibuID overloads are reached through this concrete type, and the argument count
''' picks between them.
''' </summary>
<ClassVersion("11.0.0")> _
Public Class ZaiCFKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' システム区分値の定数データセットクラスで定義しているTYPE_DATASET_IDと同一のもの
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The text is the name of the typed dataset class created by GetZaiCFKamokuSet.
            Return "ZaiCFKamokuData"
        End Get
    End Property

    Public Sub New()
    End Sub

    ''' <summary>
    ''' 全件取得
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Returns every row of the JimushoID/NaibuID pair, whatever its CFKamokuNaibuID, sorted by
        ' JimushoID then NaibuID.
        Dim prmcol As New ParameterCollection
        ' WHERE ends up holding the whole SELECT statement.
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFKamoku "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "AND "
        WHERE &= "NaibuID = @NaibuID "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "NaibuID"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)


        ' When con is Nothing, trans is not forwarded, so a transaction only takes part when its
        ' connection is also passed.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFKamokuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 主キー指定検索
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="CFKamokuNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
ByVal NaibuID As Integer, ByVal CFKamokuNaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Adds CFKamokuNaibuID to the pair. With JimushoID X, NaibuID 1 and CFKamokuNaibuID 7,
        ' only rows carrying all three values return, and CFKamokuNaibuID 8 under the same pair is
        ' excluded.
        Dim prmcol As New ParameterCollection
        ' The statement is built in WHERE, and its @names must match those added to prmcol below.
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFKamoku "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "AND "
        WHERE &= "NaibuID = @NaibuID "
        WHERE &= "AND "
        WHERE &= "CFKamokuNaibuID = @CFKamokuNaibuID "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "NaibuID, "
        WHERE &= "CFKamokuNaibuID"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)

        'パラメーター設定
        prmcol.Add("@CFKamokuNaibuID", CFKamokuNaibuID)


        ' Both paths pass the same SQL, parameters, factory and DataVersion, and differ only in
        ' the connection arguments.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFKamokuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット作成メソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiCFKamokuSet() As DataSet

        ' A new, empty dataset is returned on each call, so separate selects never share one
        ' instance.
        Dim ds As New ZaiCFKamokuData()
        ' With CaseSensitive True, string comparisons in DataTable filters and constraints treat
        ' differing case as different values.
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' 行追加メソッド
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <param name="UserID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Overrides Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through the base InsertInfoBulkCopy with all five arguments unchanged, so
        ' copy behaviour and the handling of DataVersion and UserID belong to ZaiDacBase.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 行更新メソッド
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <param name="UserID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Overrides Function UpdateInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates use the ordinary base UpdateInfo, not a bulk variant.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 主キーによる行削除メソッド
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Removes every row of the JimushoID/NaibuID pair across all CFKamokuNaibuID values, the
        ' same rows the pair-level SelectInfo returns.
        Dim prmcol As New ParameterCollection
        ' The delete text is accumulated in WHERE like the selects.
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFKamoku "
        WHERE &= "WHERE (JimushoID = @JimushoID) "
        WHERE &= "AND "
        WHERE &= "(NaibuID = @NaibuID)"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)


        ' Without con, the connection-less ExecDelete runs and trans is ignored.
        If con Is Nothing Then
            Return Me.ExecDelete(WHERE, prmcol, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, WHERE, prmcol, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 主キーによる行削除メソッド
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="CFKamokuNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
            ByVal NaibuID As Integer, ByVal CFKamokuNaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer

        ' Removes only rows matching all three values. For example, CFKamokuNaibuID 7 under
        ' JimushoID X and NaibuID 1 goes, while 8 under the same pair stays.
        Dim prmcol As New ParameterCollection
        ' The conditions and parameter names mirror the three-column SelectInfo, which can
        ' therefore preview this delete.
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFKamoku "
        WHERE &= "WHERE (JimushoID = @JimushoID) "
        WHERE &= "AND "
        WHERE &= "(NaibuID = @NaibuID) "
        WHERE &= "AND "
        WHERE &= "(CFKamokuNaibuID = @CFKamokuNaibuID)"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)

        'パラメーター設定
        prmcol.Add("@CFKamokuNaibuID", CFKamokuNaibuID)


        ' ExecDelete's Integer result is returned directly on both connection paths.
        If con Is Nothing Then
            Return Me.ExecDelete(WHERE, prmcol, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, WHERE, prmcol, DataVersion)
        End If
    End Function
End Class
