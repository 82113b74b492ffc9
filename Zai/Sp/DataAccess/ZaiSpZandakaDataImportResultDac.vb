' Replaces account balance data within a connection and transaction the caller owns. It deletes
' the existing balances for each period division in the list, then inserts the supplied balance
' rows in one call.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Public Class ZaiSpZandakaDataImportResultDac
    Inherits DacBase

    ''' <summary>
    ''' The deletes and the insert share con and trans, so the caller's commit or rollback applies
    ''' to the whole replacement.
    ''' </summary>
    Public Sub WriteKamokuZandaka(ByVal userContext As UserContextData, _
                                  ByVal zandakaData As ZaiKamokuZandakaData, _
                                  ByVal kiKubun As ArrayList, _
                                  ByVal con As System.Data.SqlClient.SqlConnection, _
                                  ByVal trans As System.Data.SqlClient.SqlTransaction)

        Dim fw2KamokuZandakaDac As New Fw2.DataAccess.ZaiFw2KamokuZandakaDac

        ' Exceptions are rethrown unchanged, leaving rollback to whoever owns the transaction. The
        ' deletes run before the insert so old rows for those periods are gone first.
        Try
            Dim kikbn As Integer

            '（期区分１、２、３、前繰２）毎の繰り返し
            For Each kikbn In kiKubun

                '当期分から前繰2期分のデータまで順に削除していく
                fw2KamokuZandakaDac.DeleteInfoFw2Kikbn(userContext, kikbn, con, trans, 0)

            Next

            '残高テーブルへの追加処理　期区分１、２、３、前繰２期分の金額データを３件追加保存する

            fw2KamokuZandakaDac.InsertInfo(zandakaData, con, trans, 0, userContext.User.UserID)

        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
