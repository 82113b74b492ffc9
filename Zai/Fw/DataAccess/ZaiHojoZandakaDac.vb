' Reads and deletes rows of the M_ZaiHojoZandaka table by JimushoID and NaibuID, optionally
' narrowed to a single KamokuNaibuID, HojoNaibuID and KiKbn combination, and forwards
' whole-dataset inserts and updates to ZaiDacBase. Each select and delete follows the same three
' steps: it builds a parameterised SQL string, adds one named value per placeholder, and then
' calls a base execute method. When con is Nothing it uses the overload that takes no connection;
' otherwise it passes the caller's connection and transaction. Both selects give ExecSelect the
' GetZaiHojoZandakaSet factory, and inserts go through InsertInfoBulkCopy.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' M_ZaiHojoZandaka 
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("11.0.0")>
Public Class ZaiHojoZandakaDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    ''' <summary>
    ''' Fixed identifier exposed through ZaiDacInterface. It equals the class name of the typed
    ''' dataset that GetZaiHojoZandakaSet creates, so a rename of one means checking the other.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiHojoZandakaData"
        End Get
    End Property

    ''' <summary>
    ''' 選択処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>        
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Holds one named value per @ placeholder in strSQL, so JimushoID and NaibuID reach the
        ' database as parameters instead of being pasted into the statement text.
        Dim alParams As New ParameterCollection()
        ' The statement is built in pieces. Each fragment that is followed by another ends in a
        ' space, so the keywords do not run together when appended.
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiHojoZandaka "
        strSQL &= "where JimushoID = @JimushoID "
        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "
        ' Every row returned already shares the requested JimushoID and NaibuID, so this ordering
        ' leaves the order among those rows to the database.
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID"

        ' These names must match the placeholders in strSQL exactly, @ prefix included. JimushoID
        ' is added as a String and NaibuID as an Integer.
        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)

        '選択処理実行
        If (con Is Nothing) Then
            ' With no connection given, the ExecSelect overload without connection and transaction
            ' is called, so a trans passed alongside a Nothing con is not used.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiHojoZandakaSet, DataVersion)
        End If
        ' With a connection, both con and trans are forwarded so the read can run inside the
        ' caller's open work. trans may itself be Nothing here.
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiHojoZandakaSet, DataVersion)
    End Function

    ''' <summary>
    ''' 選択処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="KamokuNaibuID">科目内部コード</param>
    ''' <param name="HojoNaibuID">補助内部コード</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal KamokuNaibuID As Integer, _
            ByVal HojoNaibuID As Integer, _
            ByVal KiKbn As String, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Narrows the two-key read to one full key. For example, JimushoID "A01", NaibuID 5,
        ' KamokuNaibuID 100, HojoNaibuID 3 and KiKbn "1" match only rows that are equal on all
        ' five columns.
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiHojoZandaka "
        strSQL &= "where JimushoID = @JimushoID "
        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "
        strSQL &= "AND "
        strSQL &= "KamokuNaibuID = @KamokuNaibuID "
        strSQL &= "AND "
        strSQL &= "HojoNaibuID = @HojoNaibuID "
        strSQL &= "AND "
        strSQL &= "KiKbn = @KiKbn "
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID, "
        strSQL &= "KamokuNaibuID, "
        strSQL &= "HojoNaibuID, "
        strSQL &= "KiKbn"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)
        alParams.Add("@KamokuNaibuID", KamokuNaibuID)
        alParams.Add("@HojoNaibuID", HojoNaibuID)
        ' KiKbn goes in as a String, matching its declared parameter type; the other key values go
        ' in as Integers.
        alParams.Add("@KiKbn", KiKbn)

        '選択処理実行
        If (con Is Nothing) Then
            ' Connection handling is the same as in the first SelectInfo, and both branches hand
            ' ExecSelect the same GetZaiHojoZandakaSet factory.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiHojoZandakaSet, DataVersion)
        End If
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiHojoZandakaSet, DataVersion)
    End Function

    ''' <summary>
    ''' 【内部関数】
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiHojoZandakaSet() As DataSet

        ' Factory passed to ExecSelect by both selects. It creates a new ZaiHojoZandakaData on
        ' every call, so separate reads never share a dataset instance.
        Dim dsList As New ZaiHojoZandakaData
        ' Setting CaseSensitive to True makes string comparisons inside the dataset, such as row
        ' filters, sorting and unique constraints, distinguish upper from lower case.
        dsList.CaseSensitive = True

        Return dsList

    End Function

    ''' <summary>
    ''' 挿入処理
    ''' </summary>
    ''' <param name="ds">挿入データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">処理を行ったユーザーID</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 処理条件により、処理を上書き出来ます。
    ''' </remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal DataVersion As Integer = 0, _
                                     Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Unlike UpdateInfo, which calls MyBase, inserts go through InsertInfoBulkCopy. Every
        ' argument, including UserID, is forwarded unchanged, and its Integer result is returned
        ' as is.
        Return InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="ds">更新データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">処理を行ったユーザーID</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 処理条件により、処理を上書き出来ます。
    ''' </remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal DataVersion As Integer = 0, _
                                     Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' No table-specific update logic here: the dataset and all options pass straight to the
        ' ZaiDacBase implementation.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        '削除処理パラメータの設定
        Dim alParams As New ParameterCollection
        Dim StrSQL As String = ""

        ' Bounded by JimushoID and NaibuID alone, so this removes the rows for every
        ' KamokuNaibuID, HojoNaibuID and KiKbn under that pair.
        StrSQL &= "DELETE FROM M_ZaiHojoZandaka "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "
        StrSQL &= "AND "
        StrSQL &= "(NaibuID = @NaibuID)"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)

        ' A Nothing con selects the ExecDelete overload without connection and transaction;
        ' otherwise the caller's con and trans are forwarded.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        ' The Integer result of ExecDelete is handed back to the caller unchanged.
        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="KamokuNaibuID">科目内部コード</param>
    ''' <param name="HojoNaibuID">補助内部コード</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal KamokuNaibuID As Integer, _
            ByVal HojoNaibuID As Integer, _
            ByVal KiKbn As String, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer
        '削除処理パラメータの設定
        Dim alParams As New ParameterCollection
        Dim StrSQL As String = ""

        ' Five-key delete: it removes only the rows whose JimushoID, NaibuID, KamokuNaibuID,
        ' HojoNaibuID and KiKbn all equal the arguments, and leaves sibling rows under the same
        ' JimushoID and NaibuID in place.
        StrSQL &= "DELETE FROM M_ZaiHojoZandaka "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "
        StrSQL &= "AND "
        StrSQL &= "(NaibuID = @NaibuID)"
        StrSQL &= "AND "
        StrSQL &= "(KamokuNaibuID = @KamokuNaibuID)"
        StrSQL &= "AND "
        StrSQL &= "(HojoNaibuID = @HojoNaibuID)"
        StrSQL &= "AND "
        StrSQL &= "(KiKbn = @KiKbn)"

        ' Each of the five placeholders in StrSQL gets its value here, KiKbn as a String and the
        ' other four as declared.
        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)
        alParams.Add("@KamokuNaibuID", KamokuNaibuID)
        alParams.Add("@HojoNaibuID", HojoNaibuID)
        alParams.Add("@KiKbn", KiKbn)

        ' Uses the same con-based choice of ExecDelete overload as the other delete.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

End Class
