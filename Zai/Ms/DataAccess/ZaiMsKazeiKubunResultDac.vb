' Saves the tax-category master maintenance screen in one transaction. It updates the basic info
' when that is present and then, when present, corrects the tax categories through the Fw2 DAC for
' the user's office and client. Any exception rolls back both steps, and a SqlException reaches
' the caller wrapped in Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.Data.SqlClient

''' <summary>
''' 【財務】課税区分マスタメンテデータアクセスクラス
''' </summary>
Public Class ZaiMsKazeiKubunResultDac
    Inherits ZaiDacBase

    Public Sub UpdateData(
        ByVal UserContext As UserContextData,
        ByVal resultData As ZaiMsKazeiKubunResultData)

        Dim con As SqlConnection = Nothing
        Dim trans As SqlTransaction
        Try
            ' コネクションを作成する
            con = Connection.Create("Pap05DB")

            ' コネクションオープン
            con.Open()

            ' トランザクション開始
            trans = con.BeginTransaction()

            Try

                Dim zaiBasicInfoData As ZaiBasicInfoData = resultData.ZaiBasicInfo
                If zaiBasicInfoData IsNot Nothing Then
                    Dim basicInfoDac As ZaiBasicInfoDac = New ZaiBasicInfoDac
                    ' Only the data, the connection and the transaction are passed; no data
                    ' version or user ID is given, unlike the basic-info update in the
                    ' account-item DAC.
                    basicInfoDac.UpdateInfo(resultData.ZaiBasicInfo, con, trans)
                End If

                '源本間違いの補正
                If Not resultData.ZaiFwKazeiKbnData Is Nothing Then
                    Dim zaiFw2KazeiKbnDac As ZaiFw2KazeiKbnDac = New ZaiFw2KazeiKbnDac
                    ' The office and client IDs travel beside the dataset, and the call shares con
                    ' and trans, so the correction commits only together with the basic-info
                    ' update.
                    zaiFw2KazeiKbnDac.UpdateInfoFw2KazeiKbn(UserContext.JimushoID,
                                                            UserContext.Komonsaki.NaibuID,
                                                            resultData.ZaiFwKazeiKbnData,
                                                            con, trans)
                End If


                ' データを挿入する
                trans.Commit()
            Catch ex As Exception
                ' 例外発生時、ロールバック
                trans.Rollback()
                Throw
            Finally
                ' コネクションクローズ
                If (con IsNot Nothing) Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlException
            ' The original SqlException is kept as the inner exception of the Pap05DBException.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' コネクションの破棄
            If (trans IsNot Nothing) Then
                ' Here the transaction is disposed as well, before the connection it belongs to.
                trans.Dispose()
            End If
            If (con IsNot Nothing) Then
                con.Dispose()
            End If
        End Try

    End Sub

End Class
