' Serves table M_ZaiCFHojoKamoku through several selects. It matches on JimushoID with NaibuID, on
' four columns ending in KamokuNaibuID and HojoNaibuID, on HojoCode, or on Furigana. One more
' select joins M_ZaiCFKanjoKamoku to filter on that table's SpaceHojoShiyoKbn. Deletes work on
' either the JimushoID/NaibuID pair or all four key columns. Every query method builds SQL text
' and a named ParameterCollection, then calls ZaiDacBase's ExecSelect or ExecDelete with or
' without the caller's connection, and every select hands GetZaiCFHojoKamokuSet as the dataset
' factory. Inserts go through the base InsertInfoBulkCopy, while updates use the base UpdateInfo.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' ClassVersion comes from the imported Framework.Library.Attribute namespace. Of the many select
''' and delete methods, only the JimushoID/NaibuID overloads of SelectInfo and DeleteInfo are bound
''' to ZaiDacInterface.
''' </summary>
<ClassVersion("11.0.0")> _
Public Class ZaiCFHojoKamokuDac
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
            ' This equals the name of the typed dataset class that GetZaiCFHojoKamokuSet
            ' instantiates.
            Return "ZaiCFHojoKamokuData"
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

        ' Applies NaibuID as well as JimushoID, returning every row of that pair across all
        ' KamokuNaibuID and HojoNaibuID values, sorted by JimushoID then NaibuID.
        Dim prmcol As New ParameterCollection
        ' WHERE holds the complete statement text, not only its condition part.
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFHojoKamoku "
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


        ' Without con, the connection-less ExecSelect runs and any trans passed in is not used.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 主キー指定検索
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="KamokuNaibuID"></param>
    ''' <param name="HojoNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Exact lookup on four columns. With JimushoID X, NaibuID 1, KamokuNaibuID 10 and
        ' HojoNaibuID 3, only rows carrying all four values come back, and a row with HojoNaibuID
        ' 4 under the same KamokuNaibuID is excluded.
        Dim prmcol As New ParameterCollection
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFHojoKamoku "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "AND "
        WHERE &= "NaibuID = @NaibuID "
        WHERE &= "AND "
        WHERE &= "KamokuNaibuID = @KamokuNaibuID "
        WHERE &= "AND "
        WHERE &= "HojoNaibuID = @HojoNaibuID "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "NaibuID, "
        WHERE &= "KamokuNaibuID, "
        WHERE &= "HojoNaibuID"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)

        'パラメーター設定
        prmcol.Add("@KamokuNaibuID", KamokuNaibuID)

        'パラメーター設定
        prmcol.Add("@HojoNaibuID", HojoNaibuID)


        ' con and trans are forwarded together only when con is set.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Finder用検索１
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="KamokuNaibuID"></param>
    ''' <param name="HojoCode"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, _
ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoCode As String, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Narrows like the four-column SelectInfo, but its last condition is HojoCode, bound as a
        ' String, instead of HojoNaibuID. The match uses =, not a pattern, so a partial code finds
        ' nothing.
        Dim prmcol As New ParameterCollection
        ' The statement is accumulated in WHERE and passed whole to ExecSelect.
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFHojoKamoku "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "AND "
        WHERE &= "NaibuID = @NaibuID "
        WHERE &= "AND "
        WHERE &= "KamokuNaibuID = @KamokuNaibuID "
        WHERE &= "AND "
        WHERE &= "HojoCode = @HojoCode "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "NaibuID, "
        WHERE &= "KamokuNaibuID, "
        WHERE &= "HojoCode"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)

        'パラメーター設定
        prmcol.Add("@KamokuNaibuID", KamokuNaibuID)

        'パラメーター設定
        prmcol.Add("@HojoCode", HojoCode)


        ' Same connection rule: trans is dropped when con is Nothing.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Finder用検索２
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="Furigana"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFwIdx2(ByVal JimushoID As String, _
ByVal NaibuID As Integer, ByVal Furigana As String, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Furigana is compared with =, so only rows whose whole Furigana equals the argument
        ' qualify. KamokuNaibuID is not constrained, so matches under every KamokuNaibuID of the
        ' JimushoID/NaibuID pair are returned.
        Dim prmcol As New ParameterCollection
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFHojoKamoku "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "AND "
        WHERE &= "NaibuID = @NaibuID "
        WHERE &= "AND "
        WHERE &= "Furigana = @Furigana "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "NaibuID, "
        WHERE &= "Furigana"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)

        'パラメーター設定
        prmcol.Add("@Furigana", Furigana)


        ' Both connection paths pass the same SQL, parameters and factory, so the results differ
        ' only in which connection runs the query.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 資金繰り「勘定科目」利用区分＝１、空白
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoSpaceHojoShiyoKbn(ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' The INNER JOIN pairs each M_ZaiCFHojoKamoku row with the M_ZaiCFKanjoKamoku row sharing
        ' its JimushoID, NaibuID and KamokuNaibuID. A row without such a partner is dropped, and
        ' only M_ZaiCFHojoKamoku columns are selected, so the result has the same shape as the
        ' other selects here.
        Dim prmcol As New ParameterCollection
        ' The filter keeps a row in two cases. If the joined row's SpaceHojoShiyoKbn is '1', every
        ' HojoNaibuID is kept, including 0. If that flag is NULL or '0', only rows with a
        ' HojoNaibuID other than 0 are kept. For rows with HojoNaibuID 0 and 5, flag '1' returns
        ' both, NULL or '0' returns only 5, and any other flag value returns neither.
        Dim WHERE As String = ""

        WHERE &= "SELECT M_ZaiCFHojoKamoku.* "
        WHERE &= "FROM M_ZaiCFHojoKamoku "
        WHERE &= "INNER JOIN "
        WHERE &= "M_ZaiCFKanjoKamoku "
        WHERE &= "ON "
        WHERE &= "M_ZaiCFHojoKamoku.JimushoID = M_ZaiCFKanjoKamoku.JimushoID "
        WHERE &= "AND "
        WHERE &= "M_ZaiCFHojoKamoku.NaibuID = M_ZaiCFKanjoKamoku.NaibuID "
        WHERE &= "AND "
        WHERE &= "M_ZaiCFHojoKamoku.KamokuNaibuID = M_ZaiCFKanjoKamoku.KamokuNaibuID "
        WHERE &= "WHERE "
        WHERE &= "M_ZaiCFHojoKamoku.JimushoID = @JimushoID "
        WHERE &= "and "
        WHERE &= "M_ZaiCFHojoKamoku.NaibuID = @NaibuID "
        WHERE &= "and "
        WHERE &= "(M_ZaiCFKanjoKamoku.SpaceHojoShiyoKbn = '1' "
        WHERE &= "or "
        WHERE &= "(M_ZaiCFKanjoKamoku.SpaceHojoShiyoKbn is null or M_ZaiCFKanjoKamoku.SpaceHojoShiyoKbn = '0') AND M_ZaiCFHojoKamoku.HojoNaibuID <> 0) "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "NaibuID, "
        WHERE &= "KamokuNaibuID, "
        WHERE &= "HojoNaibuID"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)


        ' JimushoID and NaibuID are checked on M_ZaiCFHojoKamoku, while the join makes the partner
        ' row agree on them.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFHojoKamokuSet, DataVersion)
        End If
    End Function
    ''' <summary>
    ''' データセット作成メソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiCFHojoKamokuSet() As DataSet

        ' Every call builds a fresh, empty ZaiCFHojoKamokuData, including for the join query.
        Dim ds As New ZaiCFHojoKamokuData()
        ' Case-sensitive comparison makes DataTable filters and unique checks on values such as
        ' HojoCode or Furigana distinguish "a" from "A".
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
        ' Uses InsertInfoBulkCopy rather than the InsertInfo used by the Output classes. All five
        ' arguments are forwarded unchanged, so how rows are copied and how DataVersion and UserID
        ' apply are decided in ZaiDacBase.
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
        ' Updates, unlike inserts, use the ordinary base UpdateInfo, with every argument passed
        ' through.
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

        ' Removes every row of the JimushoID/NaibuID pair across all KamokuNaibuID and HojoNaibuID
        ' values. These are exactly the rows the pair-level SelectInfo returns.
        Dim prmcol As New ParameterCollection
        ' The delete statement is assembled in WHERE like the selects.
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFHojoKamoku "
        WHERE &= "WHERE (JimushoID = @JimushoID) "
        WHERE &= "AND "
        WHERE &= "(NaibuID = @NaibuID)"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)


        ' Without con, ExecDelete runs through its connection-less overload and trans is ignored.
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
    ''' <param name="KamokuNaibuID"></param>
    ''' <param name="HojoNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
        ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer

        ' Uses the same four conditions as the four-column SelectInfo, which therefore shows
        ' exactly which rows this call removes. For example, HojoNaibuID 3 under KamokuNaibuID 10
        ' goes, while HojoNaibuID 3 under KamokuNaibuID 11 stays.
        Dim prmcol As New ParameterCollection
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFHojoKamoku "
        WHERE &= "WHERE (JimushoID = @JimushoID) "
        WHERE &= "AND "
        WHERE &= "(NaibuID = @NaibuID) "
        WHERE &= "AND "
        WHERE &= "(KamokuNaibuID = @KamokuNaibuID) "
        WHERE &= "AND "
        WHERE &= "(HojoNaibuID = @HojoNaibuID)"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@NaibuID", NaibuID)

        'パラメーター設定
        prmcol.Add("@KamokuNaibuID", KamokuNaibuID)

        'パラメーター設定
        prmcol.Add("@HojoNaibuID", HojoNaibuID)


        ' The Integer from ExecDelete is returned unchanged on both paths.
        If con Is Nothing Then
            Return Me.ExecDelete(WHERE, prmcol, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, WHERE, prmcol, DataVersion)
        End If
    End Function
End Class
