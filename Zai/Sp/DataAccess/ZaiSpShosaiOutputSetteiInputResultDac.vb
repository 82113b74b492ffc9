' Loads and saves the detailed-statement output settings for the current client. SelectData reads
' report names, output style and basic information, each keyed by office and client IDs, into one
' result. UpdateData writes back only the output style, so changes to the other two parts are not
' saved by this class.
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 詳細内訳書出力設定のデータアクセス層の結果List用データアクセスクラス。
''' </summary>
Public Class ZaiSpShosaiOutputSetteiInputResultDac
  Inherits Fw.DataAccess.ZaiDacBase

  ''' <summary>
  ''' 詳細内訳書出力設定画面の白紙状態データを取得する関数
  ''' </summary>
  Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) _
                                        As Zai.Sp.Data.ZaiSpShosaiOutputSetteiInputResultData
    Try
      Dim resultData As New Zai.Sp.Data.ZaiSpShosaiOutputSetteiInputResultData

      '帳票名称取得
      Dim chohyoNameDac As New Fw.DataAccess.ZaiChohyoNameDac
      Dim data As DataSet

      data = chohyoNameDac.SelectInfo(userContext.JimushoID _
                                    , userContext.Komonsaki.NaibuID _
                                    , Nothing _
                                    , Nothing _
                                    , userContext.SubSystemVersion)

      ' Each property is set only when its lookup returned data. Otherwise it keeps the result
      ' object's default.
      If Not (data Is Nothing) Then
        resultData.ZaiChohyoName = CType(data, Fw.Data.ZaiChohyoNameData)
      End If

      'OutputStyle取得
      Dim outputstyleDac As New Fw.DataAccess.ZaiOutputStyleDac
      data = outputstyleDac.SelectInfo(userContext.JimushoID _
                                    , userContext.Komonsaki.NaibuID _
                                    , Nothing _
                                    , Nothing _
                                    , userContext.SubSystemVersion)

      If Not (data Is Nothing) Then
        resultData.ZaiOutputStyle = CType(data, Fw.Data.ZaiOutputStyleData)
      End If

      'Basic情報取得
      Dim basicInfoDac As New Fw.DataAccess.ZaiBasicInfoDac
      data = basicInfoDac.SelectInfo(userContext.JimushoID _
                                    , userContext.Komonsaki.NaibuID _
                                    , Nothing _
                                    , Nothing _
                                    , userContext.SubSystemVersion)

      If Not (data Is Nothing) Then
        resultData.ZaiBasicInfo = CType(data, Fw.Data.ZaiBasicInfoData)
      End If

      Return resultData

    Catch ex As Exception
      ' Any exception from the three lookups or casts reaches the caller as Pap05DBException.
      Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
    End Try
  End Function

  ''' <summary>
  ''' Expects a result such as one from SelectData. When ZaiOutputStyle is Nothing, the connection
  ''' is opened and closed without writing anything.
  ''' </summary>
  Public Sub UpdateData(ByVal userContext As Framework.Data.UserContextData, _
                        ByVal resultData As Zai.Sp.Data.ZaiSpShosaiOutputSetteiInputResultData)

    Dim con As SqlClient.SqlConnection

    Try
      con = Connection.Create("Pap05DB")
      con.Open()

      Try
        'OutputStyle更新
        Dim outputstyleDac As New Fw.DataAccess.ZaiOutputStyleDac
        If Not (resultData.ZaiOutputStyle Is Nothing) Then
          outputstyleDac.UpdateInfo(resultData.ZaiOutputStyle, Nothing, Nothing, userContext.SubSystemVersion, userContext.User.UserID)
        End If

      Catch ex As Exception
        ' Rethrown as it is. The outer handler wraps only SqlException, so other errors reach the
        ' caller unwrapped.
        Throw

      Finally
        If Not con Is Nothing Then
          con.Close()
        End If
      End Try

    Catch ex As SqlClient.SqlException
      Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
    Finally
      ' Disposes the connection after the inner Finally has closed it, including when Open itself
      ' threw.
      If Not con Is Nothing Then
        con.Dispose()
      End If
    End Try
  End Sub

End Class
