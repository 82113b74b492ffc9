' Reads and writes the account-structure table for the office in the user context, and copies
' master-original rows between structure internal IDs. The reads and single updates each make one
' data-access call with no caller transaction. UpdateKamokuTaikeiList and DuplicateGenponData each
' open their own connection to "Pap05DB". They delete and then insert inside one transaction,
' rolling back and throwing a wrapping exception on any failure, so the target rows are either
' fully replaced or left unchanged.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Public Class ZaiFwKamokuTaikeiLogic
    Inherits BusinessLogicBase

    '=====================================================
    '利用場所：均衡表登録
    '機能   ：均衡表登録のためのデーターセットの作成
    '=====================================================
    Public Function GetKamokuTaikeiList(ByVal UserContext As UserContextData) As ZaiKamokuTaikeiData
        Dim dac As New ZaiKamokuTaikeiDac
        ' Filters by both office and client.
        Return CType(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID), ZaiKamokuTaikeiData)
    End Function

    Public Function GetKamokuTaikeiList2(ByVal UserContext As UserContextData, ByVal HojinkojinKbn As Boolean) As ZaiKamokuTaikeiData
        Dim dac As New ZaiKamokuTaikeiDac
        ' Filters by office and the HojinkojinKbn flag only; the client in the context is not
        ' used.
        Return CType(dac.SelectInfoFwIdx2(UserContext.JimushoID, HojinkojinKbn, Nothing, Nothing), ZaiKamokuTaikeiData)
    End Function

    ''' <summary>
    ''' Filters by office and one structure ID, regardless of client.
    ''' </summary>
    Public Function GetKamokuTaikeiList3(ByVal UserContext As UserContextData, ByVal KamokuTaikeiID As Integer) As ZaiKamokuTaikeiData
        Dim dac As New ZaiKamokuTaikeiDac
        Return CType(dac.SelectInfoFwIdx3(UserContext.JimushoID, KamokuTaikeiID, Nothing, Nothing), ZaiKamokuTaikeiData)
    End Function

    ''' <summary>
    ''' Replaces every structure row of the context's office and client with the rows in ds; the
    ''' delete key comes from the context, not from ds.
    ''' </summary>
    Public Function UpdateKamokuTaikeiList(ByVal UserContext As UserContextData, ByVal ds As ZaiKamokuTaikeiData) As Integer
        Dim dac As New ZaiKamokuTaikeiDac
        Dim tran As SqlClient.SqlTransaction = Nothing
        With dac
            'DBコネクション
            Dim cn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            '接続開始
            cn.Open()
            ' The delete runs before the insert on the same transaction, so a failed insert also
            ' restores the deleted rows.
            Try
                'トランザクション確立
                tran = cn.BeginTransaction
                'Delete（M_ZaiKamokuTaikei)
                .DeleteInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, cn, tran)
                'Insert（M_ZaiKamokuTaikei）
                .InsertInfo(ds, cn, tran)
                'コミット
                tran.Commit()
            Catch e As Exception
                ' tran is still Nothing if BeginTransaction itself failed, so rollback is skipped
                ' then.
                If tran IsNot Nothing Then tran.Rollback()
                ' The original error is kept as the inner exception.
                Throw New Exception("アップデート処理に失敗しました", e)
            Finally
                If tran IsNot Nothing Then
                    tran.Dispose()
                End If
                If cn IsNot Nothing Then
                    cn.Dispose()
                End If
            End Try
        End With
    End Function

    Public Function UpdateKamokuTaikeiList2(ByVal UserContext As UserContextData, ByVal ds As ZaiKamokuTaikeiData) As Integer
        Dim dac As New ZaiKamokuTaikeiDac
        ' Applies ds in a single call without a caller transaction.
        Return dac.UpdateInfo(ds, Nothing, Nothing)
    End Function

    Public Function DeleteKamokuTaikeiList(ByVal UserContext As UserContextData) As Integer
        Dim dac As New ZaiKamokuTaikeiDac
        ' Deletes every row for the office and client outside any transaction.
        Return dac.DeleteInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)
    End Function

    Public Function InsertKamokuTaikeiList(ByVal UserContext As UserContextData, ByVal ds As ZaiKamokuTaikeiData) As Integer
        Dim dac As New ZaiKamokuTaikeiDac
        Return dac.InsertInfo(ds)
    End Function

    Public Function GetKbnNameInfo(ByVal UserContext As UserContextData, ByVal KbnNameID As Integer, ByVal KbnNameItemID As String) As ZaiKbnNameInfoData
        Dim dac As New ZaiKbnNameInfoDac()
        ' Looks up one name entry by office, name ID and item ID.
        Return CType(dac.SelectInfo(UserContext.JimushoID, KbnNameID, KbnNameItemID), ZaiKbnNameInfoData)
    End Function

    Public Function GetKamokuGenponCount(ByVal UserContext As UserContextData) As DataTable
        Dim VarDac As New ZaiKanjoKamokuGenponDac

        ' Counts come from the master-original account table, keyed by office only.
        Return VarDac.GetKamokuGenponCount(UserContext.JimushoID)
    End Function

    Public Function GetMaxNaibuID(ByVal usercontext As UserContextData) As Integer
        Dim dac As New ZaiKamokuTaikeiDac

        ' Keyed by office only.
        Return dac.GetMaxNaibuID(usercontext.JimushoID)
    End Function

    ''' <summary>
    ''' Copies the rows of TableName from structure OldNaibuID to NewNaibuID; for example, five rows
    ''' under 3 copied to 7 become five rows under 7, after any rows already under 7 are deleted.
    ''' </summary>
    Public Function DuplicateGenponData(ByVal usercontext As UserContextData, ByVal OldNaibuID As Integer, ByVal NewNaibuID As Integer, ByVal TableName As String) As Integer
        Dim tran As SqlClient.SqlTransaction = Nothing
        'DBコネクション
        Dim cn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
        Dim dac As New ZaiKamokuTaikeiDac

        '接続開始
        cn.Open()
        Try
            'トランザクション確立
            tran = cn.BeginTransaction

            '原本データを取得する
            Dim ds As DataSet = dac.SelectGenponInfo(usercontext.JimushoID, TableName, OldNaibuID)

            'カスタムデータの均衡表内部ID置き換え
            'テーブル名の設定
            ds.Tables(0).TableName = TableName

            ' Every row is rewritten to the new ID; with zero source rows, the delete below still
            ' clears the target and nothing is inserted.
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                '均衡表内部IDを新階層のIDにすり替え
                ds.Tables(0).Rows(i)("KamokuTaikeiNaibuID") = NewNaibuID
            Next

            '複写先の既存データが存在した場合、一度削除する
            dac.DeleteGenponData(usercontext.JimushoID, NewNaibuID, TableName, cn, tran)

            '複写先にデータを挿入する
            'Insert
            dac.InsertNewGenponData(ds, cn, tran)

            'コミット
            tran.Commit()
        Catch e As Exception
            If tran IsNot Nothing Then tran.Rollback()
            ' Any failure in reading, rewriting, deleting or inserting rolls back and is rethrown
            ' with the original as inner exception.
            Throw New Exception("原本複写処理に失敗しました", e)
        Finally
            If tran IsNot Nothing Then
                tran.Dispose()
            End If
            If cn IsNot Nothing Then
                cn.Dispose()
            End If
        End Try

    End Function

    '丸イヒ番号と科目がマスタ提供科目原本に存在するかをチェックするための専用dac メソッド
    '作成開始　2017.10.26　チェックメソッドの実装②
    '作成終了　2017.10.26
    Public Function GetChohyoMishiyoKamokuCheckData(ByVal usercontext As UserContextData, ByVal chohyoNumber As Integer, ByVal GenponKamokuTaikeiNaibuID As Integer) As ZaiChohyoMishiyoKamokuCheckInfoData

        Dim chk As ZaiChohyoMishiyoKamokuCheckInfoDac
        chk = New ZaiChohyoMishiyoKamokuCheckInfoDac

        Return chk.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, chohyoNumber, GenponKamokuTaikeiNaibuID)

    End Function

End Class
