' Loads and saves the data for the input settings screen. SelectData fills a result object with
' two separate reads: the client info from CmmKomonsakiInfoDac and the basic info from
' ZaiBasicInfoDac. Both reads are keyed by JimushoID, NaibuID and SubSystemVersion. WriteData
' passes the result's ZaiInputSettei to ZaiInputSetteiDac.UpdateInfo, disposes the result object
' after a successful update, and wraps any failure in Pap05DBException.
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess


Public Class ZaiSwSuitochoInputSetteiResultDac
	Inherits ZaiDacBase


	''' <summary>
	''' データの読込みを行う
	''' </summary>
	''' <param name="userContext">ログインユーザ情報</param>
	''' <returns>ZaiSwSuitochoInputSetteiResultData型の
	''' データが返される</returns>
	Public Function SelectData(ByVal userContext As UserContextData) _
											As ZaiSwSuitochoInputSetteiResultData

		Dim resultData As New ZaiSwSuitochoInputSetteiResultData
		Dim res As DataSet

		'■■■■■■■■■■■■■■■■■■■■
		'■ 事務所コードと内部コードの取得 ■
		'■■■■■■■■■■■■■■■■■■■■
		Dim KomonsakiDacDac As New CmmKomonsakiInfoDac
		' SelectData has no Try, so exceptions from either read reach the caller unwrapped, unlike
		' in WriteData.
		res = KomonsakiDacDac.SelectInfo(userContext.JimushoID, _
										userContext.Komonsaki.NaibuID, _
										Nothing, _
										Nothing, _
										userContext.SubSystemVersion)
		' The CType cast needs the returned DataSet to be a CmmKomonsakiInfoData; any other type
		' raises InvalidCastException.
		resultData.CmmKomonsakiInfo = CType(res, CmmKomonsakiInfoData)

		'■■■■■■■■■
		'■ 基本情報 ■
		'■■■■■■■■■
		Dim zaiBasicInfoDac As New ZaiBasicInfoDac
		res = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, _
										userContext.Komonsaki.NaibuID, _
										Nothing, _
										Nothing, _
										userContext.SubSystemVersion)
		' This cast needs the returned DataSet to be a ZaiBasicInfoData in the same way.
		resultData.ZaiBasicInfo = CType(res, ZaiBasicInfoData)

		Return resultData
	End Function

	''' <summary>
	''' データの書込みを行う
	''' </summary>
	''' <param name="userContext">ログインユーザ情報</param>
	''' <param name="dataResult">書込み対象のデータ</param>
	Public Sub WriteData(ByVal userContext As UserContextData, _
											 ByVal dataResult As ZaiSwSuitochoInputSetteiResultData)
		Dim con As SqlConnection

		'■■■■■■■
		'■ 接続 ■
		'■■■■■■■
		Try
			con = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
			con.Open()

			Try
				'■■■■■■■■■■■■■■■■■
				'■ データ更新処理 ■
				'■■■■■■■■■■■■■■■■■
				Dim InputDac As New ZaiInputSetteiDac
				' Nothing is passed for the connection and transaction, so the update does not run
				' on the con opened here.
				InputDac.UpdateInfo(dataResult.ZaiInputSettei, Nothing, Nothing, userContext.SubSystemVersion, userContext.User.UserID)
				' The result object is disposed only after a successful update. On failure the
				' caller still holds it undisposed.
				dataResult.Dispose()

			Catch ex As System.Exception

				' Throw keeps the original exception so the outer Catch can wrap it in
				' Pap05DBException.
				Throw

			Finally
				'■■■■■■■■■
				'■ 切断 ■
				'■■■■■■■■■
				If con IsNot Nothing Then
					con.Close()
				End If
			End Try

           Catch ex As System.Exception
               Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

           Finally
               If con IsNot Nothing Then
                   con.Dispose()
               End If
           End Try

	End Sub

End Class
