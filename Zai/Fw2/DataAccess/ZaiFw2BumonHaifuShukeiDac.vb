' Reads and deletes rows of the department allocation-aggregation table M_ZaiBumonHaifuShukei, and
' reads department-info rows from M_CmmZaiKomonsakiBumonInfo that are related to a given
' department. Each row links a department (BumonNaibuID) to a target department
' (HaihusakiBumonNaibuID). The select methods join or sub-query M_CmmZaiKomonsakiBumonInfo to turn
' internal IDs into codes and names. The delete methods remove rows by target or by source
' department, for one ID or for a list built into an IN clause of numbered parameters. Every
' public method scopes its SQL by JimushoID and NaibuID, then uses its own connection or the
' caller's connection and transaction depending on whether con is Nothing. The private factories
' hand ExecSelect a typed DataSet with case-sensitive string comparison.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' ZaiBumonHaifuShukei刪除処理に関するクラスです
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiFw2BumonHaifuShukeiDac
  Inherits ZaiBumonHaifuShukeiDac

#Region "配賦集計先部門一覧の出力区分による部門データを取得"
  ''' <summary>
  ''' 配賦集計先部門一覧の出力区分による部門データを取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキストデータ</param>
  ''' <param name="outPutChouhyouKbn">出力対象データ</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  Public Function SelectInfoFw2BmHaifuShukeiOutputJoin(ByVal userContext As UserContextData, ByVal outPutChouhyouKbn As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Int32 = 0) As DataSet

    ' Joins each allocation row to department info twice: once on BumonNaibuID for the Oya columns
    ' and once on HaihusakiBumonNaibuID for the Ko columns. Because both are inner joins, a row is
    ' dropped if either department has no info row. Sorting by parent code and then child code
    ' keeps each parent's targets together. For example, pairs (B10→B21), (B10→B20) and (B05→B30)
    ' come back as B05/B30, B10/B20, B10/B21.
    Dim query As String = "SELECT " & _
      "Bumoninfo1.BumonCode As OyaBumonCode, Bumoninfo1.BumonName As OyaBumonName, Bumoninfo1.Furigana As Furigana, Bumoninfo2.BumonCode As KoBumonCode, Bumoninfo2.BumonName As KoBumonName " & _
      "FROM M_ZaiBumonHaifuShukei As HaifuShukei " & _
      "Inner Join M_CmmZaiKomonsakiBumonInfo As Bumoninfo1 " & _
      "ON HaifuShukei.JimushoID = Bumoninfo1.JimushoID " & _
      "And HaifuShukei.NaibuID = Bumoninfo1.NaibuID " & _
      "And HaifuShukei.BumonNaibuID = Bumoninfo1.BumonNaibuID " & _
      "Inner Join M_CmmZaiKomonsakiBumonInfo As Bumoninfo2 " & _
      "ON HaifuShukei.JimushoID = Bumoninfo2.JimushoID " & _
      "And HaifuShukei.NaibuID = Bumoninfo2.NaibuID " & _
     "And HaifuShukei.HaihusakiBumonNaibuID = Bumoninfo2.BumonNaibuID " & _
      "WHERE HaifuShukei.JimushoID = @jimushoID " & _
      "AND HaifuShukei.NaibuID = @naibuID " & _
     "AND HaifuShukei.KyotsuhiBumon = @outPutChouhyouKbn " & _
     "ORDER BY Bumoninfo1.BumonCode ASC, Bumoninfo2.BumonCode ASC"
    Dim param As New DacBase.ParameterCollection
    ' The office and internal IDs come from the user context, not from arguments as in the other
    ' methods of this class.
    param.Add("@jimushoID", userContext.JimushoID)
    param.Add("@naibuID", userContext.Komonsaki.NaibuID)
    ' The integer output kind is compared directly with the KyotsuhiBumon column, so only rows
    ' with that value are listed.
    param.Add("@outPutChouhyouKbn", outPutChouhyouKbn)

    If con Is Nothing Then
      ' With no connection supplied, the overload without a connection runs the query.
      ' GetBmHaifuShukeiOutputData supplies the DataSet the results go into.
      Return ExecSelect(query, param, AddressOf GetBmHaifuShukeiOutputData, DataVersion)
    Else
      ' The caller's connection and transaction are passed through, so the read can run inside the
      ' caller's transaction.
      Return ExecSelect(con, trans, query, param, AddressOf GetBmHaifuShukeiOutputData, DataVersion)
    End If

  End Function
  ''' <summary>
  '''「配賦集計先部門一覧」出力データのデータセットを取得
  ''' </summary>
  ''' <returns></returns>
  Private Function GetBmHaifuShukeiOutputData() As DataSet
    ' A new instance is created on every call, so each query result gets its own DataSet.
    Dim MyDataSet As New CZaiBumonHaifuShukeiOutputData
    ' String comparisons inside the DataSet, such as in Select filters and sorting, then
    ' distinguish upper and lower case.
    MyDataSet.CaseSensitive = True

    GetBmHaifuShukeiOutputData = MyDataSet

  End Function

#End Region

#Region "配賦集計設定情報取得（部門コード入力用）"
  ''' <summary>
  ''' 配賦集計設定情報取得する（部門コード入力用）
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <param name="dataVersion">データバージョン</param>
  ''' <remarks>
  ''' </remarks>
  Public Function SelectInfoFw2WithBumonCode(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As DataSet
    ' The correlated sub-query returns the code of the target department (HaihusakiBumonNaibuID),
    ' not of the source department, under the alias BumonCode. Unlike an inner join, it keeps the
    ' allocation row and yields NULL when no matching department row exists.
    Dim sql As String = "SELECT JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, KyotsuhiBumon, RowVersion, LastUpdateUserID, LastUpdateTime, " & _
                        "(SELECT BumonCode " & _
                        " FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = M_ZaiBumonHaifuShukei.JimushoID " & _
                        " AND NaibuID = M_ZaiBumonHaifuShukei.NaibuID " & _
                        " AND BumonNaibuID = M_ZaiBumonHaifuShukei.HaihusakiBumonNaibuID ) AS BumonCode " & _
                        "FROM M_ZaiBumonHaifuShukei WHERE JimushoID = @jimushoID AND NaibuID = @naibuID"
    'パラメータコレクションに値を追加
    Dim param As New DacBase.ParameterCollection
    param.Add("@jimushoID", jimushoID)
    param.Add("@naibuID", naibuID)

    If con Is Nothing Then
      ' Both this method and SelectInfoFw2KyotsuhiBumon fill the same ZaiBumonHaifuShukeiData
      ' shape through GetZaiBumonHaifuShukeiData.
      Return ExecSelect(sql, param, AddressOf GetZaiBumonHaifuShukeiData, dataVersion)
    Else
      Return ExecSelect(con, trans, sql, param, AddressOf GetZaiBumonHaifuShukeiData, dataVersion)
    End If
  End Function
#End Region

#Region "配賦集計設定情報取得（共通費部門チェックは、INサブクエリを投げる）"
  ''' <summary>
  ''' 配賦集計設定情報取得する（共通費部門チェック）
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="kyotsuhiBumon">共通費部門</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <param name="dataVersion">データバージョン</param>
  ''' <remarks>
  ''' </remarks>
  Public Function SelectInfoFw2KyotsuhiBumon(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal kyotsuhiBumon As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As DataSet
      ' Only allocation rows whose KyotsuhiBumon equals the passed string exactly are returned.
      ' The same columns are selected as in SelectInfoFw2WithBumonCode, minus the looked-up
      ' BumonCode.
      Dim sql As String = "SELECT JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, KyotsuhiBumon, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                          "FROM M_ZaiBumonHaifuShukei WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND KyotsuhiBumon = @kyotsuhiBumon"

      'パラメータコレクションに値を追加
      Dim param As New DacBase.ParameterCollection
      param.Add("@jimushoID", jimushoID)
      param.Add("@naibuID", naibuID)
      param.Add("@kyotsuhiBumon", kyotsuhiBumon)

      If con Is Nothing Then
          Return ExecSelect(sql, param, AddressOf GetZaiBumonHaifuShukeiData, dataVersion)
      Else
          Return ExecSelect(con, trans, sql, param, AddressOf GetZaiBumonHaifuShukeiData, dataVersion)
      End If
  End Function
#End Region

#Region "レコード削除（配賦先部門内部ID指定)"
  ''' <summary>
  ''' 配賦集計設定情報を削除する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="haifusakiBumonNaibuID">配賦先部門内部ID</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <remarks>
  ''' </remarks>
  Public Function DeleteInfoFw2HaifusakiBumonNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal haifusakiBumonNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As Integer
      ' Removes every row that points at the given target department, whatever its source
      ' department is. The method returns whatever ExecDelete returns.
      Dim sql As String = "DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND haihusakiBumonNaibuID = @haifusakiBumonNaibuID"

      'パラメータコレクションに値を追加
      Dim param As New DacBase.ParameterCollection
      param.Add("@jimushoID", jimushoID)
      param.Add("@naibuID", naibuID)
      param.Add("@haifusakiBumonNaibuID", haifusakiBumonNaibuID)

      If con Is Nothing Then
          Return MyBase.ExecDelete(sql, param, dataVersion)
      Else
          Return MyBase.ExecDelete(con, trans, sql, param, dataVersion)
      End If
  End Function
#End Region

#Region "レコード一括削除（配賦先部門内部ID）"
  ''' <summary>
  ''' 配賦集計設定情報を一括削除する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="arrHaifusakiBumonNaibuIDList">配賦先部門内部IDリスト</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <remarks>
  ''' </remarks>
  Public Function DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal arrHaifusakiBumonNaibuIDList As List(Of String), Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As Integer
      '発行するクエリ
      Dim sql As String = ""

      'パラメータコレクション
      Dim param As DacBase.ParameterCollection

      'IN句のパラメータ名
      Dim inParamNames As New List(Of String)
      ' Builds one numbered parameter name per list entry. For three IDs the condition becomes
      ' HaihusakiBumonNaibuID
      ' IN(@haifusakiBumonNaibuID0,@haifusakiBumonNaibuID1,@haifusakiBumonNaibuID2). The list
      ' needs at least one entry: an empty list leaves nothing inside IN().
      For i As Integer = 0 To arrHaifusakiBumonNaibuIDList.Count - 1
          inParamNames.Add("@haifusakiBumonNaibuID" & i.ToString())
      Next

      'クエリの作成
      sql = "DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND " & _
            "" & String.Format("HaihusakiBumonNaibuID IN({0})", String.Join(",", inParamNames.ToArray())) & ""

      'パラメータコレクションに値を追加
      param = New DacBase.ParameterCollection
      param.Add("@jimushoID", jimushoID)
      param.Add("@naibuID", naibuID)
      ' Values are paired with names by index, so name i always carries list entry i. The IDs
      ' reach the statement only as parameter values and are never part of the SQL text.
      For i As Integer = 0 To arrHaifusakiBumonNaibuIDList.Count - 1
          param.Add(inParamNames(i), arrHaifusakiBumonNaibuIDList(i))
      Next

      ' As in the single-ID delete, a supplied connection and transaction are passed straight to
      ' the base ExecDelete.
      If con Is Nothing Then
          Return MyBase.ExecDelete(sql, param, dataVersion)
      Else
          Return MyBase.ExecDelete(con, trans, sql, param, dataVersion)
      End If
  End Function
#End Region

#Region "データセット取得"
  ''' <summary>
  '''「M_ZaiBumonHaifuShukei」テーブルのデータセットを取得
  ''' </summary>
  ''' <returns></returns>
  Private Function GetZaiBumonHaifuShukeiData() As DataSet
      ' A fresh DataSet is made on every call, with case-sensitive string comparison, for the two
      ' allocation-row selects.
      Dim MyDataSet As New ZaiBumonHaifuShukeiData
      MyDataSet.CaseSensitive = True

      GetZaiBumonHaifuShukeiData = MyDataSet
  End Function
#End Region

#Region "一括処理用"
#Region "レコード削除（部門内部ID指定)"
  ''' <summary>
  ''' 配賦集計設定情報を削除する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="bumonNaibuID">部門内部ID</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <remarks>
  ''' </remarks>
  Public Function DeleteInfoFw2BumonNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal bumonNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As Integer

  ' Matches on the source column BumonNaibuID, so every allocation row going out from this
  ' department is removed. DeleteInfoFw2HaifusakiBumonNaibuID removes rows pointing into a
  ' department instead.
  Dim sql As String = "DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID = @BumonNaibuID"
  'パラメータコレクションに値を追加
  Dim param As New DacBase.ParameterCollection
  param.Add("@jimushoID", jimushoID)
  param.Add("@naibuID", naibuID)
  param.Add("@BumonNaibuID", bumonNaibuID)

  If con Is Nothing Then
    Return MyBase.ExecDelete(sql, param, dataVersion)
  Else
    Return MyBase.ExecDelete(con, trans, sql, param, dataVersion)
  End If
End Function
#End Region

  ''' <summary>
  ''' 配賦集計設定情報を一括削除する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="bumonNaibuIDList">部門内部IDリスト</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <remarks>
  ''' </remarks>
  Public Function DeleteInfoFw2BumonNaibuIDIkkatsu(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal bumonNaibuIDList As List(Of String), Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As Integer

      '発行するクエリ
      Dim sql As String = ""

      'パラメータコレクション
      Dim param As DacBase.ParameterCollection

      'IN句のパラメータ名
      Dim inParamNames As New List(Of String)
      ' Uses the same numbered-name scheme as the target-ID batch delete, but on BumonNaibuID.
      ' Three IDs give IN(@bumonNaibuID0,@bumonNaibuID1,@bumonNaibuID2), and an empty list leaves
      ' IN() empty.
      For i As Integer = 0 To bumonNaibuIDList.Count - 1
          inParamNames.Add("@bumonNaibuID" & i.ToString())
      Next

      'クエリの作成
      sql = "DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND " & _
            "" & String.Format("BumonNaibuID IN({0})", String.Join(",", inParamNames.ToArray())) & ""

      'パラメータコレクションに値を追加
      param = New DacBase.ParameterCollection
      param.Add("@jimushoID", jimushoID)
      param.Add("@naibuID", naibuID)
      ' Each list string is bound by index to its generated name.
      For i As Integer = 0 To bumonNaibuIDList.Count - 1
          param.Add(inParamNames(i), bumonNaibuIDList(i))
      Next

      If con Is Nothing Then
          Return MyBase.ExecDelete(sql, param, dataVersion)
      Else
          Return MyBase.ExecDelete(con, trans, sql, param, dataVersion)
      End If
  End Function
#End Region

#Region "共通費部門選択時のソート"
  ''' <summary>
  ''' 共通費部門選択時のソート
  ''' </summary>
  ''' <param name="naibuID"></param>
  ''' <param name="jimushoID"></param>
  ''' <param name="bumonNaibuID"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="dataVersion"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function SelectInfoFw2KyotsuhiBumonSort(ByVal naibuID As Integer, ByVal jimushoID As String, ByVal bumonNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As DataSet
      ' Self-join. B is the single department row for @BumonNaibuID, and A is every department in
      ' the same office and internal ID whose KyotsuhiBumon equals B's. For example, if B has
      ' KyotsuhiBumon '1', all departments with '1' are returned, B included, ordered by
      ' SortNumber. An unknown bumonNaibuID yields no rows.
      Dim param As New DacBase.ParameterCollection
      Dim sql As New StringBuilder
      sql.Append("SELECT ")
      sql.Append("	A.JimushoID, ")
      sql.Append("	A.NaibuID, ")
      sql.Append("	A.BumonNaibuID, ")
      sql.Append("	A.SortNumber, ")
      sql.Append("	A.BumonCode, ")
      sql.Append("	A.BumonName, ")
      sql.Append("	A.Furigana, ")
      sql.Append("	A.ParentBumonNaibuID, ")
      sql.Append("	A.BumonLevel, ")
      sql.Append("	A.KyotsuhiBumon, ")
      sql.Append("	A.HaifuGakuKbn, ")
      sql.Append("	A.JigyoKbn, ")
      sql.Append("	A.RowVersion, ")
      sql.Append("	A.LastUpdateUserID, ")
      sql.Append("	A.LastUpdateTime ")
      sql.Append("FROM ")
      sql.Append("	M_CmmZaiKomonsakiBumonInfo A ")
      sql.Append("INNER JOIN ")
      sql.Append("	M_CmmZaiKomonsakiBumonInfo B ON ")
      sql.Append("	A.JimushoID = B.JimushoID AND ")
      sql.Append("	A.NaibuID = B.NaibuID AND  ")
      sql.Append("	B.BumonNaibuID = @BumonNaibuID AND ")
      sql.Append("	A.KyotsuhiBumon = B.KyotsuhiBumon ")
      sql.Append("WHERE ")
      sql.Append("	A.JimushoID = @JimushoID AND ")
      sql.Append("	A.NaibuID = @NaibuID ")
      sql.Append("ORDER BY ")
      sql.Append("	A.SortNumber")

      ' Parameter names here are capitalised to match the @JimushoID and @NaibuID used in the
      ' WHERE clause above.
      param.Add("@BumonNaibuID", bumonNaibuID)
      param.Add("@JimushoID", jimushoID)
      param.Add("@NaibuID", naibuID)

      If con Is Nothing Then

          ' Both department-info selects fill CmmZaiKomonsakiBumonInfoData through
          ' GetKomonsakibumonInfoSet.
          Return ExecSelect(sql.ToString, param, AddressOf GetKomonsakibumonInfoSet, dataVersion)

      Else

          Return ExecSelect(con, trans, sql.ToString, param, AddressOf GetKomonsakibumonInfoSet, dataVersion)

      End If


  End Function
#End Region

#Region "部門配賦集計設定2"
  ''' <summary>
  ''' 部門配賦集計設定2 検索処理
  ''' </summary>
  ''' <param name="naibuID"></param>
  ''' <param name="jimushoID"></param>
  ''' <param name="bumonNaibuID"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="dataVersion"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function SelectInfoFw2BumonHaifuShukei(ByVal naibuID As Integer, ByVal jimushoID As String, ByVal bumonNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As DataSet
      Dim param As New DacBase.ParameterCollection
      Dim sql As New StringBuilder

      ' Returns the department-info rows of every target department that @BumonNaibuID allocates
      ' to, one per allocation row. The query has no ORDER BY, so rows come back in no guaranteed
      ' order.
      sql.Append("SELECT ")
      sql.Append("	A.JimushoID, ")
      sql.Append("	A.NaibuID, ")
      sql.Append("	A.BumonNaibuID, ")
      sql.Append("	A.SortNumber, ")
      sql.Append("	A.BumonCode, ")
      sql.Append("	A.BumonName, ")
      sql.Append("	A.Furigana, ")
      sql.Append("	A.ParentBumonNaibuID, ")
      sql.Append("	A.BumonLevel, ")
      sql.Append("	A.KyotsuhiBumon, ")
      sql.Append("	A.HaifuGakuKbn, ")
      sql.Append("	A.JigyoKbn, ")
      sql.Append("	A.RowVersion, ")
      sql.Append("	A.LastUpdateUserID, ")
      sql.Append("	A.LastUpdateTime ")
      sql.Append("FROM ")
      sql.Append("	M_CmmZaiKomonsakiBumonInfo A ")
      sql.Append("INNER JOIN ")
      sql.Append("	M_ZaiBumonHaifuShukei B ON ")
      sql.Append("	A.JimushoID = B.JimushoID AND ")
      sql.Append("	A.NaibuID = B.NaibuID AND ")
      sql.Append("	A.BumonNaibuID = B.HaihusakiBumonNaibuID AND ")
      sql.Append("	B.BumonNaibuID = @BumonNaibuID ")
      sql.Append("WHERE ")
      sql.Append("	A.JimushoID = @jimushoID AND ")
      sql.Append("	A.NaibuID = @naibuID ")

      param.Add("@BumonNaibuID", bumonNaibuID)
      param.Add("@JimushoID", jimushoID)
      param.Add("@NaibuID", naibuID)

      If con Is Nothing Then

          ' A supplied connection is passed through in the Else branch below, just as in the other
          ' selects.
          Return ExecSelect(sql.ToString, param, AddressOf GetKomonsakibumonInfoSet, dataVersion)

      Else

          Return ExecSelect(con, trans, sql.ToString, param, AddressOf GetKomonsakibumonInfoSet, dataVersion)

      End If
  End Function

#Region "データセット取得"
  ''' <summary>
  '''「M_CmmZaiKomonsakiBumonInfo」テーブルのデータセットを取得
  ''' </summary>
  ''' <returns></returns>
  Private Function GetKomonsakibumonInfoSet() As DataSet
      ' Unlike the other two factories, this one sets case sensitivity on the
      ' M_CmmZaiKomonsakiBumonInfo table, not on the whole DataSet.
      Dim MyDataSet As New CmmZaiKomonsakiBumonInfoData

      ' String comparisons on this table, such as filters, sorting and unique constraints, then
      ' distinguish upper and lower case.
      MyDataSet.M_CmmZaiKomonsakiBumonInfo.CaseSensitive = True

      GetKomonsakibumonInfoSet = MyDataSet
  End Function
#End Region
#End Region
End Class
