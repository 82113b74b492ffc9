' Loads the masters that the allocation-rate input screen shows and writes its edits back.
' SelectData fills one result object through separate DAC calls, all keyed by the user context's
' JimushoID and the client's NaibuID. WriteData takes that object after editing and handles three
' data sets the same way: it deletes rows by their original key values, then inserts the added and
' changed rows. It then updates changed basic information, with all of this on one connection and
' one transaction. ChangedRows picks the rows to delete, and OriginalValue supplies the keys to
' delete them by.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' [ZAI.BM] 用途別配賦率入力DACクラス
''' </summary>
Public Class ZaiBmHaifuritsuInputResultDac
    Inherits ZaiDacBase

    ' The allocation bases' KbnNameID: no code names it, so it has a value of its own that no other KbnNameID holds.
    ' The screen lists its items by position as HaifuKijunCode 0-8 (the code's names of 1-8: ZaiFw2BumonHaifuritsuDac).
    Private Const HaifuKijunKbnNameID As Integer = 96

    ''' <summary>
    ''' [ZAI.BM] 用途別配賦率入力マスタ抽出
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As Data.ZaiBmHaifuritsuInputResultData
        ' Each property is filled by its own DAC call. Each DirectCast requires its call to return
        ' that typed data set (or a type derived from it), or an InvalidCastException is thrown.
        Dim resultData As New Data.ZaiBmHaifuritsuInputResultData
        Dim jimushoID As String = userContext.JimushoID
        ' Both keys scope every select below; a Komonsaki of Nothing throws here before any query
        ' runs.
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID

        '[FW]共通部門情報
        resultData.BumonInfo = DirectCast(New CmmZaiKomonsakiBumonInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)
        '[FW2]勘定科目（使用中で部門を使う科目）
        resultData.KanjoKamoku = New ZaiFw2KanjoKamokuDac().SelectInfo(jimushoID, naibuID, "1", True)
        '[FW]配賦基準
        resultData.HaifuKijun = DirectCast(New ZaiHaifuKijunDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0), ZaiHaifuKijunData)
        '[FW]部門配賦率
        resultData.BumonHaifuritsu = DirectCast(New ZaiBumonHaifuritsuDac().SelectInfo(jimushoID, naibuID), ZaiBumonHaifuritsuData)
        '[FW2]部門配賦集計（部門コード付き）
        resultData.BumonHaifuShukei = DirectCast(New ZaiFw2BumonHaifuShukeiDac().SelectInfoFw2WithBumonCode(jimushoID, naibuID, Nothing, Nothing, 0), ZaiBumonHaifuShukeiData)
        '[FW2]配賦率算出科目（科目コード付き）
        resultData.HaifuritsuSanshutsuKamoku = DirectCast(New ZaiFw2HaifuritsuSanshutsuKamokuDac().SelectInfoFw2WithKamokuCode(jimushoID, naibuID, Nothing, Nothing, 0), ZaiHaifuritsuSanshutsuKamokuData)
        '[FW]配賦基準の区分名称
        resultData.KbnNameInfo = DirectCast(New ZaiKbnNameInfoDac().SelectInfoFwKbnNameID(jimushoID, HaifuKijunKbnNameID, Nothing, Nothing, 0), ZaiKbnNameInfoData)
        '[FW]基本情報
        resultData.BasicInfoData = DirectCast(New ZaiBasicInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Return resultData
    End Function

    ''' <summary>
    ''' [ZAI.BM] 用途別配賦率入力マスタ登録: in one transaction, writes the added, changed and
    ''' deleted rows of the allocation bases, rates and rate accounts, and the changed basic
    ''' information. A changed row is deleted by its original key and inserted again.
    ''' </summary>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal resultData As Data.ZaiBmHaifuritsuInputResultData)
        ' Declared outside the Try so that the outer Finally can dispose whatever was created,
        ' even when Create, Open or BeginTransaction fails partway.
        Dim con As SqlClient.SqlConnection = Nothing
        Dim trn As SqlClient.SqlTransaction = Nothing
        ' The same version and userID are passed to every DAC write below.
        Dim version As Integer = userContext.SubSystemVersion
        Dim userID As String = userContext.User.UserID

        Try
            con = Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            ' All writes below share this transaction, so a failure in any one of them undoes the
            ' others.
            trn = con.BeginTransaction()

            Try
                '配賦基準
                If resultData.HaifuKijun IsNot Nothing Then
                    Dim dac As New ZaiHaifuKijunDac
                    ' Deletes run before inserts. A Modified row is deleted by its Original key
                    ' and then inserted again from its Current values, so its key can change
                    ' without the old row staying behind or colliding with the insert.
                    For Each row As DataRow In ChangedRows(resultData.HaifuKijun, DataRowState.Deleted Or DataRowState.Modified)
                        ' Original values are read because a Deleted row has no Current version,
                        ' and a Modified row's key columns may have been edited.
                        dac.DeleteInfo(OriginalValue(row, "JimushoID"), OriginalValue(row, "NaibuID"), OriginalValue(row, "BumonNaibuID"), OriginalValue(row, "KamokuNaibuID"), con, trn, version)
                    Next
                    ' GetChanges returns Nothing when no row is Added or Modified, hence the
                    ' check. Deleted rows are left out here because they were handled above.
                    Dim inserts As DataSet = resultData.HaifuKijun.GetChanges(DataRowState.Added Or DataRowState.Modified)
                    If inserts IsNot Nothing Then
                        dac.InsertInfo(inserts, con, trn, version, userID)
                    End If
                End If

                '部門配賦率
                If resultData.BumonHaifuritsu IsNot Nothing Then
                    Dim dac As New ZaiBumonHaifuritsuDac
                    For Each row As DataRow In ChangedRows(resultData.BumonHaifuritsu, DataRowState.Deleted Or DataRowState.Modified)
                        ' Same delete-then-insert pattern; the rate row's key adds
                        ' HaihusakiBumonNaibuID to BumonNaibuID and KamokuNaibuID.
                        dac.DeleteInfo(OriginalValue(row, "JimushoID"), OriginalValue(row, "NaibuID"), OriginalValue(row, "BumonNaibuID"), OriginalValue(row, "KamokuNaibuID"), OriginalValue(row, "HaihusakiBumonNaibuID"), con, trn, version)
                    Next
                    Dim inserts As DataSet = resultData.BumonHaifuritsu.GetChanges(DataRowState.Added Or DataRowState.Modified)
                    If inserts IsNot Nothing Then
                        dac.InsertInfo(inserts, con, trn, version, userID)
                    End If
                End If

                '配賦率算出科目
                If resultData.HaifuritsuSanshutsuKamoku IsNot Nothing Then
                    Dim dac As New ZaiHaifuritsuSanshutsuKamokuDac
                    For Each row As DataRow In ChangedRows(resultData.HaifuritsuSanshutsuKamoku, DataRowState.Deleted Or DataRowState.Modified)
                        ' Same pattern again; this key adds SanshutsuKamokuNaibuID.
                        dac.DeleteInfo(OriginalValue(row, "JimushoID"), OriginalValue(row, "NaibuID"), OriginalValue(row, "BumonNaibuID"), OriginalValue(row, "KamokuNaibuID"), OriginalValue(row, "SanshutsuKamokuNaibuID"), con, trn, version)
                    Next
                    Dim inserts As DataSet = resultData.HaifuritsuSanshutsuKamoku.GetChanges(DataRowState.Added Or DataRowState.Modified)
                    If inserts IsNot Nothing Then
                        ' Only the table's own columns are written; KamokuCode comes from the join.
                        Dim table As New ZaiHaifuritsuSanshutsuKamokuData
                        ' MissingSchemaAction.Ignore drops every column the typed table does not
                        ' define, so InsertInfo gets a table in its own schema.
                        table.Merge(inserts, False, MissingSchemaAction.Ignore)
                        dac.InsertInfo(table, con, trn, version, userID)
                    End If
                End If

                '基本情報
                If resultData.BasicInfoData IsNot Nothing Then
                    ' Basic information is only updated in place. Added and Deleted rows are not
                    ' looked at, and UpdateInfo is called only when at least one row is Modified.
                    Dim changes As DataSet = resultData.BasicInfoData.GetChanges(DataRowState.Modified)
                    If changes IsNot Nothing Then
                        Dim dac As New ZaiBasicInfoDac
                        dac.UpdateInfo(changes, con, trn, version, userID)
                    End If
                End If

                ' Reached only after all four groups have written without an exception.
                trn.Commit()
            Catch ex As Exception
                ' Any exception rolls back every write made so far and is rethrown to the outer
                ' handler.
                trn.Rollback()
                Throw
            Finally
                ' Runs whether the transaction committed or rolled back.
                con.Close()
            End Try
        Catch ex As Exception
            ' Every failure reaches the caller wrapped in Pap05DBException with the original as
            ' its inner exception. This includes one from Create, Open or BeginTransaction, and
            ' one rethrown after rollback.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' These checks matter when creating or opening failed before the transaction or
            ' connection existed.
            If trn IsNot Nothing Then
                trn.Dispose()
            End If
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The rows of the data set's first table in the given states.
    ''' </summary>
    Private Function ChangedRows(ByVal ds As DataSet, ByVal states As DataRowState) As List(Of DataRow)
        Dim rows As New List(Of DataRow)
        ' Only the first table is scanned, and an empty table gives an empty list.
        For Each row As DataRow In ds.Tables(0).Rows
            ' RowState holds one flag bit per state, so And with the requested states is nonzero
            ' when the row is in any of them. For example, with Deleted Or Modified, an Added or
            ' Unchanged row gives 0 and is skipped.
            If (row.RowState And states) <> 0 Then
                rows.Add(row)
            End If
        Next
        Return rows
    End Function

    ''' <summary>
    ''' A column's value as loaded (deleted and changed rows keep it as their Original version).
    ''' </summary>
    Private Function OriginalValue(ByVal row As DataRow, ByVal columnName As String) As Object
        ' Valid only for rows that have an Original version. ChangedRows passes only Deleted and
        ' Modified rows here; an Added row would make this throw.
        Return row(columnName, DataRowVersion.Original)
    End Function

End Class
