' Serves the journal dictionary input screen for one compound journal entry. SelectData returns
' the dictionary entries together with the detail rows of the given jishoID.
' SelectDataShiwakeJishoMeisai returns only those detail rows. Both methods copy the details into
' a fresh VZaiShiwakeJishoMeisaiData, sorted by MeisaiID. WriteData replaces one entry: it deletes
' by dataResult.JishoID from the main table and the linked detail table, then inserts the supplied
' rows, all in one transaction that is rolled back on any failure.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports System.Data.DataTableExtensions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data


Public Class ZaiMsShiwakeJishoZaimu2InputResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    Public Function SelectData(ByVal userContext As UserContextData, ByVal jishoID As Integer) As ZaiMsShiwakeJishoZaimu2InputResultData

        Dim result As New ZaiMsShiwakeJishoZaimu2InputResultData
        '仕訳(V）データテーブルの作成
        result.VZaiShiwakeJishoMeisai = New Fw.Data.VZaiShiwakeJishoMeisaiData
        Dim dac As New ZaiShiwakeJishoDac
        '仕訳(V)fw用Dac
        Dim shiwakeJishoMeisaiFw As New VZaiShiwakeJishoMeisaiDac
        Dim ds As System.Data.DataSet

        '単一仕訳IDを指定せずに仕訳データを取得(新規仕訳時に使用)
        ds = dac.SelectInfo( _
                            userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, 0, _
                            Nothing, _
                            Nothing, _
                            userContext.SubSystemVersion _
                    )
        result.ZaiShiwakeJisho = ds

        'データの取得
        ds = shiwakeJishoMeisaiFw.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        jishoID, _
                                        Nothing, _
                                        Nothing, _
                                        userContext.SubSystemVersion _
            )

        ' Select with an empty filter returns every row of the first table ordered by MeisaiID, so
        ' MeisaiID values 3, 1, 2 are imported as 1, 2, 3. ImportRow copies each row's values and
        ' row state into the typed table. An empty table leaves the typed table empty.
        For Each row As System.Data.DataRow In ds.Tables(0).Select(String.Empty, "MeisaiID ASC")
            result.VZaiShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.ImportRow(row)
        Next

        Return result

    End Function
    ''' <summary>
    ''' Performs the same detail read and sort as SelectData, but without the dictionary list, so
    ''' ZaiShiwakeJisho is not assigned on this result.
    ''' </summary>
    Public Function SelectDataShiwakeJishoMeisai(ByVal userContext As UserContextData, ByVal jishoID As Integer) As ZaiMsShiwakeJishoZaimu2InputResultData

        Dim result As New ZaiMsShiwakeJishoZaimu2InputResultData
        '仕訳明細(V)データテーブルの作成
        result.VZaiShiwakeJishoMeisai = New Fw.Data.VZaiShiwakeJishoMeisaiData
        Dim ShiwakeJishoMeisaiFw As New VZaiShiwakeJishoMeisaiDac

        '複合仕訳の仕訳明細取得
        Dim ds As System.Data.DataSet
        ds = ShiwakeJishoMeisaiFw.SelectInfo( _
                            userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            jishoID, _
                            Nothing, _
                            Nothing, _
                            userContext.SubSystemVersion _
                            )

        For Each row As System.Data.DataRow In ds.Tables(0).Select(String.Empty, "MeisaiID ASC")
            result.VZaiShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.ImportRow(row)
        Next

        Return result

    End Function
#End Region

#Region "データ更新処理"
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsShiwakeJishoZaimu2InputResultData)
        Dim shiwakeJishoDac As New ZaiShiwakeJishoDac
        Dim ShiwakeJishoMeisaiFw2 As New ZaiFw2ShiwakeJishoMeisaiDac

        Try
            Using cn As SqlConnection = Connection.Create("Pap05DB")
                cn.Open()

                Dim tran As SqlTransaction = cn.BeginTransaction
                Try
                    'DBからの削除(単一仕訳ID削除)
                    shiwakeJishoDac.DeleteInfo( _
                                userContext.JimushoID, _
                                userContext.Komonsaki.NaibuID, 0, _
                                dataResult.JishoID, _
                                cn, _
                                tran, _
                                userContext.SubSystemVersion _
                        )

                    '追加データがあれば追加
                    If (dataResult.ZaiShiwakeJisho IsNot Nothing) Then
                        shiwakeJishoDac.InsertInfo( _
                            dataResult.ZaiShiwakeJisho, _
                            cn, _
                            tran, _
                            userContext.SubSystemVersion, _
                            userContext.User.UserID _
                        )
                    End If

                    'DBからの削除(PAP02連動(単一仕訳ID削除))
                    ShiwakeJishoMeisaiFw2.DeleteInfoFw2JishoID( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        dataResult.JishoID, _
                        cn, _
                        tran, _
                        userContext.SubSystemVersion _
                    )

                    '追加データがあれば追加
                    If (dataResult.ZaiShiwakeJishoMeisai IsNot Nothing) Then
                        ' This DirectCast compiles only because ZaiShiwakeJishoMeisaiDac is in the
                        ' inheritance chain of ZaiFw2ShiwakeJishoMeisaiDac, and the call uses the
                        ' same connection and transaction as the deletes.
                        DirectCast(ShiwakeJishoMeisaiFw2, ZaiShiwakeJishoMeisaiDac).InsertInfo( _
                            dataResult.ZaiShiwakeJishoMeisai, _
                            cn, _
                            tran, _
                            userContext.SubSystemVersion, _
                            userContext.User.UserID _
                        )
                    End If


                    tran.Commit()
                    ' Disposal happens only after the commit, so the caller must not touch
                    ' dataResult afterwards, and on failure the object is left undisposed.
                    DirectCast(dataResult, IDisposable).Dispose()

                Catch ex As Exception
                    tran.Rollback()
                    Throw
                Finally
                    cn.Close()
                End Try
            End Using
        Catch ex As Exception
            ' Any exception, SqlException included, is wrapped into Pap05DBException.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Sub
#End Region

End Class
