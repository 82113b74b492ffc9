' Saves the subsystem basic info and the input settings in one transaction on a new "Pap05DB"
' connection. An argument passed as Nothing skips its update. The work commits only after both
' updates finish; any failure rolls back, is rethrown, and is wrapped in Pap05DBException. The
' connection is closed in the inner Finally and disposed in the outer one.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Public Class ZaiSwShiwakeInputBaseResultDac
	Inherits ZaiDacBase


	''' <summary>
	''' データの書込みを行う
	''' </summary>
	''' <param name="userContext">ログインユーザ情報</param>
	''' <param name="InputSettei">入力設定データ。 変更がない場合はNothingとする</param>
	''' <param name="ZaiBasicInfo">サブシステム基本情報データ。 変更がない場合はNothingとする</param>
	Public Sub WriteData(ByVal userContext As UserContextData _
										 , ByVal InputSettei As ZaiInputSetteiData _
										 , ByVal ZaiBasicInfo As ZaiBasicInfoData _
										 )

		Dim con As SqlConnection

		'■■■■■■■
		'■ 接続 ■
		'■■■■■■■
		Try
			con = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
			con.Open()

			'■■■■■■■■■■■■■■■
			'■ トランザクション開始 ■
			'■■■■■■■■■■■■■■■
			Dim trans As SqlTransaction
			' Both DAC calls receive con and trans, so the two updates commit or roll back
			' together.
			trans = con.BeginTransaction
			Try

                   '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
                   '■ サブシステム基本情報データ更新処理 ■
                   '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
                   If Not ZaiBasicInfo Is Nothing Then
                       Dim dac1 As New ZaiFw2BasicInfoDac
                       dac1.UpdateInfoFw2ShiwakeSetteiInfo(ZaiBasicInfo, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                   End If

                   '■■■■■■■■■■■■■■■■■■■■■■■■■
                   '■ 入力設定データ更新処理 ■
                   '■■■■■■■■■■■■■■■■■■■■■■■■■
                   If Not InputSettei Is Nothing Then
					Dim dac2 As New ZaiInputSetteiDac
                       dac2.UpdateInfo(InputSettei, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                   End If

                   ' When both arguments are Nothing, an empty transaction is committed.
                   trans.Commit()
			Catch ex As Exception
				' Throw keeps the original exception so the outer Catch can wrap it.
				trans.Rollback()
				Throw
			Finally
				If con IsNot Nothing Then
					con.Close()
				End If
			End Try

		Catch ex As System.Exception
			' This also catches failures while opening the connection or starting the transaction.
			Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

           Finally
               If con IsNot Nothing Then
                   ' The outer Finally disposes the connection even when the inner block fails
                   ' before reaching its own Close.
                   con.Dispose()
               End If
           End Try

	End Sub

End Class
