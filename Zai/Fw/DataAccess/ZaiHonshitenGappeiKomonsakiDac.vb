' Reads and deletes rows of the M_ZaiHonshitenGappeiKomonsaki table by JimushoID and NaibuID,
' optionally narrowed to one HonshitenGappeiKomonsakiNaibuID, and forwards whole-dataset inserts
' and updates to ZaiDacBase. Each select and delete builds a parameterised SQL string and fills a
' ParameterCollection with matching names. It then calls ExecSelect or ExecDelete without a
' connection when con is Nothing, or with the caller's con and trans otherwise. Both selects give
' ExecSelect the GetZaiHonshitenGappeiKomonsakiSet factory, which builds a new case-sensitive
' typed dataset for each call.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' M_ZaiHonshitenGappeiKomonsaki 
''' </summary>
Public Class ZaiHonshitenGappeiKomonsakiDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    ''' <summary>
    ''' Fixed identifier exposed through ZaiDacInterface. It equals the class name of the dataset
    ''' that GetZaiHonshitenGappeiKomonsakiSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiHonshitenGappeiKomonsakiData"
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

        ' One entry per @ placeholder in strSQL, so the key values reach the database as
        ' parameters rather than as statement text.
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiHonshitenGappeiKomonsaki "
        strSQL &= "where JimushoID = @JimushoID "
        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "
        ' Every row already shares the requested JimushoID and NaibuID, so this ordering leaves
        ' the order among those rows to the database.
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID"

        ' Parameter names must equal the placeholders in strSQL, @ prefix included, or the
        ' statement's variables have no values.
        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)

        '選択処理実行
        If (con Is Nothing) Then
            ' With no connection, the ExecSelect overload without con and trans is used, so a
            ' trans passed with a Nothing con is not used.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiHonshitenGappeiKomonsakiSet, DataVersion)
        End If
        ' With a connection, both con and trans are passed on so the read can run inside the
        ' caller's work; trans may be Nothing.
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiHonshitenGappeiKomonsakiSet, DataVersion)
    End Function

    ''' <summary>
    ''' 選択処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="HonshitenGappeiKomonsakiNaibuID">本支店合併顧問先内部コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal HonshitenGappeiKomonsakiNaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Adds HonshitenGappeiKomonsakiNaibuID as a third filter. For example, JimushoID "A01",
        ' NaibuID 5 and HonshitenGappeiKomonsakiNaibuID 12 return only rows that are equal on all
        ' three columns.
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiHonshitenGappeiKomonsaki "
        strSQL &= "where JimushoID = @JimushoID "
        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "
        strSQL &= "AND "
        strSQL &= "HonshitenGappeiKomonsakiNaibuID = @HonshitenGappeiKomonsakiNaibuID "
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID, "
        strSQL &= "HonshitenGappeiKomonsakiNaibuID"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)
        ' The third key is added as an Integer, matching its declared parameter type.
        alParams.Add("@HonshitenGappeiKomonsakiNaibuID", HonshitenGappeiKomonsakiNaibuID)

        '選択処理実行
        If (con Is Nothing) Then
            ' Same connection choice and same factory as the first SelectInfo, so both overloads
            ' fill the same dataset type.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiHonshitenGappeiKomonsakiSet, DataVersion)
        End If
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiHonshitenGappeiKomonsakiSet, DataVersion)
    End Function

    ''' <summary>
    ''' 【内部関数】
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiHonshitenGappeiKomonsakiSet() As DataSet

        ' Factory used by both selects. A new ZaiHonshitenGappeiKomonsakiData is made on each
        ' call, so results of different reads never share a dataset.
        Dim dsList As New ZaiHonshitenGappeiKomonsakiData
        ' Setting CaseSensitive to True makes string comparisons within the dataset, such as
        ' filters, sorting and unique constraints, distinguish letter case.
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
        ' Inserts go to MyBase.InsertInfo with every argument unchanged, whereas ZaiHojoZandakaDac
        ' and ZaiInvoiceTokureiInfoDac route theirs through InsertInfoBulkCopy.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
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
        ' No table-specific update handling: everything passes straight to the ZaiDacBase
        ' implementation.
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

        ' Limited by JimushoID and NaibuID only, so this removes the rows for every
        ' HonshitenGappeiKomonsakiNaibuID under that pair.
        StrSQL &= "DELETE FROM M_ZaiHonshitenGappeiKomonsaki "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "
        StrSQL &= "AND "
        StrSQL &= "(NaibuID = @NaibuID)"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)

        ' A Nothing con picks the ExecDelete overload without connection and transaction;
        ' otherwise the caller's con and trans are forwarded.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        ' The Integer result of ExecDelete is returned to the caller as is.
        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="HonshitenGappeiKomonsakiNaibuID">本支店合併顧問先内部コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal HonshitenGappeiKomonsakiNaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer
        '削除処理パラメータの設定
        Dim alParams As New ParameterCollection
        Dim StrSQL As String = ""

        ' Three-key delete: it removes only the rows matching all of JimushoID, NaibuID and
        ' HonshitenGappeiKomonsakiNaibuID, and leaves other rows under the same JimushoID and
        ' NaibuID untouched.
        StrSQL &= "DELETE FROM M_ZaiHonshitenGappeiKomonsaki "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "
        StrSQL &= "AND "
        StrSQL &= "(NaibuID = @NaibuID)"
        StrSQL &= "AND "
        StrSQL &= "(HonshitenGappeiKomonsakiNaibuID = @HonshitenGappeiKomonsakiNaibuID)"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)
        ' Supplies the third placeholder's value; all three names must match StrSQL exactly.
        alParams.Add("@HonshitenGappeiKomonsakiNaibuID", HonshitenGappeiKomonsakiNaibuID)

        ' Uses the same con-based choice of overload as the two-key delete.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

End Class
