' Writes a user's edits to a ZaiCFChoseiKamokuData dataset back to the database and supplies the
' read-only datasets the same screen needs. SetData opens one connection and one transaction,
' handles deleted rows first, then added rows, then modified rows, and commits only after every
' DAC call has returned; on any exception it rolls back and rethrows. Every Get method builds a
' new DAC and returns its result, keyed by the user context's JimushoID and Komonsaki.NaibuID,
' except GetkbnNameInfo, which passes only JimushoID. The Get methods share no state with each
' other or with SetData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
''' <summary>
''' 調整科目設定処理ロジッククラス
''' </summary>
''' <remarks>調整科目設定処理を行う
''' <para>作成情報：2015/05/03
''' </para></remarks>
Public Class ZaiCfChoseiKamokuInputLogic
  Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "コンストラクタ"

#End Region

#Region "データを保存する"
  ''' <summary>
  ''' データを保存する
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <param name="choseiKamokuData">調整科目データセット</param>
  ''' <remarks></remarks>
  Public Sub SetData(ByVal userContext As UserContextData _
                     , ByVal choseiKamokuData As ZaiCFChoseiKamokuData)
    Const W_METHOD_NAME As String = "SetData"

    Dim W_jimushoID As String = userContext.JimushoID
    Dim W_komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
    Dim W_userID As String = userContext.User.UserID
    ' The deletes and updates below take this local copy of the subsystem version, while the
    ' insert loop reads userContext.SubSystemVersion directly.
    Dim W_subSystemVersion As Integer = userContext.SubSystemVersion

    '調整科目 DAC
    Dim W_ChoseiKamokuDac As New ZaiCfCfChoseiKamokuDac
    '調整科目 引当を行う内容設定 DAC
    Dim W_ChoseiKamokuInyoSetteiDac As New ZaiCfCfChoseiKamokuInyoSetteiDac


    '接続をオープンする
    Using W_Connection As SqlClient.SqlConnection = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
      ' The connection must be open before BeginTransaction can be called on it.
      W_Connection.Open()

      ' Every DAC call below receives this connection and transaction, so the deletes, inserts and
      ' updates are committed or rolled back as one unit.
      Dim W_Transaction As SqlClient.SqlTransaction = W_Connection.BeginTransaction
      ' The order is fixed: all deletions run before any insert, and all inserts run before any
      ' update, inside the same transaction.
      Try

        '削除処理
        If choseiKamokuData.HasChanges(DataRowState.Deleted) Then
          ' The fields of a deleted row can only be read through its Original version, so the rows
          ' are enumerated with DataViewRowState.OriginalRows and the keys are read with
          ' DataRowVersion.Original. Each deleted row removes its ChoseiKamoku record and then
          ' every InyoSettei record that has the same ChoseiInputKbn and ChoseiKamokuNaibuID.
          For Each W_choseiKamoku As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow In CType(choseiKamokuData.GetChanges(DataRowState.Deleted), ZaiCFChoseiKamokuData).M_ZaiCFChoseiKamoku.Select("", "", DataViewRowState.OriginalRows)

            ' 調整科目を削除する
            W_ChoseiKamokuDac.DeleteInfoCfInputKbnAndKamokuNaibuID(userContext.JimushoID _
                                      , userContext.Komonsaki.NaibuID _
                                      , NullReplace.NStr(W_choseiKamoku("ChoseiInputKbn", DataRowVersion.Original)) _
                                      , NullReplace.NInt(W_choseiKamoku("ChoseiKamokuNaibuID", DataRowVersion.Original)) _
                                      , W_Connection _
                                      , W_Transaction _
                                      , W_subSystemVersion)

            '調整科目を参照する勘定科目の内容を削除する
            W_ChoseiKamokuInyoSetteiDac.DeleteInfoCfInputKbnAndKamokuNaibuID(userContext.JimushoID _
                                      , userContext.Komonsaki.NaibuID _
                                      , NullReplace.NStr(W_choseiKamoku("ChoseiInputKbn", DataRowVersion.Original)) _
                                      , NullReplace.NInt(W_choseiKamoku("ChoseiKamokuNaibuID", DataRowVersion.Original)) _
                                      , W_Connection, W_Transaction _
                                      , W_subSystemVersion)
          Next
        End If

        '追加処理
        If choseiKamokuData.HasChanges(DataRowState.Added) Then
          ' Added rows are passed whole to the insert together with the user ID. No InyoSettei
          ' records are created here.
          For Each W_choseiKamoku As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow In CType(choseiKamokuData.GetChanges(DataRowState.Added), ZaiCFChoseiKamokuData).M_ZaiCFChoseiKamoku.Select()
            W_ChoseiKamokuDac.InsertInfoCfKamokuRow(userContext.JimushoID _
                                  , userContext.Komonsaki.NaibuID _
                                  , W_choseiKamoku _
                                  , W_Connection, W_Transaction _
                                  , userContext.SubSystemVersion _
                                  , userContext.User.UserID)
          Next
        End If

        '更新処理
        If choseiKamokuData.HasChanges(DataRowState.Modified) Then
          ' Each modified row is checked by comparing its original and current ChoseiKamokuKbn. If
          ' they are the same, for example "1" and "1", the row is updated as edited. If they
          ' differ, for example "1" and "2", the else branch zeroes Kingaku, updates the row and
          ' removes its InyoSettei records.
          For Each W_choseiKamoku As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow In CType(choseiKamokuData.GetChanges(DataRowState.Modified), ZaiCFChoseiKamokuData).M_ZaiCFChoseiKamoku.Select()

            '調整科目区分が変更されていない場合は更新、変更された場合は金額を0で更新し引当相手先内容を削除する
            If NullReplace.NStr(W_choseiKamoku("ChoseiKamokuKbn", DataRowVersion.Original)).Equals(NullReplace.NStr(W_choseiKamoku("ChoseiKamokuKbn", DataRowVersion.Current))) Then
              '同じ調整科目の場合は、更新
              W_ChoseiKamokuDac.UpdateInfoCfKamokuRow(userContext.JimushoID _
                                      , userContext.Komonsaki.NaibuID _
                                      , W_choseiKamoku _
                                      , W_Connection _
                                      , W_Transaction _
                                      , W_subSystemVersion _
                                      , userContext.User.UserID)
            Else
              '違う調整科目の場合は、金額を0で更新を行なう

              '            ===== ↓***** 1.2.5 ADD STA *****↓
              W_choseiKamoku.Kingaku = 0
              ' Kingaku was set to 0 just above, so the stored amount becomes 0. The row belongs
              ' to the copy made by GetChanges, so the caller's dataset keeps its own Kingaku
              ' value. The delete that follows uses the row's current ChoseiInputKbn and
              ' ChoseiKamokuNaibuID.
              W_ChoseiKamokuDac.UpdateInfoCfKamokuRow(userContext.JimushoID _
                        , userContext.Komonsaki.NaibuID _
                        , W_choseiKamoku _
                        , W_Connection _
                        , W_Transaction _
                        , W_subSystemVersion _
                        , userContext.User.UserID)

              '引当相手先内容を削除する
              W_ChoseiKamokuInyoSetteiDac.DeleteInfoCfInputKbnAndKamokuNaibuID(userContext.JimushoID _
                                 , userContext.Komonsaki.NaibuID _
                                 , W_choseiKamoku.ChoseiInputKbn _
                                 , W_choseiKamoku.ChoseiKamokuNaibuID _
                                 , W_Connection, W_Transaction _
                                 , W_subSystemVersion)

            End If
            '            ===== ↑***** 1.2.5 ADD END *****↑
          Next
        End If

        'コミット
        W_Transaction.Commit()

      Catch ex As Exception
        ' Undoes every statement this call has already run on the transaction, including deletes
        ' from the earlier loops.
        W_Transaction.Rollback()
        ' A bare Throw rethrows the same exception with its original stack trace, so the caller
        ' sees the DAC failure itself.
        Throw
      Finally
        ' The Finally block runs after both commit and rollback. The Using block then disposes the
        ' connection as well.
        If W_Connection IsNot Nothing Then
          W_Connection.Close()
        End If
      End Try

    End Using

  End Sub
#End Region

#Region "調整科目データセットの取得"
  ''' <summary>
  ''' データを取得する
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <remarks></remarks>
  Public Function GetDataChoseiKamoku(ByVal userContext As UserContextData) As ZaiCFChoseiKamokuData
    Const W_METHOD_NAME As String = "GetDataChoseiKamoku"
    Dim W_dac As New ZaiCFChoseiKamokuDac
    ' Returns the same dataset type that SetData accepts, read through ZaiCFChoseiKamokuDac, which
    ' is a different class from the ZaiCfCfChoseiKamokuDac that SetData writes with.
    Return W_dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

  End Function

#End Region

#Region "科目マスタデータセットの取得"
  ''' <summary>
  ''' 科目マスタ(経常)を取得する
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <remarks></remarks>
  Public Function GetDataCFKanjoKamoku(ByVal userContext As UserContextData) As ZaiCFKanjoKamokuData
    Const W_METHOD_NAME As String = "GetDataCFKanjoKamoku"
    Dim W_dac As New ZaiCFKanjoKamokuDac
    ' Returns the ZaiCFKanjoKamokuDac result for this JimushoID and Komonsaki.NaibuID, with no
    ' filtering or change here.
    Return W_dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

  End Function

  ''' <summary>
  ''' 科目マスタ(補助)を取得する
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <remarks></remarks>
  Public Function GetDataCFHojoKamoku(ByVal userContext As UserContextData) As ZaiCFHojoKamokuData
    Const W_METHOD_NAME As String = "GetDataCFHojoKamoku"
    Dim W_dac As New ZaiCFHojoKamokuDac
    ' Returns the ZaiCFHojoKamokuDac result for the same two keys as the other master reads.
    Return W_dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

  End Function

  ''' <summary>
  ''' 科目マスタ(集計)を取得する
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <remarks></remarks>
  Public Function GetDataGokeiKamoku(ByVal userContext As UserContextData) As ZaiGokeiKamokuData
    Const W_METHOD_NAME As String = "GetDataGokeiKamoku"
    Dim W_dac As New ZaiGokeiKamokuDac
    ' Reads through ZaiGokeiKamokuDac from the Zai.Fw layer, not a Cf-specific DAC, with the same
    ' two keys.
    Return W_dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

  End Function
#End Region

#Region "科目 引当を行う内容 の取得"
  ''' <summary>
  ''' 科目 引当を行う内容 の取得
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <remarks></remarks>
  Public Function GetDataKamokuInyoSettei(ByVal userContext As UserContextData) As ZaiCFKamokuInyoSetteiData
    Const W_METHOD_NAME As String = "GetDataKamokuInyoSettei"
    Dim W_dac As New ZaiCFKamokuInyoSetteiDac
    ' Reads through ZaiCFKamokuInyoSetteiDac. The writes in SetData go to
    ' ZaiCfCfChoseiKamokuInyoSetteiDac, a different class.
    Return W_dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

  End Function
#End Region

#Region "調整科目 引当を行う内容 の取得"
  ''' <summary>
  ''' 調整科目 引当を行う内容 の取得
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <remarks></remarks>
  Public Function GetDataChoseiKamokuInyoSettei(ByVal userContext As UserContextData) As ZaiCFChoseiKamokuInyoSetteiData
    Const W_METHOD_NAME As String = "GetDataChoseiKamokuInyoSettei"
    Dim W_dac As New ZaiCFChoseiKamokuInyoSetteiDac
    ' Returns the ZaiCFChoseiKamokuInyoSetteiData dataset, keyed by JimushoID and
    ' Komonsaki.NaibuID only, so it is not narrowed to a single ChoseiKamoku row.
    Return W_dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

  End Function
#End Region

#Region "調整入力区分名称 の取得"
  ''' <summary>
  ''' 調整入力区分名称 の取得
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <remarks></remarks>
  Public Function GetDataChoseiInputKbnNameData(ByVal userContext As UserContextData) As ZaiCFChoseiInputKbnNameData
    Const W_METHOD_NAME As String = "GetDataChoseiInputKbnNameData"

    Dim W_dac As New ZaiCFChoseiInputKbnNameDac

    ' Passes the DAC result back unchanged.
    Return W_dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

  End Function

#End Region

#Region "勘定区分名称の取得"
  ''' <summary>
  ''' 勘定区分名称の取得
  ''' </summary>
  ''' <param name="userContext">ログインユーザー情報</param>
  ''' <remarks>
  ''' <para>作成情報：2014/04/10
  ''' </para></remarks>
  Public Function GetkbnNameInfo(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
    Const W_METHOD_NAME As String = "GetkbnNameInfo"

    Dim W_Dac As New ZaiCfKbnNameInfoDac
    ' Only JimushoID is passed, so the result is not narrowed by Komonsaki. The other logic
    ' class's GetkbnNameInfo passes both keys to a different DAC.
    Dim W_data As ZaiKbnNameInfoData = _
      W_Dac.SelectInfoKbnName25(userContext.JimushoID)

    Return W_data

  End Function
#End Region
End Class
