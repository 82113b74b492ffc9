' Reads and saves verification result data through ZaiSwVerifyResultDac, and fetches one month's
' journal slips and change history. SetData is the only method that manages its own connection. It
' opens Pap05DB and runs the update/insert inside a single transaction. When a month is given, it
' also runs a balance recalculation from ZaiFw2ZandakaCalcLogic in that same transaction, so both
' commit or roll back together. GetShiwakeForTsuki turns a month number into a date range with
' ZaiFwTsukisuCalcLogic, queries the DAC, and merges the two returned tables into typed data sets.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

Imports System.Data.SqlClient

Public Class ZaiSwVerifyBusinessLogic
    Inherits BusinessLogicBase


    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwVerifyResultData

        Dim dacResult As New ZaiSwVerifyResultDac

        Dim dataResult As ZaiSwVerifyResultData = _
            dacResult.SelectData(userContext)

        Return dataResult

    End Function

    ''' <summary>
    ''' A calcTsuki of zero or less skips the recalculation; a positive value is passed to
    ''' ZandakaRecalcOnly as the month to recalculate.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData _
                     , ByVal resultData As ZaiSwVerifyResultData _
                     , ByVal calcTsuki As Integer)

        Dim sqlConnection As SqlConnection
        Dim dacVerify As New ZaiSwVerifyResultDac
        Dim sqlTransaction As SqlClient.SqlTransaction

        Try
            sqlConnection = Connection.Create("Pap05DB")
            sqlConnection.Open()

            ' The same connection and transaction go to both the write and the recalculation, so a
            ' failure in either undoes the other.
            sqlTransaction = sqlConnection.BeginTransaction()

            dacVerify.UpdateInsertData(userContext _
                                           , resultData _
                                           , sqlConnection _
                                           , sqlTransaction _
                                           , 0)

            If 0 < calcTsuki Then

                Dim logic = New Fw2.BusinessLogic.ZaiFw2ZandakaCalcLogic()
                ' The start month is read from the first row of M_ZaiBasicInfo, so resultData must
                ' carry at least one basic-info row whenever calcTsuki is positive.
                logic.ZandakaRecalcOnly(userContext _
                                                    , calcTsuki _
                                                    , resultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki _
                                                    , sqlConnection _
                                                    , sqlTransaction, userContext.SubSystemVersion)
                logic = Nothing

            End If

            sqlTransaction.Commit()
        Catch ex As Exception
            ' The transaction is Nothing if opening the connection or beginning the transaction
            ' failed, so only a started transaction is rolled back. Throw then rethrows the
            ' original exception with its stack.
            If Not sqlTransaction Is Nothing Then
                sqlTransaction.Rollback()
            End If
            Throw
        Finally
            ' The connection is closed and disposed on both success and failure; the transaction
            ' is disposed only inside this check, after its connection.
            If Not sqlConnection Is Nothing Then
                sqlConnection.Close()
                sqlConnection.Dispose()
                sqlConnection = Nothing
                If Not sqlTransaction Is Nothing Then
                    sqlTransaction.Dispose()
                    sqlTransaction = Nothing
                End If
            End If
            dacVerify = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' 指定された月の仕訳伝票、変更履歴データを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="kikbn">期区分</param>
    ''' <param name="tsuki">月(1-13)</param>
    ''' <param name="shiwakeInputStartTsuki">仕訳開始月</param>
    ''' <returns></returns>
    Public Function GetShiwakeForTsuki(ByVal userContext As UserContextData, _
                                       ByVal kikbn As Fw.Data.ZaiFwConst.KiKbn, _
                                       ByVal tsuki As Integer, _
                                       ByVal shiwakeInputStartTsuki As Integer) _
                    As ZaiSwVerifyResultData
        Dim dacResult As New ZaiSwVerifyResultDac

        Dim dataResult As New ZaiSwVerifyResultData
        dataResult.ZaiShiwakeDenpyoData = New Fw.Data.ZaiShiwakeDenpyoData
        dataResult.ZaiHistoryData = New Fw.Data.ZaiHistoryData
        '日付変換

        'chg　20160310 v1.1.0
        Dim fromDate As Date
        Dim toDate As Date

        Dim logic = New Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        fromDate = logic.GetTsukiFromDateDBLess(userContext, _
                                                kikbn, _
                                                tsuki, _
                                                shiwakeInputStartTsuki)
        toDate = logic.GetTsukiToDateDBLess(userContext, _
                                            kikbn, _
                                            tsuki, _
                                            shiwakeInputStartTsuki)
        logic = Nothing
        'chg_end

        '取得
        Dim dsResult = dacResult.GetShiwakeForTsuki(userContext.JimushoID, _
                                                    userContext.Komonsaki.NaibuID, _
                                                    fromDate, _
                                                    toDate, _
                                                    tsuki = 13)
        '変換
        dsResult.Tables(1).TableName = dataResult.ZaiHistoryData.M_ZaiHistory.TableName
        dataResult.ZaiShiwakeDenpyoData.Merge(dsResult.Tables(0))
        dataResult.ZaiHistoryData.Merge(dsResult.Tables(1))

        Return dataResult

    End Function
End Class
