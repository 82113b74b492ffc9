' Reads the temporary journal-entry rows for the current office, client and user, and returns them
' inside a ZaiSpIjyoRestoreShoriResultData. The query itself lives in ZaiFw2ShiwakeDenpyoTempDac.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' 異常データ復元処理結果DACクラス
''' </summary>
Public Class ZaiSpIjyoRestoreShoriResultDac
    Inherits ZaiDacBase

#Region "SELECT処理"
    ''' <summary>
    ''' 処理結果 SELECT処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>処理結果データ</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSpIjyoRestoreShoriResultData
        Dim dataResult As ZaiSpIjyoRestoreShoriResultData

        ' Every failure is rethrown as Pap05DBException, including a failed cast.
        Try
            dataResult = New ZaiSpIjyoRestoreShoriResultData

            ' 書き込まれてしまったデータを取得する。
            With New ZaiFw2ShiwakeDenpyoTempDac
                ' 顧問先DB以外の データセット 取得
                Dim data = .SelectInfoFw2FwkUserJoin(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                     userContext.User.UserID, 0, Nothing, Nothing, 0)

                ' CType throws if the returned dataset cannot be converted to
                ' CZaiShiwakeDenpyoTempCountData.
                dataResult.CZaiShiwakeDenpyoTempCount = CType(data, CZaiShiwakeDenpyoTempCountData)
            End With

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

        Return dataResult
    End Function
#End Region
End Class
