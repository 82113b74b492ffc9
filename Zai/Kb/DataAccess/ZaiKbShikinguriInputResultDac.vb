' Reads and saves the cash-flow summary for the current client in two steps driven by KiKbn. With
' an empty KiKbn, SelectData loads the basic information, derives GyoshuKbn from it and loads the
' names for category 60; with any other KiKbn it loads the cash-flow rows for that KiKbn and
' GyoshuKbn, so the GyoshuKbn set by the first call must still be on the object for the second.
' WriteData replaces the stored rows for the client and KiKbn inside one transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports System.Data.SqlClient

''' <summary>
''' 第44・45号様式(資金繰り集計表)のデータアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiKbShikinguriInputResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="dataResult"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbShikinguriInputResultData) As ZaiKbShikinguriInputResultData
        Dim ds As DataSet
        If dataResult.KiKbn.Equals(String.Empty) Then

            ' 基本情報
            Dim basicInfoDac As New ZaiBasicInfoDac
            ds = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.BasicInfoData = ds
            ' Only the first basic-information row is read, so an empty table throws here. Values
            ' "2" and "3" are folded into "0": GyoshuKbn "3" becomes "0", while "1" stays "1".
            dataResult.GyoshuKbn = dataResult.BasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn
            If dataResult.GyoshuKbn = "2" OrElse dataResult.GyoshuKbn = "3" Then
                dataResult.GyoshuKbn = "0"
            End If

            ' 区分名No.60の区分名称情報を取得する
            Dim kbnDac As New ZaiKbnNameInfoDac
            ds = kbnDac.SelectInfoFwKbnNameID(userContext.JimushoID, 60, Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.KbnNameInfoData = ds


        Else
            ' 資金繰り集計表(生)
            Dim shikinGuriDac As New ZaiFw2ShikinGuriDac
            ds = shikinGuriDac.SelectInfoFw2ShikinGuri(userContext.JimushoID, userContext.Komonsaki.NaibuID, dataResult.KiKbn, dataResult.GyoshuKbn, Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.ShikinGuriData = ds
        End If

        Return dataResult
    End Function

    ''' <summary>
    ''' データの更新
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="dataResult"></param>
    ''' <remarks>
    ''' </remarks>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbShikinguriInputResultData)
        Dim con As SqlConnection = Nothing
        Try
            con = Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            Dim trans = con.BeginTransaction
            Try
                ' 資金繰り集計表(生)
                Dim shikinGuriDac As New ZaiFw2ShikinGuriDac
                ' Without ShikinGuriData nothing is deleted or written, yet the transaction still
                ' commits and dataResult is still disposed.
                If Not dataResult.ShikinGuriData Is Nothing Then
                    ' The existing rows for this client and KiKbn are deleted before the new ones
                    ' are written in the same transaction, so a failed insert also restores the
                    ' deleted rows through the rollback.
                    shikinGuriDac.DeleteInfoFw2ShikinGuri(userContext.JimushoID, userContext.Komonsaki.NaibuID, dataResult.KiKbn, con, trans, userContext.SubSystemVersion)
                    shikinGuriDac.InsertUpdateInfoFw2ShikinGuri(userContext.JimushoID, userContext.Komonsaki.NaibuID, dataResult.KiKbn, dataResult.ShikinGuriData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                dataResult.Dispose()
                trans.Commit()


            Catch ex As Exception
                trans.Rollback()
                Throw
            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try

        Catch ex As Exception
            ' Every failure is surfaced as Pap05DBException wrapping the original exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
