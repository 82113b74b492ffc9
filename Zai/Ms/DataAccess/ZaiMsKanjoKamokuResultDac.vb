' Loads and saves the account-item master maintenance data for the user's office and client.
' SelectData fills one result object from nine DACs: account items, client info, early
' consumption-tax info, usage, category names, tax rates, basic info, tax categories and invoice
' special-case info. UpDateData writes inside one transaction in a fixed order: basic info, then a
' full replace of the client's account items, then an optional history insert. Any exception rolls
' all three back.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.Data.SqlClient

''' <summary>
''' 【財務】会計科目のデータアクセスクラス
''' </summary>
Public Class ZaiMsKanjoKamokuResultDac
    Inherits ZaiDacBase
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectData(
        ByVal userContext As UserContextData) _
        As ZaiMsKanjoKamokuResultData

        Dim resultData As ZaiMsKanjoKamokuResultData = New ZaiMsKanjoKamokuResultData

        ' ------------------------------
        ' 【財務】会計科目
        ' ------------------------------
        Dim zaiKanjoKamokuDac As ZaiKanjoKamokuDac = New ZaiKanjoKamokuDac
        Dim zaiKanjoKamokuSet As DataSet = zaiKanjoKamokuDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiKanjoKamokuData = CType(zaiKanjoKamokuSet, ZaiKanjoKamokuData)

        ' ------------------------------
        ' [共通]顧問先情報（個別関与項目あり）	         			  
        ' ------------------------------
        Dim cmmKomonsakiInfoDac As CmmKomonsakiInfoDac = New CmmKomonsakiInfoDac
        ' Client info is read with the same office, client and version key as the account items,
        ' so both describe the same client.
        Dim cmmKomonsakiInfoSet As DataSet = cmmKomonsakiInfoDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.CmmKomonsakiInfoData = CType(cmmKomonsakiInfoSet, CmmKomonsakiInfoData)

        '早期消費税対応
        Dim cmmKomonsakiEarlyShohizeiInfoDac = New CmmKomonsakiEarlyShohizeiInfoDac
        ' SelectInfo is called without dataVersion, so it uses that method's default instead of
        ' the user's subsystem version.
        resultData.CmmKomonsakiEarlyShohizeiInfoData = CType(cmmKomonsakiEarlyShohizeiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmKomonsakiEarlyShohizeiInfoData)

        '----------------------------------------------
        ' 【財務】用途
        '----------------------------------------------
        Dim zaiYosoDac As ZaiYosoDac = New ZaiYosoDac
        Dim zaiYosoSet As DataSet = zaiYosoDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)

        resultData.ZaiYosoData = CType(zaiYosoSet, ZaiYosoData)

        ' ------------------------------
        ' 【財務】区分名称情報
        ' ------------------------------
        Dim zaiKbnNameinfoDac As ZaiKbnNameInfoDac = New ZaiKbnNameInfoDac
        Dim zaiKbnNameinfoSet As DataSet = zaiKbnNameinfoDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiKbnNameInfoData = CType(zaiKbnNameinfoSet, ZaiKbnNameInfoData)

        ' ------------------------------
        ' 【財務】税率
        ' ------------------------------
        Dim zaiZeiritsuDac As ZaiZeiritsuDac = New ZaiZeiritsuDac
        Dim zaiZeiritsuSet As DataSet = zaiZeiritsuDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiZeiritsuData = CType(zaiZeiritsuSet, ZaiZeiritsuData)

        ' ------------------------------
        ' 【財務】基本情報
        ' ------------------------------
        Dim zaiBasicInfoDac As ZaiBasicInfoDac = New ZaiBasicInfoDac
        Dim zaiBasicInfoSet As DataSet = zaiBasicInfoDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiBasicInfoData = CType(zaiBasicInfoSet, ZaiBasicInfoData)

        ' ------------------------------
        ' 【財務】課税区分
        ' ------------------------------
        Dim zaiKazeiKbnDac As ZaiKazeiKbnDac = New ZaiKazeiKbnDac
        Dim zaikazeiKbnSet As DataSet = zaiKazeiKbnDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiKazeiKbnData = CType(zaikazeiKbnSet, ZaiKazeiKbnData)

        Dim invoiceDac As ZaiInvoiceTokureiInfoDac = New ZaiInvoiceTokureiInfoDac
        ' dataVersion is fixed at 0 here rather than the subsystem version used by the other
        ' reads.
        Dim invoiceSet As DataSet = invoiceDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=0)
        resultData.InvoiceTokureiInfoData = CType(invoiceSet, ZaiInvoiceTokureiInfoData)

        Return resultData
    End Function


    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="resultData">結果データ</param>
    Public Sub UpDateData(
        ByVal userContext As UserContextData,
        ByVal resultData As ZaiMsKanjoKamokuResultData)

        Dim con As SqlConnection = Nothing
        Dim trans As SqlTransaction
        ' The outer Try maps SqlException to Pap05DBException and disposes the connection; the
        ' inner Try holds the transaction and closes the connection.
        Try
            ' コネクションを作成する
            con = Connection.Create("Pap05DB")

            ' コネクションオープン
            con.Open()

            ' トランザクション開始
            trans = con.BeginTransaction()

            Try
                Dim zaiBasicInfoDac As ZaiBasicInfoDac = New ZaiBasicInfoDac
                ' This runs on every call, while the account items and the history below are each
                ' skipped when their data is Nothing.
                zaiBasicInfoDac.UpdateInfo(
                    resultData.ZaiBasicInfoData,
                    con,
                    trans,
                    userContext.SubSystemVersion,
                    userContext.User.UserID)

                Dim zaiKanjoKamokuData As DataSet
                If resultData.ZaiKanjoKamokuData IsNot Nothing Then
                    ' The copy keeps the caller's dataset unaffected by whatever InsertInfo does
                    ' to the rows it writes.
                    zaiKanjoKamokuData = resultData.ZaiKanjoKamokuData.Copy
                End If

                If zaiKanjoKamokuData IsNot Nothing Then
                    Dim zaiKanjoKamokuDac As ZaiKanjoKamokuDac = New ZaiKanjoKamokuDac
                    ' Every account item for the office and client is cleared before InsertInfo
                    ' writes the copy, so the stored set becomes exactly the edited set; on
                    ' failure, the rollback restores the deleted rows.
                    zaiKanjoKamokuDac.DeleteInfo(
                        userContext.JimushoID,
                        userContext.Komonsaki.NaibuID,
                        con,
                        trans,
                        userContext.SubSystemVersion)
                    zaiKanjoKamokuDac.InsertInfo(
                        zaiKanjoKamokuData,
                        con,
                        trans,
                        userContext.SubSystemVersion,
                        userContext.User.UserID)
                End If

                Dim zaiHistoryMasterData As ZaiHistoryMasterData
                If resultData.ZaiHistoryMasterData IsNot Nothing Then
                    ' This is not copied, so the column removal below changes the caller's dataset
                    ' itself.
                    zaiHistoryMasterData = resultData.ZaiHistoryMasterData

                    Dim zaiHistoryMasterDac As ZaiHistoryMasterDac = New ZaiHistoryMasterDac

                    ' DataColumnCollection.Remove throws ArgumentException when the column is
                    ' absent, so a given history dataset can pass through here only once;
                    ' InsertInfo then receives a table without TimeStampDate.
                    zaiHistoryMasterData.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")

                    zaiHistoryMasterDac.InsertInfo(zaiHistoryMasterData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                End If


                ' データを挿入する
                trans.Commit()
            Catch ex As Exception
                ' 例外発生時、ロールバック
                trans.Rollback()
                ' The rollback covers the basic-info update, the account-item replace and the
                ' history insert together before the exception is rethrown.
                Throw
            Finally
                ' コネクションクローズ
                If (con IsNot Nothing) Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlException
            ' Only SqlException is wrapped, keeping the original as the inner exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' コネクションの破棄
            If (con IsNot Nothing) Then
                con.Dispose()
            End If
        End Try

    End Sub

End Class
