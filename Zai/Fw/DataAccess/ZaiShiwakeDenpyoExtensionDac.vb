' Reads, inserts, updates and deletes rows of M_ZaiShiwakeDenpyoExtension identified by a
' JimushoID and NaibuID pair, and leaves the actual execution to ZaiDacBase. SelectInfo builds a
' parameterized SELECT and hands ExecSelect a delegate to the private dataset factory rather than
' a dataset instance. DeleteInfo does not write SQL by hand; it asks the base to generate the
' statement from an empty ZaiShiwakeDenpyoExtensionData and the key parameters. Every method that
' takes con calls the base overload with con and trans only when con is supplied, so a transaction
' only reaches the base together with a connection.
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


''' <summary>資材出納_伝票拡張情報(M_ZaiShiwakeDenpyoExtension) DAC</summary>
Public Class ZaiShiwakeDenpyoExtensionDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface


#Region "共有メンバ"
    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equals the class name of the typed dataset that GetZaiShiwakeDenpyoExtensionData
            ' creates, so the two are kept aligned by hand.
            Return "ZaiShiwakeDenpyoExtensionData"
        End Get
    End Property
#End Region

#Region " Select用メソッド "
    ''' <summary>資材出納_伝票拡張情報(M_ZaiShiwakeDenpyoExtension)から１レコード取得する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset 該当レコードが存在しない場合0件のdatasetをリターンする</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0 _
                 ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' The parameters collected here are bound by name, so each name added below must match a
        ' placeholder in str exactly.
        Dim Param As New DacBase.ParameterCollection
        ' Every fragment ends with a space because the pieces are joined with no separator;
        ' dropping one would fuse tokens, for example "M_ZaiShiwakeDenpyoExtension WHERE" would
        ' become "M_ZaiShiwakeDenpyoExtensionWHERE".
        Dim str As String = ""
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeDenpyoExtension "
        str += "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID "

        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' When con is Nothing, trans is never passed on, even if the caller supplied one, and the
        ' base gets no transaction from this call; otherwise both go to the overload that takes
        ' them. DataVersion is forwarded unchanged in either branch.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeDenpyoExtensionData, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeDenpyoExtensionData, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_伝票拡張情報データセット取得</summary>
    ''' <returns>資材出納_伝票拡張情報データセット</returns>
    ''' -----------------------------------------------------------------------------
    Private Function GetZaiShiwakeDenpyoExtensionData() As DataSet

        '新規レコード資材出納_伝票拡張情報データセット生成
        Dim ds As New ZaiShiwakeDenpyoExtensionData


        '大文字小文字を区別する
        ds.CaseSensitive = True

        ' The dataset comes back empty; the factory only fixes its type and sets CaseSensitive,
        ' which makes in-memory comparisons such as DataTable.Select filters treat "abc" and "ABC"
        ' as different values, while SQL Server's own matching of the WHERE clause is unaffected.
        Return ds

    End Function

#End Region


#Region " Insert用メソッド "

    ''' <summary>資材出納_伝票拡張情報(M_ZaiShiwakeDenpyoExtension)Insert</summary>
    ''' <param name="ds">資材出納_伝票拡張情報データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_伝票拡張情報(M_ZaiShiwakeDenpyoExtension) Insert通知受信後、データベース書込み状況のチェックに使用します)</param>
    ''' <returns>登録件数</returns>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                   Optional ByVal con As SqlConnection = Nothing, _
                   Optional ByVal trans As SqlTransaction = Nothing, _
                   Optional ByVal DataVersion As Integer = 0, _
                   Optional ByVal UserID As String = "" _
                   ) As Integer Implements ZaiDacInterface.InsertInfo


        ' Goes through the base's InsertInfoBulkCopy rather than InsertInfo. All five arguments
        ' pass through unchanged, and the returned count is the base's.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)


    End Function

#End Region

#Region " Update用メソッド "

    ''' <summary>資材出納_伝票拡張情報(M_ZaiShiwakeDenpyoExtension)を更新する</summary>
    ''' <param name="ds">資材出納_伝票拡張情報データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_伝票拡張情報(M_ZaiShiwakeDenpyoExtension) Update通知受信後、データベース書込み状況のチェックに使用します)</param>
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

        ' A pure pass-through, so which rows of ds are written, and how, is decided entirely by
        ' MyBase.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function
#End Region

#Region " Delete用メソッド "


    ''' <summary>資材出納_伝票拡張情報(M_ZaiShiwakeDenpyoExtension)を削除する</summary>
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

        ' The same Param collection is given both to GetDeleteSQL and to ExecDelete, so the
        ' statement builder and the executor see the identical key set.
        Dim Param As New DacBase.ParameterCollection

        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)


        If (con Is Nothing) Then
            ' A new ZaiShiwakeDenpyoExtensionData with no rows is created for each call and passed
            ' with the keys to build the statement; for example, DeleteInfo("J1", 7) runs with
            ' @JimushoID = "J1" and @NaibuID = 7 and returns the count the base reports.
            Return MyBase.ExecDelete(MyBase.GetDeleteSQL(New ZaiShiwakeDenpyoExtensionData, Param), Param, DataVersion)
        Else
            ' The statement is built the same way as in the connection-less branch, but it runs on
            ' the caller's con and trans.
            Return MyBase.ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiShiwakeDenpyoExtensionData, Param), Param, DataVersion)
        End If


    End Function


#End Region

End Class
