' Reads and deletes M_ZaiKanjoKamoku rows and hands inserts and updates of a filled dataset to the
' ZaiDacBase base class. Every query is filtered by JimushoID and NaibuID, and most are narrowed
' by one or two more columns. Each method builds SQL text and a ParameterCollection, then calls
' ExecSelect or ExecDelete with the caller's connection and transaction when a connection is
' given, or the overload without them otherwise. Every select passes GetZaiKanjoKamokSet as a
' delegate that creates a new case-sensitive ZaiKanjoKamokuData, and most sort by KamokuCodeChar.
' SelectInfoByYosoShikibetsuID alone joins M_ZaiYosoShikibetsu to choose rows by YosoKbn prefix.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("11.0.0")>
Public Class ZaiKanjoKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " TypeDataSetId "
    ''' <summary>
    ''' Implements the interface member, so code holding only a ZaiDacInterface can read which typed
    ''' dataset name this class works with.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equals the class name of the dataset built by GetZaiKanjoKamokSet; the two must stay
            ' in step if either is renamed.
            Return "ZaiKanjoKamokuData"
        End Get
    End Property
#End Region

#Region " SelectInfo "

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet _
                        Implements ZaiDacInterface.SelectInfo

        '条件：事務所コード
        '条件：内部者コード

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Returns every row for the JimushoID and NaibuID pair in KamokuCodeChar order, the one
        ' sort column the WHERE clause leaves free.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        ' No space follows the comma, giving "NaibuID,KamokuCodeChar", which is still valid SQL
        ' because the comma separates the names.
        sql &= "NaibuID,"
        sql &= "KamokuCodeChar"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        '取得結果判定
        If con Is Nothing Then
            ' Without a connection, the base overload taking no con or trans runs, so a trans
            ' passed without con is ignored; with one, trans is forwarded as given, Nothing
            ' included.
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="KamokuNaibuID"
    ''' >科目内部コード</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal KamokuNaibuID As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '条件：事務所コード
        '条件：内部者コード
        '条件：科目内部コード

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Adds KamokuNaibuID to the filter; the sort by KamokuCodeChar only matters when more than
        ' one row shares that KamokuNaibuID.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "KamokuNaibuID = @KamokuNaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "KamokuCodeChar"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' The three parameter names must match the @ placeholders in the SQL text above; renaming
        ' one side alone leaves a placeholder with no value.
        pc.Add("@KamokuNaibuID", KamokuNaibuID)


        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="KamokuCode"
    ''' >科目コード</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoFwKamokuCode(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal KamokuCode As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Matches on the numeric KamokuCode column, not on KamokuCodeChar, which serves only for
        ' ordering; a code held as text must be passed as an Integer.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "KamokuCode = @KamokuCode "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "KamokuCodeChar"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KamokuCode", KamokuCode)


        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="KamokuNaibuID"
    ''' >科目内部コード</param>
    ''' <param name="KamokuCode"
    ''' >科目コード</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoFwIdx1(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal KamokuNaibuID As Integer, _
         ByVal KamokuCode As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Combines the KamokuNaibuID and KamokuCode filters; KamokuNaibuID in the ORDER BY is
        ' fixed by the WHERE, so rows are in effect ordered by KamokuCodeChar alone.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "KamokuNaibuID = @KamokuNaibuID "
        sql &= "AND "
        sql &= "KamokuCode = @KamokuCode "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "KamokuCodeChar, "
        sql &= "KamokuNaibuID"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)
        ' Four parameters for four placeholders; KamokuNaibuID and KamokuCode arrive as separate
        ' Integers and both must match.
        pc.Add("@KamokuCode", KamokuCode)

        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="Furigana"
    ''' >ふりがな</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoFwIdx2(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal Furigana As String, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Furigana is matched with =, not LIKE, so a partial reading finds nothing; since the sort
        ' column Furigana is fixed by the WHERE too, rows come back in an order the server picks.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "Furigana = @Furigana "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "Furigana"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' Furigana is passed as given; unlike SelectInfoYosoKbn, a Nothing value is not replaced
        ' with an empty string here.
        pc.Add("@Furigana", Furigana)


        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="YosoKbn"
    ''' >預受払区分</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoFwIdx3(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal YosoKbn As String, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Exact match on YosoKbn, unlike SelectInfoYosoKbn, which takes the same arguments but
        ' matches by prefix; with "12" this finds only rows whose YosoKbn is exactly "12".
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "YosoKbn = @YosoKbn "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "YosoKbn"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@YosoKbn", YosoKbn)

        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="ShiyoKbn"
    ''' >使用区分</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoShiyoKbn(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal ShiyoKbn As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Same shape as the other single-filter selects, but sorted by KamokuCodeChar rather than
        ' by the filter column, so matching rows get a defined order.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "ShiyoKbn = @ShiyoKbn  "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "KamokuCodeChar"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' ShiyoKbn is an Integer here, while YosoKbn and Furigana in the sibling methods are
        ' strings.
        pc.Add("@ShiyoKbn", ShiyoKbn)

        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="YosoKbn"
    ''' >預受払区分</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoYosoKbn(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal YosoKbn As String, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        ' Prefix match: the parameter is followed by the % wildcard, so YosoKbn "12" returns rows
        ' holding "12", "120" or "12A"; any % or _ inside the value also acts as a wildcard.
        sql &= "YosoKbn LIKE @YosoKbn + '%' "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        ' Sorting by KamokuCodeChar mixes rows whose YosoKbn values share the prefix, so "12" and
        ' "120" rows interleave by KamokuCodeChar.
        sql &= "KamokuCodeChar"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' If turns Nothing into "", so the pattern becomes '%' alone and matches every row whose
        ' YosoKbn is not NULL.
        pc.Add("@YosoKbn", If(YosoKbn, ""))

        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKanjoKamokSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="naibuID">内部者コード</param>
    ''' <param name="yosoShikibetsuID">YosoShikibetsuID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="dataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoByYosoShikibetsuID(
        ByVal jimushoID As String,
        ByVal naibuID As Integer,
        ByVal yosoShikibetsuID As String,
        Optional ByVal con As SqlConnection = Nothing,
        Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' The parameters are built once before the branch and serve both SQL calls below.
        Dim pc As New ParameterCollection
        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        ' yosoShikibetsuID is compared with Y.YosoShikibetsuID, while jimushoID and naibuID filter
        ' K's columns, not Y's.
        pc.Add("@YosoShikibetsuID", yosoShikibetsuID)

        ' Select Case on the Boolean con Is Nothing acts like the If/Else used elsewhere: True
        ' uses the base overload without a connection, False uses the caller's con and trans.
        Select Case con Is Nothing
            Case True
                ' Only K's columns are returned, so rows fit the same ZaiKanjoKamokuData as the
                ' other selects. Y and K are joined on JimushoID alone and paired by K.YosoKbn
                ' LIKE Y.YosoKbn + '%': a Y row with YosoKbn "1" picks K rows holding "1", "10" or
                ' "15". Because the WHERE tests K's columns, Y rows with no matching K row drop
                ' out. A K row that fits several Y rows for the same YosoShikibetsuID appears once
                ' per fit. Y.KamokuKbn is fixed to '0'.
                Return MyBase.ExecSelect(
                    "SELECT K.*  FROM M_ZaiYosoShikibetsu AS Y  LEFT JOIN M_ZaiKanjoKamoku AS K    ON Y.JimushoID = K.JimushoID WHERE K.JimushoID = @JimushoID   AND K.NaibuID = @NaibuID   AND Y.KamokuKbn = '0'   AND Y.YosoShikibetsuID = @YosoShikibetsuID   AND K.YosoKbn LIKE Y.YosoKbn + '%' ORDER BY Y.JimushoID, Y.KamokuKbn, Y.YosoShikibetsuID, Y.YosoKbn, K.KamokuCodeChar",
                        pc,
                        AddressOf GetZaiKanjoKamokSet,
                        dataVersion)
            Case False
                ' Identical SQL to the True branch; any change to the query must be made in both
                ' strings.
                Return MyBase.ExecSelect(
                    con,
                    trans,
                    "SELECT K.*  FROM M_ZaiYosoShikibetsu AS Y  LEFT JOIN M_ZaiKanjoKamoku AS K    ON Y.JimushoID = K.JimushoID WHERE K.JimushoID = @JimushoID   AND K.NaibuID = @NaibuID   AND Y.KamokuKbn = '0'   AND Y.YosoShikibetsuID = @YosoShikibetsuID   AND K.YosoKbn LIKE Y.YosoKbn + '%' ORDER BY Y.JimushoID, Y.KamokuKbn, Y.YosoShikibetsuID, Y.YosoKbn, K.KamokuCodeChar",
                        pc,
                        AddressOf GetZaiKanjoKamokSet,
                        dataVersion)
        End Select
    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKanjoKamokSet() As DataSet
        ' Handed to every ExecSelect call as a delegate; each call builds a new
        ' ZaiKanjoKamokuData, so no two queries share a dataset instance.
        Dim dsZaiKanjoKamoku As New ZaiKanjoKamokuData
        ' CaseSensitive = True makes string comparisons inside the dataset, such as
        ' DataTable.Select filters and unique constraints, treat "a" and "A" as different values.
        dsZaiKanjoKamoku.CaseSensitive = True
        Return dsZaiKanjoKamoku
    End Function
#End Region

#Region " InsertInfo "

    ''' <summary>
    ''' データテーブル分の挿入をするSQLを作成
    ''' </summary>
    ''' <param name="ds">DataSet</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, _
        Optional ByVal UserID As String = "") As Integer _
            Implements ZaiDacInterface.InsertInfo
        ' Inserts use the base class's InsertInfoBulkCopy, not its InsertInfo, with all five
        ' arguments passed on unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function
#End Region

#Region " UpdateInfo "

    ''' <summary>
    ''' データテーブル分の更新をするSQLを作成
    ''' </summary>
    ''' <param name="ds">DataSet</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, _
        Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates carry no table-specific SQL; the base class's UpdateInfo gets the same five
        ' arguments.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region " DeleteInfo "

    ''' <summary>
    ''' 削除SQL実行
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0) As Integer _
                                       Implements ZaiDacInterface.DeleteInfo

        '実行するSQLを作成(DELETE)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Removes every row for the JimushoID and NaibuID pair regardless of KamokuNaibuID; the
        ' overload below narrows it to one KamokuNaibuID.
        sql &= "DELETE FROM M_ZaiKanjoKamoku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        '置き換えパラメータの設定
        pc.Add("@JimushoID", JimushoID)
        ' Both keys are required; no method in this class deletes by JimushoID alone.
        pc.Add("@NaibuID", NaibuID)

        '取得結果判定
        If con Is Nothing Then
            ' trans reaches the base class only on the branch with a connection, as in the
            ' selects.
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 削除SQL実行
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部ID</param>
    ''' <param name="KamokuNaibuID"
    ''' >科目内部コード</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal KamokuNaibuID As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0) As Integer

        '実行するSQLを作成(DELETE)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        sql &= "DELETE FROM M_ZaiKanjoKamoku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        ' No space follows ")" here, producing "(NaibuID = @NaibuID)AND (KamokuNaibuID =
        ' @KamokuNaibuID)". This parses because the parenthesis ends the token, but dropping the
        ' parentheses would require adding spaces.
        sql &= "(NaibuID = @NaibuID)"
        sql &= "AND "
        sql &= "(KamokuNaibuID = @KamokuNaibuID)"

        '置き換えパラメータの設定
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' Each placeholder in the SQL above needs its parameter here; adding a filter means adding
        ' both its text and its parameter.
        pc.Add("@KamokuNaibuID", KamokuNaibuID)

        '取得結果判定
        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function

#End Region
End Class
