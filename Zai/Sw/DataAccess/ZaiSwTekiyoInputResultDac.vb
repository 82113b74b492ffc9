' Reads and writes the data behind the description (tekiyo) input result for transaction entry.
' SelectData loads four tables for the logged-in user's office and client into one
' ZaiSwTekiyoInputResultData. WriteData takes such an object back and writes only the table chosen
' by its TagetTekiyo value, inside one transaction on the Pap05DB connection.
Option Explicit On
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>取引登録用　摘要入力結果DACクラス</summary>
Public Class ZaiSwTekiyoInputResultDac
	Inherits ZaiDacBase

#Region "公開関数"
	''' <summary>
	''' 取引登録用　摘要入力結果データの取得を行います
	''' </summary>
	''' <param name="userContext">ログインユーザコンスタント</param>
	Public Function SelectData(ByVal userContext As UserContextData) As ZaiSwTekiyoInputResultData
		Dim dt As DataSet
		Dim ret As New ZaiSwTekiyoInputResultData
		Dim zaiTekiyoRensoDac As ZaiFw2TekiyoRensoDac
		Dim zaiTekiyoKeyDac As ZaiFw2TekiyoKeyDac
		Dim zaiTekiyoKeyMeisaiDac As ZaiFw2TekiyoKeyMeisaiDac

		zaiTekiyoRensoDac = New ZaiFw2TekiyoRensoDac
		zaiTekiyoKeyDac = New ZaiFw2TekiyoKeyDac
		zaiTekiyoKeyMeisaiDac = New ZaiFw2TekiyoKeyMeisaiDac

		Dim zaiTekiyoCodeDac As New ZaiTekiyoCodeDac

		'F連想テーブルから取得
		dt = zaiTekiyoRensoDac.SelectInfo( _
					userContext.JimushoID, _
					userContext.Komonsaki.NaibuID, _
					Nothing, _
					Nothing, _
					userContext.SubSystemVersion()
		)
		' SelectInfo returns a DataSet that is cast to the typed dataset; CType throws
		' InvalidCastException if the returned object is not of that type. The same dt variable is
		' reused for each of the four reads.
		ret.ZaiTekiyoRenso = CType(dt, ZaiTekiyoRensoData)

		'Fキーワードテーブルから取得
		dt = zaiTekiyoKeyDac.SelectInfo( _
					userContext.JimushoID, _
					userContext.Komonsaki.NaibuID, _
					Nothing, _
					Nothing, _
					userContext.SubSystemVersion()
		)
		ret.ZaiTekiyoKey = CType(dt, ZaiTekiyoKeyData)

		'Fキーワード摘要テーブルから取得
		dt = zaiTekiyoKeyMeisaiDac.SelectInfo( _
					userContext.JimushoID, _
					userContext.Komonsaki.NaibuID, _
					Nothing, _
					Nothing, _
					userContext.SubSystemVersion()
		)
		ret.ZaiTekiyoKeyMeisai = CType(dt, ZaiTekiyoKeyMeisaiData)

		'摘要コードテーブルから取得
		dt = zaiTekiyoCodeDac.SelectInfo(
					userContext.JimushoID, _
					userContext.Komonsaki.NaibuID, _
					Nothing, _
					Nothing, _
					userContext.SubSystemVersion()
		)
		ret.ZaiTekiyoCode = CType(dt, ZaiTekiyoCodeData)

		Return ret
	End Function

	''' <summary>
	''' 取引登録用　摘要入力結果データの書き込みを行います
	''' </summary>
	Public Sub WriteData(ByVal userContext As UserContextData, _
						 ByVal dataResult As ZaiSwTekiyoInputResultData)
		Dim Cn As SqlConnection

		' The outer Try turns any failure, including creating or opening the connection, into a
		' Pap05DBException wrapping the original exception, and its Finally disposes the
		' connection.
		Try
			Cn = Connection.Create("Pap05DB")
			Cn.Open()

			Dim tran As SqlTransaction = Cn.BeginTransaction()

			Try
				Dim zaiTekiyoRensoDac As ZaiFw2TekiyoRensoDac
				Dim zaiTekiyoKeyDac As ZaiFw2TekiyoKeyDac
				Dim zaiTekiyoKeyMeisaiDac As ZaiFw2TekiyoKeyMeisaiDac

				zaiTekiyoRensoDac = New ZaiFw2TekiyoRensoDac
				zaiTekiyoKeyDac = New ZaiFw2TekiyoKeyDac
				zaiTekiyoKeyMeisaiDac = New ZaiFw2TekiyoKeyMeisaiDac

				Dim zaiTekiyoCodeDac As New ZaiFw2TekiyoCodeDac

				' TagetTekiyo picks the target: 0 inserts the association row, 1 inserts keyword
				' data, 2 inserts or updates the description code. Any other value writes nothing,
				' but the transaction is still committed.
				If dataResult.TagetTekiyo = 0 Then
					zaiTekiyoRensoDac.InsertInfo( _
						dataResult.ZaiTekiyoRenso, _
						Cn, _
						tran, _
						userContext.SubSystemVersion, _
						userContext.User.UserID
					)
				ElseIf dataResult.TagetTekiyo = 1 Then
					'Fキーワード
					If Not dataResult.HasKeyExisted Then
						' When HasKeyExisted is True, only the keyword-detail row below is
						' inserted, so a detail can be added under an existing keyword without
						' inserting the keyword again.
						zaiTekiyoKeyDac.InsertInfo( _
							dataResult.ZaiTekiyoKey, _
							cn, _
							tran, _
							userContext.SubSystemVersion, _
							userContext.User.UserID
						)
					End If
					'Fキーワード摘要
					zaiTekiyoKeyMeisaiDac.InsertInfo( _
						dataResult.ZaiTekiyoKeyMeisai, _
						cn, _
						tran, _
						userContext.SubSystemVersion, _
						userContext.User.UserID
					)
				ElseIf dataResult.TagetTekiyo = 2 Then
					'摘要コード
					If Not dataResult.HasCodeUpdated Then
						' HasCodeUpdated False inserts a new code row; True sends the same data to
						' UpdateInfo instead.
						zaiTekiyoCodeDac.InsertInfo( _
							dataResult.ZaiTekiyoCode, _
							Cn, _
							tran, _
							userContext.SubSystemVersion, _
							userContext.User.UserID
						)
					Else
						zaiTekiyoCodeDac.UpdateInfo( _
							dataResult.ZaiTekiyoCode, _
							Cn, _
							tran, _
							userContext.SubSystemVersion, _
							userContext.User.UserID
						)
					End If
				End If

				' dataResult is disposed before Commit, so callers must not use it after a
				' successful call.
				dataResult.Dispose()

				tran.Commit()

			Catch ex As Exception
				' A failure in any write or in Commit rolls back everything written here, then
				' rethrows to the outer handler, which wraps it.
				tran.Rollback()
				Throw
			Finally
				If Not Cn Is Nothing Then Cn.Close()
			End Try
		Catch ex As Exception
			Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
		Finally
			If Not Cn Is Nothing Then Cn.Dispose()
		End Try
	End Sub

#End Region

End Class
