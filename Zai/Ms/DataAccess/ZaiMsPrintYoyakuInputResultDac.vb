' Serves the print reservation input screen. SelectData reads the print reservation settings and
' the basic information for the current office and client into one
' ZaiMsPrintYoyakuInputResultData. WriteData saves the edited print reservation data back through
' ZaiPrintYoyakuDac without opening a transaction. After a successful update, WriteData disposes
' the result object that was passed in, so the caller must not use it afterwards.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ZaiMsPrintYoyakuInputResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsPrintYoyakuInputResultData

        Dim result As New ZaiMsPrintYoyakuInputResultData

        Dim dac As New Zai.Fw.DataAccess.ZaiPrintYoyakuDac
        result.ZaiPrintYoyaku = dac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        Nothing, _
                                        Nothing, _
                                        userContext.SubSystemVersion _
                                )
        Dim dac2 As New Zai.Fw.DataAccess.ZaiBasicInfoDac
        ' Unlike the print reservation read above, this call passes 0 as its last argument instead
        ' of the user context's SubSystemVersion.
        result.BasicInfoData = dac2.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        Nothing, _
                                        Nothing, _
                                        0)

        Return result

    End Function
#End Region

#Region "データ更新処理"
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsPrintYoyakuInputResultData)
        Dim dac As Zai.Fw.DataAccess.ZaiPrintYoyakuDac

        Try
            Using cn As System.Data.SqlClient.SqlConnection = Connection.Create("Pap05DB")
                cn.Open()

                Try
                    dac = New Zai.Fw.DataAccess.ZaiPrintYoyakuDac
                    dac.UpdateInfo( _
                                                        dataResult.ZaiPrintYoyaku, _
                                                        Nothing, _
                                                        Nothing, _
                                                        userContext.SubSystemVersion, _
                                                        userContext.User.UserID _
                                                        )
                    ' Dispose runs only when UpdateInfo returns normally; if the update fails, the
                    ' data is left undisposed and the exception goes on to the outer handler.
                    DirectCast(dataResult, IDisposable).Dispose()
                Catch ex As Exception
                    Throw
                Finally
                    cn.Close()
                End Try
            End Using
        Catch ex As Exception
            ' Every exception type is wrapped into Pap05DBException here, not only SqlException,
            ' and the original is kept as the inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Sub
#End Region
End Class
