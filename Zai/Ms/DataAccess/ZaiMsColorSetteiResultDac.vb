' Reads and saves ZaiReportCategory rows for the color-setting screen. SelectData loads them for
' the office and internal ID in the user context. WriteData writes them back through the same data
' access class, inside one transaction on its own connection, and any failure becomes a
' Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 色設定結果データアクセスクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiMsColorSetteiResultDac
    Inherits ZaiDacBase

#Region " マスタ取得処理 "

    ''' <summary>
    ''' データを取得します
    ''' </summary>
    ''' <param name="userContext">業務利用共通情報</param>
    ''' <returns>ZAI表示区分表データ定義</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsColorSetteiResultData
        Dim result As ZaiMsColorSetteiResultData

        result = New ZaiMsColorSetteiResultData()

        Dim categoryDac As ZaiReportCategoryDac
        Dim dataSet As DataSet

        categoryDac = New ZaiReportCategoryDac()

        dataSet = categoryDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID,,, userContext.SubSystemVersion)
        ' The cast throws InvalidCastException if the returned dataset is not
        ' ZaiReportCategoryData.
        result.ZaiReportCategory = DirectCast(dataSet, ZaiReportCategoryData)

        Return result
    End Function

    ''' <summary>
    ''' データを更新します
    ''' </summary>
    ''' <param name="userContext">業務利用共通情報</param>
    ''' <param name="dataResult">色設定結果データ</param>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsColorSetteiResultData)
        Dim con As System.Data.SqlClient.SqlConnection = Nothing
        Dim tran As System.Data.SqlClient.SqlTransaction = Nothing

        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            'トランザクション生成
            tran = con.BeginTransaction()

            Try
                Dim categoryDac As ZaiReportCategoryDac

                categoryDac = New ZaiReportCategoryDac()
                ' The update runs on this connection and transaction and is given the user ID.
                categoryDac.UpdateInfo(dataResult.ZaiReportCategory, con, tran, userContext.SubSystemVersion, userContext.User.UserID)

                ' dataResult is disposed before the commit, so callers must not use it after
                ' WriteData, even if the commit fails.
                dataResult.Dispose()

                tran.Commit()

            Catch ex As Exception
                ' Roll back and rethrow; the outer handler wraps the exception.
                tran.Rollback()
                Throw
            Finally
                If (con IsNot Nothing) Then
                    con.Close()
                End If
            End Try
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            ' con is still Nothing if Connection.Create threw.
            If (con IsNot Nothing) Then
                con.Dispose()
            End If
        End Try
    End Sub

#End Region
End Class
