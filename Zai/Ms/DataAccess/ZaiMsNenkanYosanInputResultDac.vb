' Loads and saves the data behind the annual budget entry screen for the current office and
' client. SelectData fills one ZaiMsNenkanYosanInputResultData with three separate reads: account
' titles, annual budget rows and category names. Each read is keyed by the user context's
' JimushoID, Komonsaki.NaibuID and SubSystemVersion. UpdateData takes a result object of the same
' type and applies its edited, deleted and added budget rows through ZaiYosanDac. All of these
' writes run inside one transaction on the Pap05DB connection, so either every change is kept or
' none is.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data


Public Class ZaiMsNenkanYosanInputResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    ''' <summary>
    ''' There is no try block here, so a failure in any of the three reads reaches the caller
    ''' unwrapped, and the partly filled result is never returned.
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsNenkanYosanInputResultData

        Dim result As New ZaiMsNenkanYosanInputResultData

        '科目用データテーブルの取得
        Dim kamokuDac As New ZaiKanjoKamokuDac
        Dim ds As System.Data.DataSet
        ' The one ds variable is reused for all three reads, and each result is stored on result
        ' before the next call overwrites the variable.
        ds = kamokuDac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        Nothing, _
                                        Nothing, _
                                        userContext.SubSystemVersion _
                                )
        result.ZaiKanjoKamokuData = ds

        '年間予算書用データの取得
        Dim yosanDac As New ZaiYosanDac
        ds = yosanDac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        Nothing, _
                                        Nothing, _
                                        userContext.SubSystemVersion _
                                )
        result.ZaiYosanData = ds

        '各区分名称マスタの取得
        Dim nameDac As New ZaiKbnNameInfoDac
        ds = nameDac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        Nothing, _
                                        Nothing, _
                                        userContext.SubSystemVersion _
                                )
        result.ZaiKbnNameInfoData = ds

        Return result

    End Function
#End Region

#Region "データ更新処理"
    Public Sub UpdateData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsNenkanYosanInputResultData)
        Try
            Using cn As SqlConnection = Connection.Create("Pap05DB")
                cn.Open()

                ' The transaction is started before any write so that the update, delete and
                ' insert steps below share it, and each DAC call receives both cn and tran.
                Dim tran As SqlTransaction = cn.BeginTransaction
                Try

                    Dim yosanDac As New ZaiYosanDac
                    Dim yosanData As DataSet

                    '年間予算書用データの更新
                    yosanData = resultData.ZaiYosanData
                    ' Existing rows are updated first, then the deleted keys are removed, then new
                    ' rows are inserted, and each step is skipped when its data set is Nothing.
                    If yosanData IsNot Nothing Then
                        yosanDac.UpdateInfo( _
                            yosanData, _
                            cn, _
                            tran, _
                            Nothing, _
                            "" _
                        )
                    End If
                    '年間予算書用データの削除
                    If resultData.DeleteZaiYosanData IsNot Nothing Then
                        Dim i As Integer
                        ' Each row of DeleteZaiYosanData supplies only a key pair, KamokuNaibuID
                        ' and KiKbn. For example, the rows (10, 1) and (10, 2) give two DeleteInfo
                        ' calls for account 10, one for each KiKbn value. An empty M_ZaiYosan
                        ' table makes no call.
                        For i = 0 To resultData.DeleteZaiYosanData.M_ZaiYosan.Count - 1
                            yosanDac.DeleteInfo( _
                                userContext.JimushoID, _
                                userContext.Komonsaki.NaibuID, _
                                resultData.DeleteZaiYosanData.M_ZaiYosan(i).KamokuNaibuID, _
                                resultData.DeleteZaiYosanData.M_ZaiYosan(i).KiKbn, _
                                cn, _
                                tran, _
                                userContext.SubSystemVersion _
                            )
                        Next
                    End If
                    '年間予算書用データの追加
                    yosanData = resultData.AddZaiYosanData
                    If yosanData IsNot Nothing Then
                        yosanDac.InsertInfo( _
                            yosanData, _
                            cn, _
                            tran, _
                            userContext.SubSystemVersion, _
                            "" _
                        )
                    End If

                    ' Commit is reached only after all three steps succeed, and any exception
                    ' above rolls back every change made so far and is rethrown unchanged.
                    tran.Commit()

                Catch ex As Exception
                    tran.Rollback()
                    Throw
                Finally
                    cn.Close()
                End Try
            End Using
        Catch sqlex As SqlException
            ' Only SqlException is wrapped into Pap05DBException, and any other exception type
            ' leaves UpdateData as it is.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", sqlex)
        End Try
    End Sub
#End Region

End Class
