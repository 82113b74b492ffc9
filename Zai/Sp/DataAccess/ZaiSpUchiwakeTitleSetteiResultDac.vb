' Reads and saves breakdown-statement title settings for one form number through the Fw2
' data-access class. SelectData passes the whole user context, so the class picks the office and
' customer scope from it. UpdateData opens its own connection and passes the dataset to the Fw2
' update. No transaction is started in this class.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Public Class ZaiSpUchiwakeTitleSetteiResultDac
    Inherits ZaiDacBase

#Region "内訳タイトル設定"

    ''' <summary>
    ''' データ取得（一覧）メソッド
    ''' </summary>
    ''' <param name="userContext">ユーザー権限</param>
    ''' <param name="chohyoNumber">帳表番号</param>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData, _
                               ByVal chohyoNumber As Integer) As ZaiSpUchiwakeTitleSetteiResultData
        Try

            Dim resultData As New ZaiSpUchiwakeTitleSetteiResultData
            Dim ds As DataSet ' ZaiGokeiUchiwakeData
            Dim dac As New Fw2.DataAccess.ZaiFw2GokeiUchiwakeDac

            ' The user context and the subsystem version both go to the Fw2 method, which decides
            ' the key columns for the read.
            ds = dac.SelectInfoFw2ChohyoNumber(userContext, chohyoNumber, dataVersion:=userContext.SubSystemVersion)

            ' A Nothing result leaves ZaiGokeiUchiwake as the new result object holds it, so
            ' callers must allow for an empty property.
            If Not ds Is Nothing Then
                resultData.ZaiGokeiUchiwake = CType(ds, ZaiGokeiUchiwakeData)
            End If

            Return resultData
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' データ保存メソッド 
    ''' </summary>
    ''' <param name="userContext">ユーザー権限</param>
    ''' <param name="resultData">結果格納Dataset</param>
    ''' <remarks></remarks>
    Public Sub UpdateData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpUchiwakeTitleSetteiResultData)
        Dim con As SqlClient.SqlConnection
        Try
            'コネクション取得
            con = Connection.Create("Pap05DB")
            con.Open()
            Try

                Dim dac As New Fw2.DataAccess.ZaiFw2GokeiUchiwakeDac
                'データ更新
                If Not resultData.ZaiGokeiUchiwake Is Nothing Then
                    ' The update receives Nothing for both connection and transaction rather than
                    ' the connection opened above.
                    dac.UpdateInfo(resultData.ZaiGokeiUchiwake, Nothing, Nothing, dataVersion:=userContext.SubSystemVersion, userID:=userContext.User.UserID)
                End If

            Catch ex As Exception
                ' Exceptions are rethrown unchanged here, so the Finally still closes the
                ' connection before the outer handler sees them.
                Throw
            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            ' Only SqlException is turned into Pap05DBException. Other exception types, for
            ' example from Connection.Create, propagate as they are.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try

    End Sub

#End Region

End Class
