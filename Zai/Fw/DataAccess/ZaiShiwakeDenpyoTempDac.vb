' Maintains rows of T_ZaiShiwakeDenpyoTemp for one JimushoID/NaibuID pair, optionally narrowed to
' a single DenpyoKanriNumber. Selects and deletes each come in two forms: a two-key overload bound
' to ZaiDacInterface that covers every DenpyoKanriNumber of the pair, and a three-key overload
' outside the interface that covers one. Both selects give ExecSelect the same factory,
' GetZaiShiwakeDenpyoTempSet, so their results share one typed shape. All SQL here is hand-written
' with named parameters, and each method forwards con and trans only when con is supplied.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Common.Utility
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Exception
Imports Jalnorex.Ixvorio.Framework.Library.Exception.LayerException
Imports Jalnorex.Ixvorio.Framework.DataAccess.Exception
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess.Internal
Imports Jalnorex.Ixvorio.Zai.Fw.Common


''' <summary>資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp) DAC</summary>
Public Class ZaiShiwakeDenpyoTempDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface


#Region "共有メンバ"
    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Must keep matching the class name of the dataset built in
            ' GetZaiShiwakeDenpyoTempSet.
            Return "ZaiShiwakeDenpyoTempData"
        End Get
    End Property
#End Region

#Region " Select用メソッド "
    ''' <summary>資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp)</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0 _
                 ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Two-key form: DenpyoKanriNumber is left open, so a call for JimushoID "J1" and NaibuID 7
        ' returns every temp row of that pair, whatever its DenpyoKanriNumber.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' The fragments are concatenated with no separator, so each one that precedes another
        ' keyword keeps its trailing space.
        str += "SELECT * "
        str += "FROM T_ZaiShiwakeDenpyoTemp "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID"


        ' The names bind to the @ placeholders in str; renaming one side without the other breaks
        ' the query.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' A trans passed without con is never forwarded. With con, the query runs on the caller's
        ' connection and transaction.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeDenpyoTempSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeDenpyoTempSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp)</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="DenpyoKanriNumber">伝票管理番号(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, _
                     Optional ByVal con As SqlConnection = Nothing, _
                     Optional ByVal trans As SqlTransaction = Nothing, _
                     Optional ByVal DataVersion As Integer = 0 _
                     ) As DataSet

        ' Adds DenpyoKanriNumber to the filter. Only the two-key SelectInfo implements
        ' ZaiDacInterface, so this overload is reachable only through the class type itself.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Same fragment layout as the two-key query with one more AND clause; the WHERE and ORDER
        ' BY column lists are written separately, so a new filter column has to be added to the
        ' WHERE clause and given its own Param entry.
        str += "SELECT * "
        str += "FROM T_ZaiShiwakeDenpyoTemp "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "AND "
        str += "DenpyoKanriNumber = @DenpyoKanriNumber "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID, "
        str += "DenpyoKanriNumber"


        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        ' Three entries for the three placeholders; DenpyoKanriNumber is an Integer, so the caller
        ' cannot pass Nothing for it.
        Param.Add("@DenpyoKanriNumber", DenpyoKanriNumber)


        ' Same connection choice as the two-key overload: trans only travels with con.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeDenpyoTempSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeDenpyoTempSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_伝票一時テーブルデータセット取得</summary>
    ''' <returns>資材出納_伝票一時テーブルデータセット</returns>
    ''' -----------------------------------------------------------------------------
    Private Function GetZaiShiwakeDenpyoTempSet() As DataSet

        '新規レコード資材出納_伝票一時テーブルデータセット生成
        Dim ds As New ZaiShiwakeDenpyoTempData


        '大文字小文字を区別する
        ds.CaseSensitive = True

        ' Both select overloads share this factory, so their results have the same typed shape,
        ' and string comparisons on that dataset are case-sensitive in memory.
        Return ds

    End Function

#End Region


#Region " Insert用メソッド "

    ''' <summary>資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp)Insert</summary>
    ''' <param name="ds">資材出納_伝票一時テーブルデータセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp) Insert通知受信後、データベース書込み状況のチェックに使用します)</param>
    ''' <returns>登録件数</returns>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0, _
                Optional ByVal UserID As String = "" _
                ) As Integer Implements ZaiDacInterface.InsertInfo


        ' Calls the base's InsertInfo, whereas every other DAC in this set uses
        ' InsertInfoBulkCopy; all arguments pass through unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)


    End Function

#End Region

#Region " Update用メソッド "

    ''' <summary>資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp)を更新する</summary>
    ''' <param name="ds">資材出納_伝票一時テーブルデータセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp) Update通知受信後、データベース書込み状況のチェックに使用します)</param>
    ''' <returns>更新件数</returns>
    ''' <history>
    ''' [統合対応] 2009.01.29
    ''' </history>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                   Optional ByVal con As SqlConnection = Nothing, _
                   Optional ByVal trans As SqlTransaction = Nothing, _
                   Optional ByVal DataVersion As Integer = 0, _
                   Optional ByVal UserID As String = "" _
                   ) As Integer Implements ZaiDacInterface.UpdateInfo

        ' A pure pass-through to the base update with the caller's dataset and options.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region " Delete用メソッド "

    ''' <summary>資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp)を削除する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0 _
    ) As Integer Implements ZaiDacInterface.DeleteInfo

        ' The two-key delete clears every DenpyoKanriNumber of the pair in one statement, so
        ' DeleteInfo("J1", 7) removes all temp rows for J1/7, and the returned count is the one
        ' ExecDelete reports.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Hand-written DELETE text, unlike the extension DAC, which has the base generate its
        ' DELETE statement.
        str += "DELETE FROM T_ZaiShiwakeDenpyoTemp "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        str += "(NaibuID = @NaibuID)"


        ' These parameter names must stay in step with the placeholders in the DELETE text above.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' With con supplied, the delete joins the caller's transaction; without it, trans is never
        ' passed on.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function


    ''' <summary>資材出納_伝票一時テーブル(T_ZaiShiwakeDenpyoTemp)を削除する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="DenpyoKanriNumber">伝票管理番号(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0 _
    ) As Integer

        ' Narrows the delete to one DenpyoKanriNumber, so other DenpyoKanriNumber rows under the
        ' same pair stay in place.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        str += "DELETE FROM T_ZaiShiwakeDenpyoTemp "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        ' No space follows the closing parenthesis, so the text reads "(NaibuID = @NaibuID)AND
        ' (DenpyoKanriNumber = @DenpyoKanriNumber)". It still parses because the parenthesis ends
        ' the token, so keep the parentheses if these lines are edited.
        str += "(NaibuID = @NaibuID)"
        str += "AND "
        str += "(DenpyoKanriNumber = @DenpyoKanriNumber)"

        ' Three parameters for the three placeholders; for example, ("J1", 7, 3) removes only rows
        ' whose DenpyoKanriNumber is 3.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@DenpyoKanriNumber", DenpyoKanriNumber)

        ' Same rule as every other method here: trans reaches the base only alongside con.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function
#End Region


End Class
