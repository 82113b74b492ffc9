' Builds the result for one screen by running a single query through ZaiFw2ShiwakeDenpyoTempDac,
' scoped to the caller's office, client and user. It then stores the returned data set on the
' result, cast to its typed count class. Any failure, including a failed cast, reaches the caller
' as a Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' 財務処理アクセスオブジェクト：資産振替伝票の未入力エラーかどうかを判定
''' </summary>
Public Class ZaiSwBunsanHanneiResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 資産振替伝票の決算区分が設定されていない伝票が、一件以上存在するかどうかをカウントして返す。
    ''' </summary>
    ''' <returns>取得件数データ</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSwBunsanHanneiResultData

        Try

            '返却用データセット
            Dim result As New ZaiSwBunsanHanneiResultData

            '資産振替伝票テーブルの決算区分が設定されていないデータをカウント
            Dim dac As New ZaiFw2ShiwakeDenpyoTempDac
            Dim ds As DataSet = dac.SelectInfoFw2FwkUserJoin(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.User.UserID, 1, Nothing, Nothing, 0)
            ' DirectCast throws InvalidCastException if the returned DataSet is not a
            ' CZaiShiwakeDenpyoTempCountData, and the Catch below wraps that as well.
            result.CZaiShiwakeDenpyoTempCount = DirectCast(ds, CZaiShiwakeDenpyoTempCountData)

            Return result

        Catch ex As Exception
            ' Callers only have to catch one exception type, and the original exception stays
            ' available as the inner exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

End Class
