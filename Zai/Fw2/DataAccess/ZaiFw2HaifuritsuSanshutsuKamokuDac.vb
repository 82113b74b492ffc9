' Reads and deletes rows of M_ZaiHaifuritsuSanshutsuKamoku for one office ID and internal ID,
' adding Fw2 queries to the inherited data access class. Each public method builds its SQL and a
' DacBase.ParameterCollection, then calls the inherited ExecSelect or ExecDelete. It picks the
' overload by whether a connection was passed, so a caller can run the work inside its own
' connection and transaction. The select hands GetHaifuritsuSanshutsuKamokuData to ExecSelect as
' the source of the typed DataSet that holds the result.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' ZaiFw2HaifuritsuSanshutsuKamokuDac
''' </summary>
<ClassVersion("11.0.0")> _
Public Class ZaiFw2HaifuritsuSanshutsuKamokuDac
  Inherits Zai.Fw.DataAccess.ZaiHaifuritsuSanshutsuKamokuDac

#Region "取得クエリー"

  ''' <summary>
  ''' 仕訳定義内訳Fw2(科目)に紐付く配賦対象収支科目明細情報へ
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <returns>データセット</returns>
  Public Function SelectInfoFw2WithKamokuCode(ByVal jimushoID As String _
                                         , ByVal naibuID As Integer _
                                         , Optional ByVal con As SqlConnection = Nothing _
                                         , Optional ByVal trans As SqlTransaction = Nothing _
                                         , Optional ByVal dataVersion As Integer = 0) As DataSet

    ' The LEFT OUTER JOIN to M_ZaiKanjoKamoku serves only the ORDER BY, because every selected
    ' column comes from the allocation table. A row whose SanshutsuKamokuNaibuID has no matching
    ' account is still returned, with a NULL sort key that SQL Server places first in ascending
    ' order.
    Dim exeStr As String

    ' パラメータ追加
    Dim parameterCollection As New DacBase.ParameterCollection
    ' Only the office ID and internal ID filter the rows; department and account IDs are returned,
    ' not matched.
    parameterCollection.Add("@jimushoID", jimushoID)
    parameterCollection.Add("@naibuID", naibuID)

    'SQL文
    exeStr = "SELECT SanshutsuKamoku.JimushoID, SanshutsuKamoku.NaibuID, SanshutsuKamoku.BumonNaibuID " _
           & "    , SanshutsuKamoku.KamokuNaibuID, SanshutsuKamoku.SanshutsuKamokuNaibuID, SanshutsuKamoku.RowVersion " _
           & "    , SanshutsuKamoku.LastUpdateUserID, SanshutsuKamoku.LastUpdateTime  " _
           & "FROM M_ZaiHaifuritsuSanshutsuKamoku AS SanshutsuKamoku " _
           & "LEFT OUTER JOIN M_ZaiKanjoKamoku AS Kamoku " _
           & "   ON SanshutsuKamoku.JimushoID = Kamoku.JimushoID AND SanshutsuKamoku.NaibuID = Kamoku.NaibuID  " _
           & " AND SanshutsuKamoku.SanshutsuKamokuNaibuID = Kamoku.KamokuNaibuID " _
           & "WHERE SanshutsuKamoku.JimushoID = @jimushoID AND SanshutsuKamoku.NaibuID = @naibuID " _
           & "ORDER BY Kamoku.KamokuCodeChar"

    '接続がないもしくはトランザクションがない場合
    If con Is Nothing Then

      'パラメータSET
      'SELECT実行
      Return ExecSelect(exeStr, parameterCollection, AddressOf GetHaifuritsuSanshutsuKamokuData _
                        , dataVersion)
    Else

      'パラメータSET
      'SELECT実行
      Return ExecSelect(con, trans, exeStr, parameterCollection, AddressOf GetHaifuritsuSanshutsuKamokuData _
                        , dataVersion)
    End If


  End Function

#End Region

#Region ""

  ''' <summary>
  ''' 仕訳定義内訳Fw2(部門)に紐付く配賦対象収支科目明細情報を削除 
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="bumonNaibuID">部門内部ID</param>
  ''' <param name="con">コネクション</param>
  ''' <param name="trans">トランザクション</param>
  Public Function DeleteInfoFw2BumonNaibuID(ByVal jimushoID As String _
                                          , ByVal naibuID As Integer _
                                          , ByVal bumonNaibuID As Integer _
                                          , Optional ByVal con As SqlConnection = Nothing _
                                          , Optional ByVal trans As SqlTransaction = Nothing _
                                          , Optional ByVal dataVersion As Integer = 0) As Integer

    ' Removes every allocation row of one department under the given office and internal ID. The
    ' ExecDelete result is passed straight back, and the overload is chosen solely by whether con
    ' is Nothing, with trans used only in the connection-bound call.
    Dim exeStr As String = "DELETE FROM M_ZaiHaifuritsuSanshutsuKamoku " _
                         & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID = @BumonNaibuID"
    ' パラメータ追加
    Dim parameterCollection As New DacBase.ParameterCollection
    parameterCollection.Add("@jimushoID", jimushoID)
    parameterCollection.Add("@naibuID", naibuID)
    parameterCollection.Add("@BumonNaibuID", bumonNaibuID)

    ' 接続がない場合
    If con Is Nothing Then
      Return ExecDelete(exeStr, parameterCollection, dataVersion)
    Else
      '接続がある場合
      'SQL実行
      Return ExecDelete(con, trans, exeStr, parameterCollection, dataVersion)
    End If

  End Function

  ''' <summary>
  ''' 仕訳定義内訳Fw2(部門・一括設定)に紐付く配賦対象収支科目明細情報を削除 
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="bumonNaibuIDList">部門内部ID</param>
  ''' <param name="con">コネクション</param>
  ''' <param name="trans">トランザクション</param>
  Public Function DeleteInfoFw2BumonNaibuIDIkkatsu(ByVal jimushoID As String _
                                          , ByVal naibuID As Integer _
                                          , ByVal bumonNaibuIDList As List(Of String) _
                                          , Optional ByVal con As SqlConnection = Nothing _
                                          , Optional ByVal trans As SqlTransaction = Nothing _
                                          , Optional ByVal dataVersion As Integer = 0) As Integer

    ' 部門内部IDのパラメータ名
    Dim bumonParamNames As New List(Of String)
    ' Builds one placeholder name per list entry, numbered by position, so each ID travels as its
    ' own parameter instead of being pasted into the SQL text. For example, three IDs give
    ' @BumonNaibuID0, @BumonNaibuID1 and @BumonNaibuID2.
    For idx As Integer = 0 To bumonNaibuIDList.Count - 1
      bumonParamNames.Add("@BumonNaibuID" & idx.ToString())
    Next

    ' The names are comma-joined into the IN list, so the three-ID example yields "BumonNaibuID
    ' IN(@BumonNaibuID0,@BumonNaibuID1,@BumonNaibuID2)". A duplicate ID just repeats a value and
    ' deletes nothing extra.
    Dim exeStr As String = "DELETE FROM M_ZaiHaifuritsuSanshutsuKamoku " _
                         & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND " _
                         & String.Format("BumonNaibuID IN({0})", String.Join(",", bumonParamNames.ToArray()))
    ' パラメータ追加
    Dim parameterCollection As New DacBase.ParameterCollection
    parameterCollection.Add("@jimushoID", jimushoID)
    parameterCollection.Add("@naibuID", naibuID)
    ' Values are bound in the same order the names were built, so bumonParamNames(idx) always
    ' pairs with bumonNaibuIDList(idx). The IDs are bound as the strings held in the list.
    For idx As Integer = 0 To bumonNaibuIDList.Count - 1
      parameterCollection.Add(bumonParamNames(idx), bumonNaibuIDList(idx))
    Next

    ' 接続がない場合
    If con Is Nothing Then
      Return ExecDelete(exeStr, parameterCollection, dataVersion)
    Else
      '接続がある場合
      'SQL実行
      Return ExecDelete(con, trans, exeStr, parameterCollection, dataVersion)
    End If

  End Function

#End Region

#Region "ゲットデータ"
  ''' <summary>
  ''' Supplies the empty typed ZaiHaifuritsuSanshutsuKamokuData that ExecSelect receives through
  ''' AddressOf. CaseSensitive = True makes string comparisons inside the DataSet, such as Select
  ''' filters and unique constraints, respect letter case.
  ''' </summary>
  Private Function GetHaifuritsuSanshutsuKamokuData() As DataSet

    Dim dt As New ZaiHaifuritsuSanshutsuKamokuData
    dt.CaseSensitive = True
    Return dt
  End Function

#End Region

End Class
