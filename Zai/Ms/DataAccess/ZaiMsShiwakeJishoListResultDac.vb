' Serves the journal dictionary list screen. SelectData reads the journal dictionary entries for
' the current office and client. WriteData deletes the entries whose single IDs the screen marked
' for removal. Each deletion removes the entry through ZaiShiwakeJishoDac and its linked detail
' rows through ZaiFw2ShiwakeJishoMeisaiDac. All deletions run inside one transaction, so a failure
' on any ID rolls back every deletion.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports System.Data.DataTableExtensions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data


Public Class ZaiMsShiwakeJishoListResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsShiwakeJishoListResultData

        Dim result As New ZaiMsShiwakeJishoListResultData

        Dim dac As New ZaiShiwakeJishoDac
        Dim ds As System.Data.DataSet

        ' The method has no try block, so an error from this read reaches the caller unwrapped.
        ds = dac.SelectInfo( _
                            userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            Nothing, _
                            Nothing, _
                            userContext.SubSystemVersion _
                    )
        result.ZaiShiwakeJisho = ds

        Return result

    End Function
#End Region

#Region "データ更新処理"
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsShiwakeJishoListResultData)
        Dim shiwakeJishoDac As New ZaiShiwakeJishoDac
        Dim shiwakeJishoMeisaiFw2Dac As New ZaiFw2ShiwakeJishoMeisaiDac

        Try
            Using cn As SqlConnection = Connection.Create("Pap05DB")
                cn.Open()

                Dim tran As SqlTransaction = cn.BeginTransaction
                Try

                    Dim i As Integer
                    ' Both deletes for one ID run before the loop moves to the next ID, so the IDs
                    ' {5, 8} give four calls in the order 5 main, 5 linked, 8 main, 8 linked. An
                    ' empty array runs the loop zero times and commits an empty transaction. A
                    ' Nothing array throws, which rolls back and is wrapped below.
                    For i = 0 To dataResult.DeleteTannitsuJishoID.Length - 1
                        'DBからの削除(単一仕訳ID削除)
                        shiwakeJishoDac.DeleteInfo( _
                                    userContext.JimushoID, _
                                    userContext.Komonsaki.NaibuID, _
                                    0, _
                                    dataResult.DeleteTannitsuJishoID(i), _
                                    cn, _
                                    tran, _
                                    userContext.SubSystemVersion _
                            )

                        'DBからの削除(PAP02連動(単一仕訳ID削除))
                        shiwakeJishoMeisaiFw2Dac.DeleteInfoFw2JishoID( _
                            userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            dataResult.DeleteTannitsuJishoID(i), _
                            cn, _
                            tran, _
                            userContext.SubSystemVersion _
                        )

                    Next

                    tran.Commit()
                    ' The result object is disposed only after a successful commit, so the caller
                    ' must not reuse it after WriteData returns.
                    DirectCast(dataResult, IDisposable).Dispose()

                Catch ex As Exception
                    tran.Rollback()
                    Throw
                Finally
                    cn.Close()
                End Try
            End Using
        Catch ex As Exception
            ' All exceptions are wrapped, so callers see a Pap05DBException with the original
            ' exception as its inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Sub
#End Region

End Class
