' Deletes journal data for the current client as one unit across three tables. DeleteData opens
' its own connection and transaction. It then runs three deletions in order: sticky notes,
' journal-voucher extension rows, and finally the journal vouchers. Each deletion gets the same
' office and client IDs, date range, and AllDateKbn, DeleteKbn and KessanKbn values from
' dataResult. Any failure rolls all three back and reaches the caller as a Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSpShiwakeEraseResultDac
	Inherits Fw.DataAccess.ZaiDacBase

	''' <summary>
	''' 仕訳消去データアクセス層の結果データ
	''' </summary>
	Public Sub DeleteData(ByVal userContext As UserContextData, _
                              ByVal dataResult As Sp.Data.ZaiSpShiwakeEraseResultData)

		' Declared outside the Try so both Finally blocks can close and dispose it.
		Dim con As SqlClient.SqlConnection

		Try
			con = Framework.DataAccess.Connection.Create("Pap05DB")
			con.Open()
			' One transaction is shared by all three deletions, so either every deletion takes
			' effect at Commit or none does.
			Dim tran As SqlClient.SqlTransaction = con.BeginTransaction
			Try

                   ' Only the final voucher deletion also receives the literal "12" and the
                   ' current user ID.
                   Dim shiwakeDenpyoDac As New Fw2.DataAccess.ZaiFw2ShiwakeDenpyoDac()
                   Dim shiwakeDenpyoExtensionDac As New Fw2.DataAccess.ZaiFw2ShiwakeDenpyoExtensionDac()
                   Dim fusenDac As New Fw2.DataAccess.ZaiFw2FusenDac()

                   '新・財務２(付箋）
                   fusenDac.DeleteInfoFw2Fusen(userContext.JimushoID,
                                               userContext.Komonsaki.NaibuID,
                                               dataResult.FromDate,
                                               dataResult.ToDate,
                                               dataResult.AllDateKbn, 'そのまま設定する
                                               dataResult.DeleteKbn,
                                               dataResult.KessanKbn,
                                               con, tran, userContext.SubSystemVersion)

                   '新・財務２(仕訳伝票拡張）
                   shiwakeDenpyoExtensionDac.DeleteInfoFw2ShiwakeDenpyoExtension(userContext.JimushoID,
                                               userContext.Komonsaki.NaibuID,
                                               dataResult.FromDate,
                                               dataResult.ToDate,
                                               dataResult.AllDateKbn, 'そのまま設定する
                                               dataResult.DeleteKbn,
                                               dataResult.KessanKbn,
                                               con, tran, userContext.SubSystemVersion)

                   '仕訳伝票データを削除する
                   shiwakeDenpyoDac.DeleteInfoFw2ShiwakeDenpyo(userContext.JimushoID,
                                                               userContext.Komonsaki.NaibuID,
                                                               dataResult.FromDate,
                                                               dataResult.ToDate,
                                                               dataResult.AllDateKbn, 'そのまま設定する
                                                               dataResult.DeleteKbn,
                                                               dataResult.KessanKbn,
                                                               "12",
                                                               userContext.User.UserID,
                                                               con, tran, userContext.SubSystemVersion)

                   tran.Commit()
               Catch ex As Exception
				' Undoes whichever deletions already ran, then rethrows the original exception to
				' the outer handler.
				tran.Rollback()
				Throw
			Finally
				If Not con Is Nothing Then
					con.Close()
				End If
               End Try
           Catch ex As Exception
               ' Every failure, including the one rethrown after rollback, is wrapped here with
               ' the original kept as the inner exception.
               Throw New Framework.Library.Pap05DBException("データベースアクセス時に例外が発生しました", ex)
		Finally
			' Runs after the inner Finally has closed the connection, and also when Open or
			' BeginTransaction threw.
			If Not con Is Nothing Then
				con.Dispose()
			End If
		End Try
	End Sub

End Class
