' Loads the blank-state data for the report-original settings screen. It reads the report names
' for the whole office, then the account system with the given internal ID. Each result is stored
' only when its lookup returns data.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 詳細内訳書原本設定のデータアクセス層の結果List用データアクセスクラス。
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpShosaiOutputSetteiGenponInputResultDac
    Inherits Fw.DataAccess.ZaiDacBase

    ''' <summary>
    ''' 詳細内訳書原本設定画面の白紙状態データを取得する関数
    ''' </summary>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData, _
                               ByVal kamokuTaikeiNaibuID As Integer) As Zai.Sp.Data.ZaiSpShosaiOutputSetteiGenponInputResultData
        Try
            Dim resultData As New Zai.Sp.Data.ZaiSpShosaiOutputSetteiGenponInputResultData

            Dim chohyoNameDac As New Fw2.DataAccess.ZaiFw2ChohyoNameDac
            Dim data As DataSet

            ' Report names are fetched by office ID alone, not per client.
            data = chohyoNameDac.SelectInfoFw2ByJimushoID(userContext.JimushoID _
                                        , Nothing _
                                        , Nothing _
                                        , userContext.SubSystemVersion)

            If Not (data Is Nothing) Then
                resultData.ZaiChohyoName = CType(data, Fw.Data.ZaiChohyoNameData)
            End If

            '科目体系
            Dim dac As New Fw.DataAccess.ZaiKamokuTaikeiDac
            ' Uses SelectInfo2, keyed by the office ID and the kamokuTaikeiNaibuID argument.
            data = dac.SelectInfo2(userContext.JimushoID _
                                        , kamokuTaikeiNaibuID _
                                        , Nothing _
                                        , Nothing _
                                        , userContext.SubSystemVersion)

            If Not (data Is Nothing) Then
                resultData.ZaiKamokuTaikei = CType(data, Fw.Data.ZaiKamokuTaikeiData)
            End If

            Return resultData
        Catch ex As Exception
            ' Any exception from either lookup or cast is wrapped with the original kept inside.
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

End Class
