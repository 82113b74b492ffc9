' Looks up the highest history management number stored in T_ZaiHistoryTemp for one voucher
' management number, under one office ID and internal ID. It uses the inherited ExecScalar, either
' on its own connection or on the caller's connection and transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 全項目履歴情報一時データアクセスクラス
''' </summary>
Public Class ZaiFw2HistoryTempDac
  Inherits Zai.Fw.DataAccess.ZaiHistoryTempDac

  ''' <summary>
  ''' 伝票管理番号に紐付く履歴管理番号の最大値を取得する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="denpyoKanriNumber">伝票管理番号</param>
  ''' <param name="con">コネクション</param>
  ''' <param name="trans">トランザクション</param>
  ''' <returns>履歴管理番号の最大値</returns>
  Public Function SelectInfoFw2MaxRirekiKanriNumber(ByVal jimushoID As String _
                                                    , ByVal naibuID As Integer _
                                                    , ByVal denpyoKanriNumber As Integer _
                                                    , Optional ByVal con As SqlConnection = Nothing _
                                                    , Optional ByVal trans As SqlTransaction = Nothing _
                                                    , Optional ByVal DataVersion As Integer = 0) As Integer

    ' ISNULL(MAX(...),0) turns the no-rows case into 0. A voucher with history numbers 1, 2 and 3
    ' yields 3, and a voucher with none yields 0. The scalar is then passed through
    ' NullReplace.NInt to reach the Integer return type.
    Dim exeStr As String

    ' パラメータ追加
    Dim parameterCollection As New DacBase.ParameterCollection
    parameterCollection.Add("@JimushoID", jimushoID)
    parameterCollection.Add("@NaibuID", naibuID)
    parameterCollection.Add("@DenpyoKanriNumber", denpyoKanriNumber)

    'SQL文
    exeStr = "SELECT ISNULL(Max(RirekiKanriNumber),0)FROM  T_ZaiHistoryTemp " & _
             "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoKanriNumber = @DenpyoKanriNumber "

    '接続がないもしくはトランザクションがない場合
    If con Is Nothing Then
      Return NullReplace.NInt(MyBase.ExecScalar(exeStr, parameterCollection, DataVersion))
    Else
      Return NullReplace.NInt(MyBase.ExecScalar(con, trans, exeStr, parameterCollection, DataVersion))
    End If

  End Function

End Class
