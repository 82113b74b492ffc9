' Reads and replaces the original (genpon) account-item data for one subject system. SelectData
' collects six typed datasets. Genpon account items and genpon usage rows are keyed by
' kamokuTaikeiNaibuID; genpon tax categories, category names, tax rates and invoice special-case
' info are keyed by the client's NaibuID. UpDateData writes the account items back by deleting
' every row for the office and kamokuTaikeiNaibuID and then inserting the edited rows, both in one
' transaction, so a failure leaves the old rows. Pass the same kamokuTaikeiNaibuID to both methods
' so that the replace hits the rows that were read.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 【財務】データアクセスクラス
''' </summary>
Public Class ZaiMsKanjoKamokuGenponInputResultDac
    Inherits ZaiDacBase
    '切り替え用154,155,156,157追記2016.06.28
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectData(
        ByVal userContext As UserContextData,
        ByVal kamokuTaikeiNaibuID As Integer) _
         As ZaiMsKanjoKamokuGenponInputResultData

        Dim resultData As ZaiMsKanjoKamokuGenponInputResultData = New ZaiMsKanjoKamokuGenponInputResultData

        '----------------------------------------------
        ' 【財務】会計科目原本
        '----------------------------------------------
        Dim zaiKanjoKamokuGenponDac As ZaiKanjoKamokuGenponDac = New ZaiKanjoKamokuGenponDac
        ' This is keyed by office and subject system, not by the client's NaibuID, unlike the
        ' tax-category and name queries below.
        Dim zaiKanjoKamokuGenponSet As DataSet = zaiKanjoKamokuGenponDac.SelectInfoKamokuTaikeiNaibuID(
           userContext.JimushoID,
           kamokuTaikeiNaibuID,
           dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiKanjoKamokuGenponData = CType(zaiKanjoKamokuGenponSet, ZaiKanjoKamokuGenponData)

        '----------------------------------------------
        ' 【財務】課税区分原本
        '----------------------------------------------
        Dim zaiKazeiKbnGenponDac As ZaiKazeiKbnGenponDac = New ZaiKazeiKbnGenponDac
        Dim zaikazeiKbnGenponSet As DataSet = zaiKazeiKbnGenponDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiKazeiKbnGenponData = CType(zaikazeiKbnGenponSet, ZaiKazeiKbnGenponData)

        '▼【15】追加(税率・消費税修正（後日）)
        '----------------------------------------------
        ' 【他システム】用途原本Datasetの生成
        '----------------------------------------------
        Dim zaiFwYosoGenponDac As ZaiFw2YosoGenponDac = New ZaiFw2YosoGenponDac
        ' The Fw2 DAC is used here, with the same office and kamokuTaikeiNaibuID key as the
        ' account items above, so the two sets describe the same subject system.
        Dim zaiFwYosoGenponSet As DataSet = zaiFwYosoGenponDac.SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuID(
            userContext.JimushoID,
            kamokuTaikeiNaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiYosoGenponData = CType(zaiFwYosoGenponSet, ZaiYosoGenponData)
        '▲【15】追加(税率・消費税修正（後日）)

        '----------------------------------------------
        ' 【財務】区分名称情報
        '----------------------------------------------
        Dim zaiKbnNameinfoDac As ZaiKbnNameInfoDac = New ZaiKbnNameInfoDac
        Dim zaiKbnNameinfoSet As DataSet = zaiKbnNameinfoDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiKbnNameInfoData = CType(zaiKbnNameinfoSet, ZaiKbnNameInfoData)

        Dim zaiZeiritsuDac As ZaiZeiritsuDac = New ZaiZeiritsuDac
        Dim zaiZeiritsuSet As DataSet = zaiZeiritsuDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        resultData.ZaiZeiritsuData = CType(zaiZeiritsuSet, ZaiZeiritsuData)

        Dim invoiceDac As ZaiInvoiceTokureiInfoDac = New ZaiInvoiceTokureiInfoDac
        ' dataVersion is fixed at 0 here instead of the user's subsystem version, which every
        ' other query in this method uses.
        Dim invoiceSet As DataSet = invoiceDac.SelectInfo(
                                     userContext.JimushoID,
                                     userContext.Komonsaki.NaibuID,
                                     dataVersion:=0)
        resultData.InvoiceTokureiInfoData = CType(invoiceSet, ZaiInvoiceTokureiInfoData)
        Return resultData
    End Function
    '切り替え用154,155,156,157追記2016.06.28
    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="resultData">結果データ</param>
    Public Sub UpDateData(
        ByVal userContext As UserContextData,
        ByVal resultData As ZaiMsKanjoKamokuGenponInputResultData,
        ByVal kamokuTaikeiNaibuID As Integer)

        Dim con As SqlConnection = Nothing
        Dim trans As SqlTransaction
        ' The outer Try maps SqlException to Pap05DBException and disposes the connection; the
        ' inner Try owns the transaction and closes the connection.
        Try
            ' コネクションを作成する
            con = Connection.Create("Pap05DB")

            ' コネクションオープン
            con.Open()

            ' トランザクション開始
            trans = con.BeginTransaction()

            Try
                Dim zaiKanjoKamokuGenponData As DataSet

                If (resultData.ZaiKanjoKamokuGenponData IsNot Nothing) Then
                    ' Copy duplicates schema and rows, so whatever InsertInfo does to its dataset
                    ' leaves resultData untouched; if the property is Nothing, the local stays
                    ' Nothing and nothing is written.
                    zaiKanjoKamokuGenponData = resultData.ZaiKanjoKamokuGenponData.Copy()
                End If

                If zaiKanjoKamokuGenponData IsNot Nothing Then
                    'キー条件(科目体系ID、内部ID)の内容を一旦削除する
                    Dim zaiKanjoKamokuGenponFw2Dac As ZaiFw2KanjoKamokuGenponDac = New ZaiFw2KanjoKamokuGenponDac
                    ' Deleting first makes the stored rows match the copy: if 40 rows are stored
                    ' and the copy holds 38, the two rows dropped on screen disappear instead of
                    ' lingering.
                    zaiKanjoKamokuGenponFw2Dac.DeleteInfoFw2ByJimushoIDKamokuTaikeiNaibuID(
                            userContext.JimushoID,
                            kamokuTaikeiNaibuID,
                            con,
                            trans,
                            userContext.SubSystemVersion)

                    Dim zaiKanjoKamokuGenponDac As ZaiKanjoKamokuGenponDac = New ZaiKanjoKamokuGenponDac
                    ' This runs on the same con and trans as the delete, so both commit or roll
                    ' back together; the user's ID and subsystem version are forwarded.
                    zaiKanjoKamokuGenponDac.InsertInfo(
                            zaiKanjoKamokuGenponData,
                            con,
                            trans,
                            userContext.SubSystemVersion,
                            userContext.User.UserID)
                End If
                ' データを挿入する
                trans.Commit()
            Catch ex As Exception
                ' 例外発生時、ロールバック
                trans.Rollback()
                ' The rollback undoes the delete, so the previous genpon rows stay in place, and
                ' then the original exception is rethrown.
                Throw
            Finally
                ' コネクションクローズ
                If (con IsNot Nothing) Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlException
            ' Only SqlException is wrapped, with the original kept as the inner exception; other
            ' exceptions pass through as they are.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' コネクションの破棄
            If (con IsNot Nothing) Then
                con.Dispose()
            End If
        End Try

    End Sub
End Class
