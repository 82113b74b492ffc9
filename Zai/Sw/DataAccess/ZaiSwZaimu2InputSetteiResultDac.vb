' Loads and saves the settings for the first import of book journal history from financial
' journals into the second financial system. SelectData reads the client master and basic info for
' the user's office and internal ID. WriteData opens a Pap05DB connection, saves the input
' settings, then disposes the passed data object, reporting any failure as Pap05DBException.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 仕訳（財務）⇒(財務二)帳簿仕訳履歴初回取込のDAC処理クラス
''' </summary>
Public Class ZaiSwZaimu2InputSetteiResultDac

    Inherits ZaiDacBase

#Region "メソッド"

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>仕訳（財務）⇒(財務二)帳簿仕訳履歴初回取込</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSwZaimu2InputSetteiResultData
        Dim result As New ZaiSwZaimu2InputSetteiResultData

        ' 顧問先マスターを取得
        Dim komonsakiDac As New CmmKomonsakiInfoDac
        ' There is no Try block here, so exceptions from either DAC or the casts reach the caller
        ' unwrapped, unlike in WriteData.
        Dim rds As DataSet = komonsakiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        result.CmmKomonsakiInfo = DirectCast(rds, CmmKomonsakiInfoData)

        ' 基本情報を取得
        Dim basicDac As New ZaiBasicInfoDac
        rds = basicDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        result.ZaiBasicInfo = DirectCast(rds, ZaiBasicInfoData)

        Return result
    End Function

    ''' <summary>
    ''' データ書込
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="dataResult">データ書込結果内容</param>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiSwZaimu2InputSetteiResultData)

        Dim con As SqlConnection = Nothing

        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            Try

                ' 仕訳（財務）⇒(財務二)帳簿仕訳設定
                Dim zaiInputSettei As New ZaiInputSetteiDac
                zaiInputSettei.UpdateInfo(dataResult.ZaiInputSettei, Nothing, Nothing, userContext.SubSystemVersion, userContext.User.UserID)
                ' dataResult is disposed only after a successful update, so the caller must not
                ' use it afterwards.
                dataResult.Dispose()

            Catch ex As Exception
                ' The outer handler wraps this rethrow, so every failure, including opening the
                ' connection, surfaces as Pap05DBException.
                Throw
            Finally
                If Not con Is Nothing Then
                    ' The connection is closed by the inner Finally and disposed by the outer one,
                    ' whether the update succeeds or fails.
                    con.Close()
                End If
            End Try
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try

    End Sub

#End Region

End Class
