' Deletes the bulk sub-account settings in M_ZaiHojoNenIkkatsu for one office ID and internal ID.
' It calls the inherited ExecDelete either on its own connection or on the caller's connection and
' transaction, and returns that call's count.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 補助科目一括更新データアクセスクラス(Fw2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiFw2HojoNenIkkatsuDac
  Inherits Zai.Fw.DataAccess.ZaiHojoNenIkkatsuDac


#Region "削除クエリー"
  ''' <summary>
  ''' 補助科目一括設定情報（撮要、部門計上可能区分、仕訳区分）削除。
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="con">コネクション</param>
  ''' <param name="trans">トランザクション</param>
  ''' <returns>削除件数</returns>
  Public Function DeleteInfoFw2kikbn(ByVal jimushoID As String _
                                     , ByVal naibuID As Integer _
                                     , Optional ByVal con As SqlConnection = Nothing _
                                     , Optional ByVal trans As SqlTransaction = Nothing _
                                     , Optional ByVal DataVersion As Integer = 0) As Integer

    Dim exeStr As String

    ' パラメータ追加
    Dim parameterCollection As New DacBase.ParameterCollection

    ' Only the two IDs are bound; the kikbn filter is written into the SQL text.
    parameterCollection.Add("@JimushoID", jimushoID)
    parameterCollection.Add("@NaibuID", naibuID)

    Dim retValue As Integer = 0

    '接続がないもしくはトランザクションがない場合
    If con Is Nothing Then

      'SQL文
      exeStr = "DELETE FROM M_ZaiHojoNenIkkatsu " & _
               "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID " & _
               "AND (kikbn = 0 OR kikbn = 1)"

      ' Only rows with kikbn 0 or 1 are removed, so rows with any other kikbn or with NULL remain.
      ' Both branches pass a data version of 0 to ExecDelete.
      retValue = ExecDelete(exeStr, parameterCollection, 0)

    Else

      'SQL文
      exeStr = "DELETE FROM M_ZaiHojoNenIkkatsu " & _
               "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID " & _
               "AND (kikbn = 0 OR kikbn = 1)"

      retValue = ExecDelete(con, trans, exeStr, parameterCollection, 0)

    End If

    Return retValue

  End Function


#End Region

End Class
