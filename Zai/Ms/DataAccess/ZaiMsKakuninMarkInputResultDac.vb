' Loads and saves confirmation-mark data for the user's office and client. SelectData reads it at
' the user's subsystem version and wraps it in the result object. UpdateData takes that object
' back and writes the mark data, skipping the write when it is Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.Data.SqlClient

''' <summary>
''' 【財務】データアクセスクラス
''' </summary>
Public Class ZaiMsKakuninMarkInputResultDac
    Inherits ZaiDacBase
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectData(
        ByVal userContext As UserContextData) _
        As ZaiMsKakuninMarkInputResultData

        Dim resultData As ZaiMsKakuninMarkInputResultData = New ZaiMsKakuninMarkInputResultData

        ' ------------------------------
        ' 【財務】確認マスタ
        ' ------------------------------
        Dim zaiKakuninMarkDac As ZaiKakuninMarkDac = New ZaiKakuninMarkDac
        Dim zaikakuninMarkSet As DataSet = zaiKakuninMarkDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)
        ' CType requires SelectInfo to have produced a ZaiKakuninMarkData; any other DataSet type
        ' throws InvalidCastException here.
        resultData.ZaiKakuninMarkData = CType(zaikakuninMarkSet, ZaiKakuninMarkData)

        Return resultData
    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="resultData">結果データ</param>
    Public Sub UpdateData(
        ByVal userContext As UserContextData,
        ByVal resultData As ZaiMsKakuninMarkInputResultData)

        Dim con As SqlConnection = Nothing

        ' The outer Try turns SqlException into Pap05DBException and disposes the connection,
        ' while the inner Try closes it, so Close always runs before Dispose.
        Try
            ' コネクションを作成する
            con = Connection.Create("Pap05DB")

            ' コネクションオープン
            con.Open()

            Try
                Dim zaiKakuninMarkDac As ZaiKakuninMarkDac = New ZaiKakuninMarkDac
                ' When the mark data is Nothing, the connection is still opened and closed, but no
                ' write is made.
                If resultData.ZaiKakuninMarkData IsNot Nothing Then
                    ' The call receives Nothing for connection and transaction, not con, along
                    ' with the fixed arguments 0 and "".
                    zaiKakuninMarkDac.UpdateInfo(
                        resultData.ZaiKakuninMarkData,
                        Nothing,
                        Nothing,
                        0, "")
                End If

            Catch ex As Exception
                ' Rethrows unchanged with its stack trace, so a SqlException still reaches the
                ' outer handler.
                Throw
            Finally
                ' コネクションクローズ
                If (con IsNot Nothing) Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlException
            ' Only SqlException is wrapped, keeping the original as the inner exception; every
            ' other exception reaches the caller as it was thrown.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' コネクションの破棄
            If (con IsNot Nothing) Then
                con.Dispose()
            End If
        End Try

    End Sub
End Class
