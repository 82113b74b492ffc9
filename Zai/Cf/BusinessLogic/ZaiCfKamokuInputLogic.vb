' Reads and saves CF kamoku master rows and their list-print settings for the user's jimusho and
' komonsaki, and reads zaiko kubun names and balance counts. The getters pass the IDs from
' UserContextData to a Dac and cast the untyped result to the typed dataset. The two Set methods
' take a typed dataset edited by the caller and write its pending changes in one SQL transaction
' on the "Pap05DB" connection. Deletes run first, then inserts, then updates, and any failure
' rolls back the whole batch.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess

''' <summary>
''' 在庫 科目 入力BusinessLogicクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiCfKamokuInputLogic
    Inherits BusinessLogicBase

#Region "CF科目設定取得(GetCFKamokuInyoSetteiInfo)"
    ''' <summary>
    ''' CF科目一覧表設定取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>CF科目一覧表設定</returns>
    ''' <remarks></remarks>
    Public Function GetCFKamokuInyoSetteiInfo(ByVal userContext As UserContextData) As CZaiCfKamokuInyoSetteiInfoData
        ' Filters by jimusho ID and komonsaki internal ID. The trailing Nothing, Nothing, 0
        ' arguments are passed as they stand, and the Dac result is cast to the typed dataset.
        Dim CfKamokuDac As New ZaiCfCfKamokuInyoSetteiDac
        Dim kamokuSetteiData As CZaiCfKamokuInyoSetteiInfoData = _
            CType(CfKamokuDac.SelectKamokuInyoSetteiInfoData(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CZaiCfKamokuInyoSetteiInfoData)
        Return kamokuSetteiData
    End Function
#End Region

#Region "CF科目取得(GetCFKamoku)"
    ''' <summary>
    ''' CF科目マスタ情報取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>CF科目マスタ情報</returns>
    ''' <remarks></remarks>
    Public Function GetCFKamoku(ByVal userContext As UserContextData) As ZaiCFKamokuData
        ' Same key pattern as GetCFKamokuInyoSetteiInfo, but it reads the kamoku master itself
        ' through ZaiCfCfKamokuDac.
        Dim CfKamokuDac As New ZaiCfCfKamokuDac
        Dim kamokuSetteiData As ZaiCFKamokuData = CType(CfKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFKamokuData)
        Return kamokuSetteiData
    End Function
#End Region

#Region "在庫区分名称情報の取得(GetKbnNameInfo)"
	''' <summary>
	''' 在庫区分名称情報の取得
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <returns>在庫区分名称データセット</returns>
	''' <remarks></remarks>
	Public Function GetKbnNameInfo(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
		' Only the jimusho ID is passed, so the kubun names are not narrowed by komonsaki, unlike
		' the other getters.
		Dim zaiCfCfKbnNameInfoDac As New ZaiCfKbnNameInfoDac
		Return CType(zaiCfCfKbnNameInfoDac.SelectKbnNameInfo(userContext.JimushoID, Nothing, Nothing, 0), ZaiKbnNameInfoData)
	End Function
#End Region

    ''' <summary>
    ''' CF科目マスタの更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="cfKamokuData">更新対象のデータセット</param>
    ''' <remarks></remarks>
    Public Sub SetCfKamokuData(ByVal userContext As UserContextData, ByVal cfKamokuData As ZaiCFKamokuData)
        Dim cfKamokuDac As ZaiCfCfKamokuDac
        Dim SqlConn As SqlClient.SqlConnection = Nothing
        Dim subSystemVersion As Integer
        Dim jimushoID As String = userContext.JimushoID
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim SqlTran As SqlClient.SqlTransaction
        Dim userID As String = userContext.User.UserID
        subSystemVersion = userContext.SubSystemVersion
        cfKamokuDac = New ZaiCfCfKamokuDac
        ' The outer Try only disposes the connection. It also covers a failure in
        ' Connection.Create or Open, when SqlConn may still be Nothing.
        Try
            'データベース接続の生成
            SqlConn = Connection.Create("Pap05DB")
            SqlConn.Open()
            'トランザクション開始
            SqlTran = SqlConn.BeginTransaction
            ' SqlTran is assigned before this Try, so the Catch below always has a transaction to
            ' roll back.
            Try
                Dim cfKamokuRow As ZaiCFKamokuData.M_ZaiCFKamokuRow

                ' Deletes are sent first. For example, if row 5 is deleted and a new row is added
                ' in the same edit, the delete for 5 runs before the insert.
                If (cfKamokuData.HasChanges(DataRowState.Deleted)) Then    ' 削除データを検出した場合
                    Dim cfKamokuDeletedData As ZaiCFKamokuData = CType(cfKamokuData.GetChanges(DataRowState.Deleted), ZaiCFKamokuData)
                    ' A plain Select() returns only current rows and skips deleted ones.
                    ' OriginalRows is needed here, and the ID must be read from
                    ' DataRowVersion.Original, because a deleted row has no Current version to
                    ' read.
                    Dim rows() As DataRow = cfKamokuDeletedData.M_ZaiCFKamoku.Select("", "", DataViewRowState.OriginalRows)
                    For Each row As DataRow In rows
                        cfKamokuRow = CType(row, ZaiCFKamokuData.M_ZaiCFKamokuRow)
                        '削除処理
                        cfKamokuDac.CfKamokuDeleteInfo(userContext, NInt(cfKamokuRow("CFKamokuNaibuID", DataRowVersion.Original)), SqlConn, SqlTran, subSystemVersion, "")
                    Next
                End If

                If (cfKamokuData.HasChanges(DataRowState.Added)) Then      ' 追加データを検出した場合
                    Dim cfKamokuDeletedData As ZaiCFKamokuData = CType(cfKamokuData.GetChanges(DataRowState.Added), ZaiCFKamokuData)
                    ' GetChanges returns a copy that holds only the added rows. The caller's
                    ' dataset keeps its row states, because AcceptChanges is not called here.
                    Dim rows() As DataRow = cfKamokuDeletedData.M_ZaiCFKamoku.Select()
                    For Each row As DataRow In rows
                        cfKamokuRow = CType(row, ZaiCFKamokuData.M_ZaiCFKamokuRow)

                        'CF科目の登録
                        cfKamokuDac.CfKamokuInsertInfo2(cfKamokuRow, userContext, SqlConn, SqlTran, userContext.SubSystemVersion, userContext.User.UserID)
                    Next
                End If

                ' Modified rows are written last, after the deletes and inserts of the same batch.
                If (cfKamokuData.HasChanges(DataRowState.Modified)) Then   ' 更新データを検出した場合
                    Dim cfKamokuModifiedData As ZaiCFKamokuData = CType(cfKamokuData.GetChanges(DataRowState.Modified), ZaiCFKamokuData)
                    Dim rows() As DataRow = cfKamokuModifiedData.M_ZaiCFKamoku.Select()
                    For Each row As DataRow In rows
                        ' The update is sent only when the original and current CFKamokuNaibuID
                        ' match as strings. A row whose ID was edited gets no write at all. For
                        ' example, if it changes from 3 to 4, nothing is sent for it.
                        cfKamokuRow = CType(row, ZaiCFKamokuData.M_ZaiCFKamokuRow)
                        '更新処理
                        If NStr(row("CFKamokuNaibuID", DataRowVersion.Original)).Equals( _
                            NStr(row("CFKamokuNaibuID", DataRowVersion.Current))) Then
                            cfKamokuDac.CfKamokuUpdateInfo(cfKamokuRow, _
                                userContext, _
                                SqlConn, SqlTran, _
                                userContext.SubSystemVersion, _
                                userContext.User.UserID)
                        End If
                    Next
                End If
                ' Commit is reached only if every delete, insert and update above succeeds, so the
                ' batch is all or nothing.
                SqlTran.Commit()
            Catch ex As Exception
                ' Any exception, whether from SQL or a failed cast, undoes the writes already
                ' sent. Throw then rethrows the original exception with its stack.
                SqlTran.Rollback()
                Throw
            Finally
                ' Closing here runs after the commit or rollback has finished, on both the success
                ' and the failure path.
                If Not SqlConn Is Nothing Then
                    SqlConn.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            ' The SqlException is rethrown unchanged, so the only effect of this Catch is that the
            ' outer Finally still disposes the connection.
            Throw
        Finally
            ' Disposing is kept separate from closing, so it also happens when opening the
            ' connection or starting the transaction failed.
            If Not SqlConn Is Nothing Then
                SqlConn.Dispose()
            End If
            cfKamokuDac = Nothing
        End Try
    End Sub

#Region "CF科目一覧表設定の更新処理(SetCfKamokuInyoSetteiData)"
    ''' <summary>
    ''' CF科目一覧表設定の更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="cfKamokuInyoSetteiData">更新対象のデータセット</param>
    ''' <remarks></remarks>
    Public Sub SetCfKamokuInyoSetteiData(ByVal userContext As UserContextData, ByVal cfKamokuInyoSetteiData As CZaiCfKamokuInyoSetteiInfoData)
        Dim CfKamokuInyoSetteiDac As ZaiCfCfKamokuInyoSetteiDac
        Dim SqlConn As SqlClient.SqlConnection = Nothing
        Dim subSystemVersion As Integer
        Dim jimushoID As String = userContext.JimushoID
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim SqlTran As SqlClient.SqlTransaction
        Dim userID As String = userContext.User.UserID
        subSystemVersion = userContext.SubSystemVersion
        CfKamokuInyoSetteiDac = New ZaiCfCfKamokuInyoSetteiDac
        ' Follows the same connection, transaction and delete-insert-update order as
        ' SetCfKamokuData, but on the settings table.
        Try
            'データベース接続の生成
            SqlConn = Connection.Create("Pap05DB")
            SqlConn.Open()
            'トランザクション開始
            SqlTran = SqlConn.BeginTransaction
            Try
                Dim InyoSetteiRow As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow

                If (cfKamokuInyoSetteiData.HasChanges(DataRowState.Deleted)) Then    ' 削除データを検出した場合
                    Dim CfKamokuInyoSetteiDeletedData As CZaiCfKamokuInyoSetteiInfoData = CType(cfKamokuInyoSetteiData.GetChanges(DataRowState.Deleted), CZaiCfKamokuInyoSetteiInfoData)
                    ' Deleted settings rows are found through OriginalRows for the same reason as
                    ' in SetCfKamokuData.
                    Dim rows() As DataRow = CfKamokuInyoSetteiDeletedData.C_ZaiCfKamokuInyoSetteiInfo.Select("", "", DataViewRowState.OriginalRows)
                    For Each row As DataRow In rows
                        InyoSetteiRow = CType(row, CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow)
                        ' A settings row is identified by two original values: its CFKamokuNaibuID
                        ' and its Renban. Both are converted with NInt before the delete call.
                        CfKamokuInyoSetteiDac.CfKamokuInyoSetteiDeleteInfo(userContext, NInt(InyoSetteiRow("CFKamokuNaibuID", DataRowVersion.Original)), NInt(InyoSetteiRow("Renban", DataRowVersion.Original)), SqlConn, SqlTran, subSystemVersion)
                    Next
                End If

                ' Inserts receive the whole typed row, together with the sub-system version and
                ' the user ID.
                If (cfKamokuInyoSetteiData.HasChanges(DataRowState.Added)) Then      ' 追加データを検出した場合
                    Dim CfKamokuInyoSetteiDeletedData As CZaiCfKamokuInyoSetteiInfoData = CType(cfKamokuInyoSetteiData.GetChanges(DataRowState.Added), CZaiCfKamokuInyoSetteiInfoData)
                    Dim rows() As DataRow = CfKamokuInyoSetteiDeletedData.C_ZaiCfKamokuInyoSetteiInfo.Select()
                    For Each row As DataRow In rows
                        InyoSetteiRow = CType(row, CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow)
                        '更新処理を実行
                        CfKamokuInyoSetteiDac.CfKamokuInyoSetteiInsertInfo(InyoSetteiRow, userContext, SqlConn, SqlTran, userContext.SubSystemVersion, userContext.User.UserID)
                    Next
                End If

                If (cfKamokuInyoSetteiData.HasChanges(DataRowState.Modified)) Then   ' 更新データを検出した場合
                    Dim CfKamokuInyoSetteiModifiedData As CZaiCfKamokuInyoSetteiInfoData = CType(cfKamokuInyoSetteiData.GetChanges(DataRowState.Modified), CZaiCfKamokuInyoSetteiInfoData)
                    Dim rows() As DataRow = CfKamokuInyoSetteiModifiedData.C_ZaiCfKamokuInyoSetteiInfo.Select()
                    For Each row As DataRow In rows
                        ' As with the master, a settings row is updated only if its
                        ' CFKamokuNaibuID is unchanged. A change to Renban alone does not block
                        ' the update.
                        InyoSetteiRow = CType(row, CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow)
                        '更新処理を実行
                        If NStr(row("CFKamokuNaibuID", DataRowVersion.Original)).Equals( _
                            NStr(row("CFKamokuNaibuID", DataRowVersion.Current))) Then
                            CfKamokuInyoSetteiDac.CfKamokuInyoSetteiUpdateInfo(InyoSetteiRow, userContext, SqlConn, SqlTran, userContext.SubSystemVersion, userContext.User.UserID)
                        End If
                    Next
                End If
                ' The deletes, inserts and updates of the settings commit together or not at all.
                SqlTran.Commit()
            Catch ex As Exception
                SqlTran.Rollback()
                Throw
            Finally
                If Not SqlConn Is Nothing Then
                    SqlConn.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            Throw
        Finally
            If Not SqlConn Is Nothing Then
                SqlConn.Dispose()
            End If
            CfKamokuInyoSetteiDac = Nothing
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' CF科目一覧印字設定取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>CF科目一覧印字設定</returns>
    ''' <remarks></remarks>
    Public Function GetCFKamokuInyoSettei(ByVal userContext As UserContextData) As ZaiCFKamokuInyoSetteiData
        ' The new empty dataset is replaced by the cast result on success. If SelectInfo returns
        ' Nothing, the cast yields Nothing, and that is what the method returns.
        Dim cfKamokuInyoSetteiData As New ZaiCFKamokuInyoSetteiData
        Try
            ' This read goes through ZaiCFKamokuInyoSetteiDac, a different Dac from the
            ' ZaiCfCfKamokuInyoSetteiDac used by GetCFKamokuInyoSetteiInfo.
            Dim CfKamokuInyoSetteiDac As New ZaiCFKamokuInyoSetteiDac
            cfKamokuInyoSetteiData = _
            CType(CfKamokuInyoSetteiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFKamokuInyoSetteiData)
        Catch ex As Exception
            Throw
        End Try
        Return cfKamokuInyoSetteiData
    End Function

#Region "該当CF科目に紐づく残高データ件数の取得(GetZandakaCountByCFKamokuNaibuID)"
    ''' <summary>
    ''' 該当CF科目に紐づく残高データ件数の取得
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="cfKamokuNaibuID">CF科目内部ID</param>
    ''' <returns>該当CF科目に紐づく残高データ件数</returns>
    ''' <remarks></remarks>
    Public Function GetZandakaCountByCFKamokuNaibuID(ByVal userContext As UserContextData, _
                                          ByVal cfKamokuNaibuID As Integer) As Integer
        ' Because the Catch rethrows, the starting value of -1 never reaches the caller on an
        ' exception. The method returns whatever count the Dac returns.
        Dim retCountZandaka As Integer = -1
        Try
            Dim zaiCfCfZandakaDac As New ZaiCfCfZandakaDac
            ' The count is taken for the one given CF kamoku internal ID within the user's
            ' context. The caller can use it to see whether balance rows refer to that kamoku.
            retCountZandaka = zaiCfCfZandakaDac.GetZandakaCountByCFKamokuNaibuID(userContext, cfKamokuNaibuID, Nothing, Nothing, 0)
        Catch ex As Exception
            Throw
        End Try
        Return retCountZandaka
    End Function
#End Region

End Class
