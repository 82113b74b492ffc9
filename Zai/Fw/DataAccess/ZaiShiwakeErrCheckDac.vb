' Reads, writes and removes M_ZaiShiwakeErrCheck rows grouped under a JimushoID/NaibuID pair and
' told apart by SerialNumber. The interface-bound overloads work on the whole pair, and separate
' SerialNumber overloads target one row. Selects pass GetZaiShiwakeErrCheckSet to ExecSelect as
' the dataset factory, and deletes send hand-written SQL to ExecDelete. Inserts go through the
' base's bulk-copy entry point and updates through the base update. In every method, trans is
' handed on only when con is non-Nothing.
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


''' <summary>資材出納_整合性チェック(M_ZaiShiwakeErrCheck) DAC</summary>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiShiwakeErrCheckDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface


#Region "共有メンバ"
    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The returned name equals the class that GetZaiShiwakeErrCheckSet instantiates.
            Return "ZaiShiwakeErrCheckData"
        End Get
    End Property
#End Region

#Region " Select用メソッド "
    ''' <summary>資材出納_整合性チェック(M_ZaiShiwakeErrCheck)</summary>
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

        ' The whole-pair query returns every SerialNumber stored for JimushoID and NaibuID; an
        ' unknown pair returns whatever ExecSelect produces for no matching rows.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' The pieces are joined without separators, so the trailing spaces are what separate
        ' keywords and column names.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeErrCheck "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID"


        ' Parameter names mirror the placeholders in str; values are bound, not pasted into the
        ' text.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' A connection-less call ignores trans; supplying con runs the read inside the caller's
        ' transaction, if one is given.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeErrCheckSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeErrCheckSet, DataVersion)
        End If


    End Function

    ''' <summary>資材出納_整合性チェック(M_ZaiShiwakeErrCheck)</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="SerialNumber">整合性チェックID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, _
                     Optional ByVal con As SqlConnection = Nothing, _
                     Optional ByVal trans As SqlTransaction = Nothing, _
                     Optional ByVal DataVersion As Integer = 0 _
                     ) As DataSet

        ' Adds SerialNumber to the filter, so at most the rows with that one SerialNumber under
        ' the pair come back. This overload is not part of ZaiDacInterface.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Built from the same fragment layout as the two-key query plus one more AND clause; each
        ' fragment keeps its trailing space.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeErrCheck "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "AND "
        str += "SerialNumber = @SerialNumber "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID, "
        str += "SerialNumber"


        ' The third parameter, @SerialNumber, pairs with the extra AND clause; all three names
        ' must match str.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@SerialNumber", SerialNumber)
        ' The same delegate and the same connection rule as the whole-pair select, so both
        ' overloads return the same dataset type.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeErrCheckSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeErrCheckSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_整合性チェックデータセット取得</summary>
    ''' <returns>資材出納_整合性チェックデータセット</returns>
    ''' -----------------------------------------------------------------------------
    Private Function GetZaiShiwakeErrCheckSet() As DataSet

        '新規レコード資材出納_整合性チェックデータセット生成
        Dim ds As New ZaiShiwakeErrCheckData


        '大文字小文字を区別する
        ds.CaseSensitive = True

        ' The dataset is returned empty, with CaseSensitive already set, so in-memory string
        ' matching on it distinguishes letter case; server-side matching is untouched.
        Return ds

    End Function

#End Region


#Region " Insert用メソッド "

    ''' <summary>資材出納_整合性チェック(M_ZaiShiwakeErrCheck)Insert</summary>
    ''' <param name="ds">資材出納_整合性チェックデータセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_整合性チェック(M_ZaiShiwakeErrCheck) Insert通知受信後、データベース書込み状況のチェックに使用します)</param>
    ''' <returns>登録件数</returns>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                   Optional ByVal con As SqlConnection = Nothing, _
                   Optional ByVal trans As SqlTransaction = Nothing, _
                   Optional ByVal DataVersion As Integer = 0, _
                   Optional ByVal UserID As String = "" _
                   ) As Integer Implements ZaiDacInterface.InsertInfo


        ' Passes everything to InsertInfoBulkCopy; the returned count comes from the base.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)


    End Function

#End Region

#Region " Update用メソッド "

    ''' <summary>資材出納_整合性チェック(M_ZaiShiwakeErrCheck)を更新する</summary>
    ''' <param name="ds">資材出納_整合性チェックデータセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_整合性チェック(M_ZaiShiwakeErrCheck) Update通知受信後、データベース書込み状況のチェックに使用します)</param>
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

        ' A pure pass-through; this class adds no checks of its own before MyBase.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function
#End Region

#Region " Delete用メソッド "

    ''' <summary>資材出納_整合性チェック(M_ZaiShiwakeErrCheck)を削除する</summary>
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

        ' The two-key delete removes every SerialNumber under the pair; for example,
        ' DeleteInfo("J1", 7) clears all consistency-check rows for J1/7 in one statement.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Statement text is hand-written here rather than generated from the dataset as in the
        ' extension DAC.
        str += "DELETE FROM M_ZaiShiwakeErrCheck "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        str += "(NaibuID = @NaibuID)"


        ' These two parameters must stay named exactly as the placeholders in the DELETE text
        ' above.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' trans takes effect only when con is given as well; otherwise ExecDelete receives
        ' neither.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function


    ''' <summary>資材出納_整合性チェック(M_ZaiShiwakeErrCheck)を削除する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="SerialNumber">整合性チェックID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0 _
    ) As Integer

        ' Deletes only the row or rows with the given SerialNumber, leaving the pair's other
        ' checks in place.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        str += "DELETE FROM M_ZaiShiwakeErrCheck "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        ' The missing space before the following AND is tolerated because the closing parenthesis
        ' ends the token; removing the parentheses would make the text "@NaibuIDAND" and break it.
        str += "(NaibuID = @NaibuID)"
        str += "AND "
        str += "(SerialNumber = @SerialNumber)"

        ' Three names for three placeholders; ("J1", 7, 2) removes only the rows where
        ' SerialNumber = 2.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@SerialNumber", SerialNumber)

        ' Same connection choice as the other methods: con and trans travel together, or neither
        ' is passed.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function
#End Region

End Class
