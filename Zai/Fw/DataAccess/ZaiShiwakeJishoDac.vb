' Gives access to M_ZaiShiwakeJisho rows under a JimushoID/NaibuID pair at several levels of
' detail. Selects can cover the whole pair, the pair plus EntryStyleKbn, the pair plus
' EntryStyleKbn and JishoID, or the pair plus an exact TorihikiTekiyoNameFurigana. All of them
' hand GetZaiShiwakeJishoSet to ExecSelect, so they return the same typed dataset. Deletes exist
' only for the whole pair and for the full four-value key; there is no delete by EntryStyleKbn or
' furigana alone. Inserts use the base's bulk-copy path, updates the base update, and every method
' forwards trans only alongside a non-Nothing con.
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


''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho) DAC</summary>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiShiwakeJishoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface


#Region "共有メンバ"
    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string matches the class created by GetZaiShiwakeJishoSet.
            Return "ZaiShiwakeJishoData"
        End Get
    End Property
#End Region

#Region " Select用メソッド "
    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)から単数レコードを取得する</summary>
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

        ' The interface-bound select matches every row of the pair, across all EntryStyleKbn and
        ' JishoID values.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' The fragments are concatenated with no separator, so the trailing spaces keep the
        ' clauses apart.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeJisho "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID"


        ' The parameters bind by name to the placeholders in str.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        ' With con Nothing, trans is dropped; with con, both go to the base overload that accepts
        ' them.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)から単数レコードを取得する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="EntryStyleKbn">入力形態(PK)</param>
    ''' <param name="JishoID">辞書ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal EntryStyleKbn As Integer, ByVal JishoID As Integer, _
                     Optional ByVal con As SqlConnection = Nothing, _
                     Optional ByVal trans As SqlTransaction = Nothing, _
                     Optional ByVal DataVersion As Integer = 0 _
                     ) As DataSet

        ' Filters on all four values named as the key, so this overload targets one JishoID under
        ' one EntryStyleKbn; for example, (J1, 7, 2, 15) asks for EntryStyleKbn 2, JishoID 15.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Each new filter column needs an AND fragment, an ORDER BY entry if wanted, and a Param
        ' entry below.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeJisho "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "AND "
        str += "EntryStyleKbn = @EntryStyleKbn "
        str += "AND "
        str += "JishoID = @JishoID "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID, "
        str += "EntryStyleKbn, "
        str += "JishoID"


        ' Four parameters for four placeholders; EntryStyleKbn and JishoID are Integers, so the
        ' caller cannot pass Nothing for them.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@EntryStyleKbn", EntryStyleKbn)
        Param.Add("@JishoID", JishoID)

        ' Same delegate and same connection rule as the two-key select.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)--フォワードインデックス1から単数レコードを取得する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="TorihikiTekiyoNameFurigana">取引適用名(フリガナ)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfoFwIdx1(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TorihikiTekiyoNameFurigana As String, _
                   Optional ByVal con As SqlConnection = Nothing, _
                   Optional ByVal trans As SqlTransaction = Nothing, _
                   Optional ByVal DataVersion As Integer = 0 _
                   ) As DataSet

        ' Looks rows up by an exact match on TorihikiTekiyoNameFurigana within the pair, so
        ' several rows can come back if they share that reading. Whether two readings that differ
        ' only in letter case or kana width are equal depends on the column's collation in SQL
        ' Server, not on the dataset's CaseSensitive flag.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Same fragment layout as the other selects, with the furigana column in place of the key
        ' columns.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeJisho "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "AND "
        str += "TorihikiTekiyoNameFurigana = @TorihikiTekiyoNameFurigana "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID, "
        str += "TorihikiTekiyoNameFurigana"

        ' The furigana is sent as a bound string parameter, so quotes or other characters in it
        ' are not spliced into the SQL text.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@TorihikiTekiyoNameFurigana", TorihikiTekiyoNameFurigana)

        ' Follows the same connection rule: trans is forwarded only together with con.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)から単数レコードを取得する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="EntryStyleKbn">入力形態(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>dataset</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal EntryStyleKbn As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet

        ' Leaves JishoID open, so every JishoID recorded under that EntryStyleKbn for the pair is
        ' returned, not a single row.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' The last ORDER BY fragment ends in a space, which is harmless at the end of the
        ' statement.
        str += "SELECT * "
        str += "FROM M_ZaiShiwakeJisho "
        str += "where JimushoID = @JimushoID "
        str += "AND "
        str += "NaibuID = @NaibuID "
        str += "AND "
        str += "EntryStyleKbn = @EntryStyleKbn "
        str += "ORDER BY "
        str += "JimushoID, "
        str += "NaibuID, "
        str += "EntryStyleKbn "

        ' Three parameters for three placeholders; the four-key select adds @JishoID on top of
        ' these.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@EntryStyleKbn", EntryStyleKbn)


        ' Uses the same factory delegate, so results match the shape of the other three selects.
        If (con Is Nothing) Then
            'データセット取得
            Return MyBase.ExecSelect(str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        Else
            'データセット取得
            Return MyBase.ExecSelect(con, trans, str, Param, AddressOf GetZaiShiwakeJishoSet, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書データセット取得</summary>
    ''' <returns>資材出納_仕訳辞書データセット</returns>
    ''' -----------------------------------------------------------------------------
    Private Function GetZaiShiwakeJishoSet() As DataSet

        '新規レコード資材出納_仕訳辞書データセット生成
        Dim ds As New ZaiShiwakeJishoData

        '大文字小文字を区別する
        ds.CaseSensitive = True
        ' The dataset is returned empty, with in-memory string comparisons set to be
        ' case-sensitive.
        Return ds

    End Function

#End Region


#Region " Insert用メソッド "

    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)Insert</summary>
    ''' <param name="ds">資材出納_仕訳辞書データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_仕訳辞書(M_ZaiShiwakeJisho) Insert通知受信後、データベース書込み状況のチェックに使用します)</param>
    ''' <returns>登録件数</returns>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                   Optional ByVal con As SqlConnection = Nothing, _
                   Optional ByVal trans As SqlTransaction = Nothing, _
                   Optional ByVal DataVersion As Integer = 0, _
                   Optional ByVal UserID As String = "" _
                   ) As Integer Implements ZaiDacInterface.InsertInfo

        ' Passes everything to the base's InsertInfoBulkCopy and returns its count.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region " Update用メソッド "

    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)を更新する</summary>
    ''' <param name="ds">資材出納_仕訳辞書データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID(資材出納_仕訳辞書(M_ZaiShiwakeJisho) Update通知受信後、データベース書込み状況のチェックに使用します)</param>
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
        ' A pure pass-through to the base update, with no extra handling here.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region " Delete用メソッド "

    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)を削除する</summary>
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

        ' Removes every dictionary row under the pair, across all EntryStyleKbn and JishoID
        ' values; DeleteInfo("J1", 7) empties the dictionary for J1/7.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Hand-written DELETE; the fragments' trailing spaces separate the clauses.
        str += "DELETE FROM M_ZaiShiwakeJisho "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        str += "(NaibuID = @NaibuID)"


        ' These names must stay identical to the placeholders in the DELETE text.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)

        ' As elsewhere, trans reaches ExecDelete only when con is supplied.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function

    ''' <summary>資材出納_仕訳辞書(M_ZaiShiwakeJisho)を削除する</summary>
    ''' <param name="JimushoID">事務所ID(PK)</param>
    ''' <param name="NaibuID">内部ID(PK)</param>
    ''' <param name="EntryStyleKbn">入力形態(PK)</param>
    ''' <param name="JishoID">辞書ID(PK)</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal EntryStyleKbn As Integer, ByVal JishoID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0 _
    ) As Integer

        ' Full-key delete: only the row matching all four values is removed, and the rest of the
        ' pair's dictionary stays.
        Dim Param As New DacBase.ParameterCollection
        Dim str As String = ""
        ' Unlike the other four-column deletes in this set, every fragment here ends with a space,
        ' so no clause depends on a parenthesis to separate it from the next.
        str += "DELETE FROM M_ZaiShiwakeJisho "
        str += "WHERE (JimushoID = @JimushoID) "
        str += "AND "
        str += "(NaibuID = @NaibuID) "
        str += "AND "
        str += "(EntryStyleKbn = @EntryStyleKbn) "
        str += "AND "
        str += "(JishoID = @JishoID)"

        ' Four parameters for the four placeholders; for example, ("J1", 7, 2, 15) deletes only
        ' EntryStyleKbn 2, JishoID 15.
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", NaibuID)
        Param.Add("@EntryStyleKbn", EntryStyleKbn)
        Param.Add("@JishoID", JishoID)


        ' Same connection choice as every other method in the class.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(str, Param, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, str, Param, DataVersion)
        End If

    End Function

#End Region

End Class
