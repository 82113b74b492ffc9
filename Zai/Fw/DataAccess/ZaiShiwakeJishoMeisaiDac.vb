' Covers M_ZaiShiwakeJishoMeisai rows under a JimushoID/NaibuID pair, either for the whole pair or
' for one JishoID/MeisaiID combination, plus a read of the V_ZaiShiwakeJishoMeisai view. Table
' selects pass GetZaiShiwakeJishoMeisaiSet to ExecSelect, while the view select passes
' GetCZaiShiwakeJishoMeisaiSet and so returns a different typed dataset,
' VZaiShiwakeJishoMeisaiData. Inserts, updates and deletes touch only the M_ table. Every method
' that takes con forwards trans to the base only when con is supplied.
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
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess.Internal
Imports Jalnorex.Ixvorio.Zai.Fw.Common


''' <summary>資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai) DAC</summary>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiShiwakeJishoMeisaiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface


#Region "共有メンバ"
    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Names the table dataset; the view read in SelectInfo_GuideData returns
            ' VZaiShiwakeJishoMeisaiData, which this ID does not name.
            Return "ZaiShiwakeJishoMeisaiData"
        End Get
    End Property
#End Region

#Region " Select用メソッド "
    ''' <summary>資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai)から単数レコードを取得する</summary>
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


        ' Returns every detail row of the pair, across all JishoID and MeisaiID values.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' The string pieces are joined without separators, so the trailing spaces keep the clauses
        ' apart.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeJishoMeisai "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID"


        ' The parameter names must match the placeholders in str.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' With con Nothing, the read runs without the caller's trans; otherwise both are passed to
        ' the base.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeJishoMeisaiSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeJishoMeisaiSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai)から単数レコードを取得する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="JishoID">辞書ID(PK)</param>
    ''' <param name="MeisaiID">明細ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JishoID As Integer, ByVal MeisaiID As Integer, _
                     Optional ByVal con As SqlConnection = Nothing, _
                     Optional ByVal trans As SqlTransaction = Nothing, _
                     Optional ByVal DataVersion As Integer = 0 _
                     ) As DataSet

        ' Filters on all four key values, targeting a single detail line of one dictionary entry,
        ' for example JishoID 15, MeisaiID 2.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Each added filter column needs its own AND fragment here and its own Param entry below.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeJishoMeisai "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "AND "
        str += "JishoID = @JishoID "
        str += "AND "
        str += "MeisaiID = @MeisaiID "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID, "
        str += "JishoID, "
        str += "MeisaiID"


        ' Four bound parameters; JishoID and MeisaiID are Integers, so the caller cannot pass
        ' Nothing for them.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@JishoID", JishoID)
        Param.Add("@MeisaiID", MeisaiID)
        ' Same factory and same connection rule as the two-key select.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeJishoMeisaiSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeJishoMeisaiSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書明細データセット取得</summary>
    ''' <returns>資材出納_仕訳辞書明細データセット</returns>
    ''' -----------------------------------------------------------------------------
    Private Function GetZaiShiwakeJishoMeisaiSet() As DataSet

        '新規レコード資材出納_仕訳辞書明細データセット生成
        Dim ds As New ZaiShiwakeJishoMeisaiData


        '大文字小文字を区別する
        ds.CaseSensitive = True

        ' The table dataset is returned empty, with in-memory string comparisons set to be
        ' case-sensitive.
        Return ds

    End Function

    ''' <summary>資材出納_仕訳辞書明細(V_ZaiShiwakeJishoMeisai)から単数レコードを取得する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfo_GuideData(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                     Optional ByVal con As SqlConnection = Nothing, _
                     Optional ByVal trans As SqlTransaction = Nothing, _
                     Optional ByVal DataVersion As Integer = 0 _
                     ) As DataSet
        ' Reads the view rather than the M_ table, and its result type is
        ' VZaiShiwakeJishoMeisaiData, not the table dataset.
        Dim strSql As New StringBuilder
        Dim Param As New DacBase.ParameterCollection

        ' There is no ORDER BY, so unlike the table selects the row order is left to the server.
        strSql.Append("SELECT * FROM V_ZaiShiwakeJishoMeisai ")
        strSql.Append("WHERE JimushoID=@JimushoID ")
        strSql.Append("AND NaibuID=@NaibuID")

        ' The same two parameters as the table selects, bound to the view's columns of the same
        ' names.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' strSql.ToString is called in each branch; the connection rule matches the other selects.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(strSql.ToString, Param, AddressOf GetCZaiShiwakeJishoMeisaiSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, strSql.ToString, Param, AddressOf GetCZaiShiwakeJishoMeisaiSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書明細データセット取得</summary>
    ''' <returns>資材出納_仕訳辞書明細データセット</returns>
    ''' -----------------------------------------------------------------------------
    Private Function GetCZaiShiwakeJishoMeisaiSet() As DataSet

        '新規レコード資材出納_仕訳辞書明細データセット生成
        Dim ds As New VZaiShiwakeJishoMeisaiData

        '大文字小文字を区別する
        ds.CaseSensitive = True

        ' The view dataset is returned empty and, like the table dataset, compares strings
        ' case-sensitively in memory.
        Return ds

    End Function
#End Region


#Region " Insert用メソッド "

    ''' <summary>資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai)Insert</summary>
    ''' <param name="ds">資材出納_仕訳辞書明細データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai) Insert通知受信後、データベース書込み状況のチェックに使用します)</param>
    ''' <returns>登録件数</returns>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                   Optional ByVal con As SqlConnection = Nothing, _
                   Optional ByVal trans As SqlTransaction = Nothing, _
                   Optional ByVal DataVersion As Integer = 0, _
                   Optional ByVal UserID As String = "" _
                   ) As Integer Implements ZaiDacInterface.InsertInfo


        ' Passes everything to the base's InsertInfoBulkCopy; the view is not written.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region " Update用メソッド "

    ''' <summary>資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai)を更新する</summary>
    ''' <param name="ds">資材出納_仕訳辞書明細データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai) Update通知受信後、データベース書込み状況のチェックに使用します)</param>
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

        ' A pure pass-through to the base update for the M_ table.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function
#End Region

#Region " Delete用メソッド "

    ''' <summary>資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai)を削除する</summary>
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

        ' Deletes every detail line under the pair in one statement; for example, DeleteInfo("J1",
        ' 7) removes all JishoID/MeisaiID rows for J1/7.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Hand-written DELETE; the spaces at fragment ends keep the clauses apart.
        str += "DELETE FROM M_ZaiShiwakeJishoMeisai "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        str += "(NaibuID = @NaibuID)"


        ' These names must match the placeholders in the DELETE text above.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' trans is forwarded only together with a non-Nothing con.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function


    ''' <summary>資材出納_仕訳辞書明細(M_ZaiShiwakeJishoMeisai)を削除する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="JishoID">辞書ID(PK)</param>
    ''' <param name="MeisaiID">明細ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JishoID As Integer, ByVal MeisaiID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0 _
    ) As Integer

        ' Removes one detail line; other MeisaiID rows of the same JishoID stay.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        str += "DELETE FROM M_ZaiShiwakeJishoMeisai "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        ' Several fragments here have no trailing space, so the text reads ")AND (" between
        ' clauses; it still parses only because each condition is closed by a parenthesis, so keep
        ' the parentheses when editing.
        str += "(NaibuID = @NaibuID)"
        str += "AND "
        str += "(JishoID = @JishoID)"
        str += "AND "
        str += "(MeisaiID = @MeisaiID)"

        ' Four parameters for four placeholders; ("J1", 7, 15, 2) deletes only JishoID 15,
        ' MeisaiID 2.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@JishoID", JishoID)
        Param.Add("@MeisaiID", MeisaiID)

        ' Same connection choice as the other methods: con and trans go together, or neither is
        ' passed.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function

#End Region

End Class
