' Serves the TekiyoRensoGenpon input screen. SelectData gathers five data sets: the Fw2
' TekiyoRensoGenpon rows for the given account system; the taxation category principals, category
' names and tax rates for account system 0; and the invoice special-case information for the
' client. WriteData saves edits account by account inside one transaction. It deletes the stored
' rows for each account in UpdateKamokuNaibuID, copies the screen's rows for those accounts into a
' new typed data set and inserts them, so accounts that are not listed are left untouched.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsTekiyoGenponInputResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    Public Function SelectData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer) As ZaiMsTekiyoGenponInputResultData

        Try

            Dim result As New ZaiMsTekiyoGenponInputResultData

            '適用連想元本(Fw2)データセット取得
            Dim ds As System.Data.DataSet
            Dim dac As New ZaiFw2TekiyoRensoGenponDac
            'SQL文に内部ID、科目体系内部ID、サブシステムバージョンをセット
            ds = dac.SelectInfoFw2TekiyoRensoGenpon( _
                                    userContext.JimushoID, _
                                    kamokuTaikeiNaibuID, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion _
                )
            result.TekiyoRensoGenponData = ds


            '科目体系内部IDが0の場合はMasterページから実施なので、デフォルト(0)課税区分科目体系内部IDのデータを取得
            '課税区分元本データセット取得
            Dim KazeiKbnGenponDac As New ZaiKazeiKbnGenponDac

            ds = KazeiKbnGenponDac.SelectInfo( _
                                    userContext.JimushoID, _
                                    0, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion _
                                )
            result.KazeiKbnGenponData = ds

            '各区分名称マスタ(Fw)データセット取得
            Dim KbnNameInfoDac As New ZaiKbnNameInfoDac

            ds = KbnNameInfoDac.SelectInfo( _
                                    userContext.JimushoID, _
                                    0, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion _
                                )
            result.KbnNameInfoData = ds

            '税率マスタデータセット取得
            Dim ZeiritsuDac As New ZaiZeiritsuDac

            ds = ZeiritsuDac.SelectInfo( _
                                    userContext.JimushoID, _
                                    0, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion _
                                )
            result.ZeiritsuData = ds


            'インボイス特例情報データセットの取得
            Dim invoiceTokureiInfoDac As New ZaiInvoiceTokureiInfoDac
            ' This read passes Nothing instead of SubSystemVersion as its last argument, and its
            ' result is stored directly rather than through the shared ds variable.
            result.InvoiceTokureiInfoData = invoiceTokureiInfoDac.SelectInfo( _
                                                                            userContext.JimushoID, _
                                                                            userContext.Komonsaki.NaibuID, _
                                                                            Nothing, _
                                                                            Nothing, _
                                                                            Nothing _
                                                            )
            Return result
        Catch sqlex As Exception
            ' Every exception is wrapped here, not only SqlException, despite the name of the
            ' variable.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", sqlex)
        End Try

    End Function
#End Region

#Region "データ更新処理"
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsTekiyoGenponInputResultData)
        Try
            Using cn As SqlConnection = Connection.Create("Pap05DB")
                cn.Open()

                Dim tran As SqlTransaction = cn.BeginTransaction
                Try
                    '適用連想元本は科目ごとに更新する。
                    '適用連想元本を科目ごとに削除する。
                    With New ZaiFw2TekiyoRensoGenponDac
                        ' Deleting first for the whole UpdateKamokuNaibuID collection lets the
                        ' insert below write the full current set of rows for those accounts,
                        ' while rows for other accounts stay as stored.
                        .DeleteInfoFw2TekiyoRensoGenpon( _
                                           userContext.JimushoID, _
                                           resultData.KamokuTaikeiNaibuID, _
                                           resultData.UpdateKamokuNaibuID, _
                                           cn, _
                                           tran, _
                                           Nothing _
                                           )
                    End With

                    Dim updateTekiyoRensoGenponDS As Zai.Fw.Data.ZaiTekiyoRensoGenponData = New Zai.Fw.Data.ZaiTekiyoRensoGenponData
                    Dim updateTekiyoRensoGenponMRow As Zai.Fw.Data.ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow

                    '取得した科目内部IDで適用連想元本データを取得
                    For i As Integer = 0 To resultData.UpdateKamokuNaibuID.Count - 1
                        ' The filter is built by concatenation, so account ID 12 gives
                        ' "KamokuNaibuID =12". It searches only resultData.TekiyoRensoGenponData,
                        ' and an ID with no matching rows yields an empty array and copies
                        ' nothing.
                        Dim tryMRow() As Zai.Fw.Data.ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow = _
                        resultData.TekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.Select("KamokuNaibuID =" & resultData.UpdateKamokuNaibuID(i))

                        'データコピー
                        For j As Integer = 0 To tryMRow.Length - 1
                            ' Rows are rebuilt through NewM_ZaiTekiyoRensoGenponRow and ItemArray
                            ' because a DataRow can belong to only one table, and the copies enter
                            ' the new table as rows in the Added state.
                            updateTekiyoRensoGenponMRow = updateTekiyoRensoGenponDS.M_ZaiTekiyoRensoGenpon.NewM_ZaiTekiyoRensoGenponRow
                            updateTekiyoRensoGenponMRow.ItemArray = tryMRow(j).ItemArray
                            updateTekiyoRensoGenponDS.M_ZaiTekiyoRensoGenpon.AddM_ZaiTekiyoRensoGenponRow(updateTekiyoRensoGenponMRow)
                        Next
                    Next

                    If updateTekiyoRensoGenponDS IsNot Nothing Then
                        Dim dac As New ZaiTekiyoRensoGenponDac
                        ' The insert uses the same cn and tran as the delete, so a failure here
                        ' also undoes the deletion.
                        dac.InsertInfo( _
                            updateTekiyoRensoGenponDS, _
                            cn, _
                            tran, _
                            userContext.SubSystemVersion, _
                            userContext.User.UserID _
                        )
                    End If

                    tran.Commit()

                Catch ex As Exception
                    tran.Rollback()
                    Throw
                Finally
                    cn.Close()
                End Try
            End Using
        Catch sqlex As SqlException
            ' Only SqlException is wrapped, and any other exception type rethrown from the inner
            ' block reaches the caller as it is.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", sqlex)
        End Try
    End Sub
#End Region

End Class
