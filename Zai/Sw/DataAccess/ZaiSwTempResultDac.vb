' Writes temporary journal-voucher data for transaction entry. FixedKakuteiKbn updates the
' confirmation flag of the current user's temporary records in its own transaction. WriteData
' sends the first temporary voucher row, with its optional first sticky-note and history rows, as
' parameters to the UP_ZaiShiwakeDenpyoTempInsert stored procedure. The short WriteData overload
' fills the extra arguments with defaults. When the procedure creates a new voucher, the generated
' management number is copied back into the rows of the same dataResult, which is then returned.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Public Class ZaiSwTempResultDac
	Inherits ZaiDacBase

#Region "公開関数"

	''' <summary>
	''' 仮計情報確定区分更新を行います
	''' </summary>
	''' <param name="userContext">ログインユーザコンスタント</param>
	Public Sub FixedKakuteiKbn(ByVal userContext As UserContextData)
		' Cn starts as Nothing so the Finally blocks can tell whether Connection.Create ever
		' returned.
		Dim Cn As SqlConnection = Nothing

		Try
			Cn = Connection.Create("Pap05DB")
			Cn.Open()
			Dim tran As SqlTransaction = Cn.BeginTransaction()
			' The inner Try rolls back and rethrows on any failure of the update or Commit. The
			' outer Try wraps every exception, including connection failures, in Pap05DBException
			' and disposes the connection.
			Try
				Dim dac As New ZaiFw2ShiwakeDenpyoTempDac
				' The update is scoped by office, client internal ID and user ID, and it runs on
				' this method's own connection and transaction.
				dac.UpdateInfoFw2KakuteiKbnFixed(userContext.JimushoID, _
												 userContext.Komonsaki.NaibuID, _
												 userContext.User.UserID, _
												 Cn, tran, _
												 userContext.SubSystemVersion _
				)

				tran.Commit()
			Catch ex As Exception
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

	''' <summary>
	''' 仮計摘要情報データの書き込みを行います
	''' </summary>
	''' <param name="userContext">ログインユーザプロパティ</param>
	''' <param name="dataResult">取引結果データクラス</param>
	''' <returns>摘要データクラス</returns>
	Public Function WriteData(ByVal userContext As UserContextData, _
							  ByVal dataResult As ZaiSwTempResultData) As ZaiSwTempResultData
		' Defaults are a sort number of -1, both fiscal-year dates Nothing (the default Date,
		' later sent as DBNull), and both flags False.
		Return WriteData(userContext, dataResult, -1, Nothing, Nothing, False, False)
	End Function


	''' <summary>
	''' 仮計摘要情報データの書き込みを行います
	''' </summary>
	''' <param name="userContext">ログインユーザプロパティ</param>
	''' <param name="dataResult">取引結果データクラス</param>
	''' <returns>摘要データクラス</returns>
	Public Function WriteData(ByVal userContext As UserContextData, _
							  ByVal dataResult As ZaiSwTempResultData, _
										 ByVal inputSortNumber As Integer, _
										 ByVal jigyoNendoFrom As Date, _
										 ByVal jigyoNendoTo As Date, _
										 ByVal maininputkbn As Boolean, _
										 ByVal isMultiUserEnable As Boolean) As ZaiSwTempResultData

		' With no temporary voucher row, nothing is sent to the database and dataResult is
		' returned unchanged. Otherwise only row 0 is used and any further rows are ignored.
		If Not dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.Count.Equals(0) Then
			Dim shiwakeDenpyoTemp As ZaiShiwakeDenpyoTempData.T_ZaiShiwakeDenpyoTempRow = dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp(0)
			Dim Params As New ParameterCollection


			' @UserID comes from the logged-in user, while the office and client IDs come from the
			' voucher row itself rather than from userContext.
			Params.Add("@UserID", userContext.User.UserID)

			Params.Add("@JimushoID", shiwakeDenpyoTemp.JimushoID)
			Params.Add("@NaibuID", shiwakeDenpyoTemp.NaibuID)
			Params.Add("@DenpyoKanriNumber", shiwakeDenpyoTemp.DenpyoKanriNumber)
			Params.Add("@SerialNumber", shiwakeDenpyoTemp.NSerialNumber)
			Params.Add("@DeleteKbn", shiwakeDenpyoTemp.NDeleteKbn)

			'会計区分(0:財務 1:決算)
			Params.Add("@KessanKbn", shiwakeDenpyoTemp.NKessanKbn)
			'内部取引区分(0:一般(default) 1:内部)
			Params.Add("@NaibuTorihikiKbn", shiwakeDenpyoTemp.NNaibuTorihikiKbn)

			'入力表示順序番号(Default -1)
			Params.Add("@InputSortNumber", shiwakeDenpyoTemp.NInputSortNumber)
			'伝票番号[NULLABLE]
			Params.Add("@DenpyoNumber", shiwakeDenpyoTemp.NDenpyoNumber)
			'取引日付
			Params.Add("@DenpyoDate", shiwakeDenpyoTemp.NDenpyoDate)
			'借方科目名称内部ID
			Params.Add("@KariKamokuNaibuID", shiwakeDenpyoTemp.NKariKamokuNaibuID)
			'借方補助科目名称内部ID
			Params.Add("@KariHojoNaibuID", shiwakeDenpyoTemp.NKariHojoNaibuID)
			'借方部門コード内部ID
			Params.Add("@KariBumonNaibuID", shiwakeDenpyoTemp.NKariBumonNaibuID)
			'借方金額
			Params.Add("@KariKingaku", shiwakeDenpyoTemp.NKariKingaku)
			'借方入力区分
			Params.Add("@KariInputKbn", shiwakeDenpyoTemp.NKariInputKbn)
			'借方税率区分(0:入力なし 1:5% 2:0% 3:非課税4:その他)
			Params.Add("@KariZeiritsuKbn", shiwakeDenpyoTemp.NKariZeiritsuKbn)
			'借方課税区分
			Params.Add("@KariKazeiKbn", shiwakeDenpyoTemp.NKariKazeiKbn)
			'借方消費税請求区分(0:入力なし 1:内税 2:外税)
			Params.Add("@KariSeikyuKbn", shiwakeDenpyoTemp.NKariSeikyuKbn)

			'貸方科目名称内部ID
			Params.Add("@KashiKamokuNaibuID", shiwakeDenpyoTemp.NKashiKamokuNaibuID)
			'貸方補助科目名称内部ID
			Params.Add("@KashiHojoNaibuID", shiwakeDenpyoTemp.NKashiHojoNaibuID)
			'貸方部門コード内部ID
			Params.Add("@KashiBumonNaibuID", shiwakeDenpyoTemp.NKashiBumonNaibuID)
			'貸方金額
			Params.Add("@KashiKingaku", shiwakeDenpyoTemp.NKashiKingaku)
			'貸方入力区分
			Params.Add("@KashiInputKbn", shiwakeDenpyoTemp.NKashiInputKbn)
			'貸方税率区分(0:入力なし 1:5% 2:0% 3:非課税4:その他)
			Params.Add("@KashiZeiritsuKbn", shiwakeDenpyoTemp.NKashiZeiritsuKbn)
			'貸方課税区分
			Params.Add("@KashiKazeiKbn", shiwakeDenpyoTemp.NKashiKazeiKbn)
			'貸方消費税請求区分(0:入力なし 1:内税 2:外税)
			Params.Add("@KashiSeikyuKbn", shiwakeDenpyoTemp.NKashiSeikyuKbn)
			'金額	借方　【入力値】
			Params.Add("@Kingaku", shiwakeDenpyoTemp.NKingaku)
			'摘要
			Params.Add("@Tekiyo", shiwakeDenpyoTemp.NTekiyo)

			'@KakuninMarkNaibuID
			Params.Add("@KakuninMarkNaibuID", shiwakeDenpyoTemp.NKakuninMarkNaibuID)


			'入力スタイル区分(0:ノーマル １:シンプル)[NULLABLE]
			Params.Add("@InputStyleKbn", shiwakeDenpyoTemp.NInputStyleKbn)

			'モード区分(0:標準（初期値)1:旧_標準  2:キーボード)[NULLABLE]
			Params.Add("@ModeKbn", shiwakeDenpyoTemp.NModeKbn)

			'借方発生額
			Params.Add("@KariHasseigaku", shiwakeDenpyoTemp.NKariHasseigaku)
			'借方仮受消費税等
			Params.Add("@KariKariUkeShohizei", shiwakeDenpyoTemp.NKariKariUkeShohizei)
			'借方仮払消費税等
			Params.Add("@KariKariBaraiShohizei", shiwakeDenpyoTemp.NKariKariBaraiShohizei)
			'貸方発生額
			Params.Add("@KashiHasseigaku", shiwakeDenpyoTemp.NKashiHasseigaku)
			'貸方仮受消費税等
			Params.Add("@KashiKariUkeShohizei", shiwakeDenpyoTemp.NKashiKariUkeShohizei)
			'貸方仮払消費税等
			Params.Add("@KashiKariBaraiShohizei", shiwakeDenpyoTemp.NKashiKariBaraiShohizei)

			'@SakuseiKbn
			Params.Add("@SakuseiKbn", shiwakeDenpyoTemp.NSakuseiKbn)
			'@KakuteiKbn
			Params.Add("@KakuteiKbn", shiwakeDenpyoTemp.NKakuteiKbn)
			'@KoshinKbn
			Params.Add("@KoshinKbn", shiwakeDenpyoTemp.NKoshinKbn)
			'@TokureiName
			Params.Add("@TokureiName", shiwakeDenpyoTemp.NTokureiName)
			'@IsZeigakuOverWrite
			Params.Add("@IsZeigakuOverWrite", shiwakeDenpyoTemp.NIsZeigakuOverWrite)
			'@IsZeigakuDenpyoOmit
			Params.Add("@IsZeigakuDenpyoOmit", shiwakeDenpyoTemp.NIsZeigakuDenpyoOmit)

			'付箋
			Params.Add("@IsFusen", dataResult.ZaiFusenTemp.T_ZaiFusenTemp.Count <> 0)
			' Only the first sticky-note row is sent. When there is none, @IsFusen is False and
			' the four note parameters are DBNull, so the procedure still receives every parameter
			' name.
			If Not dataResult.ZaiFusenTemp.T_ZaiFusenTemp.Count.Equals(0) Then
				Dim fusenTemp As ZaiFusenTempData.T_ZaiFusenTempRow = dataResult.ZaiFusenTemp.T_ZaiFusenTemp(0)
				'@F_DeleteKbn
				Params.Add("@F_DeleteKbn", fusenTemp.NDeleteKbn)
				'@F_Fusen
				Params.Add("@F_FusenTitle", fusenTemp.NFusenTitle)
				Params.Add("@F_FusenText", fusenTemp.NFusenText)
				'@F_FusenColorKbn
				Params.Add("@F_FusenColorKbn", fusenTemp.NFusenColorKbn)
			Else
				'@F_DeleteKbn
				Params.Add("@F_DeleteKbn", DBNull.Value)
				'@F_Fusen
				Params.Add("@F_FusenTitle", DBNull.Value)
				Params.Add("@F_FusenText", DBNull.Value)
				'@F_FusenColorKbn
				Params.Add("@F_FusenColorKbn", DBNull.Value)
			End If

			' History follows the same pattern as the sticky note: @IsHistory tells whether a row
			' exists, and its three values are DBNull when none does. @ActionKinoKbn is always
			' "00".
			Params.Add("@IsHistory", dataResult.ZaiHistoryTemp.T_ZaiHistoryTemp.Count <> 0)
			Params.Add("@ActionKinoKbn", "00")
			If Not dataResult.ZaiHistoryTemp.T_ZaiHistoryTemp.Count.Equals(0) Then
				Dim historyTemp As ZaiHistoryTempData.T_ZaiHistoryTempRow = dataResult.ZaiHistoryTemp.T_ZaiHistoryTemp(0)
				'@H_Renban
				Params.Add("@H_Renban", historyTemp.NRenban)
				'@H_ActionKbn
				Params.Add("@H_ActionKbn", historyTemp.NActionKbn)
				'@H_UserID
				Params.Add("@H_UserID", historyTemp.NUserID)
			Else
				Params.Add("@H_Renban", DBNull.Value)
				Params.Add("@H_ActionKbn", DBNull.Value)
				Params.Add("@H_UserID", DBNull.Value)
			End If

			' @InsertInputSortNumber is the method argument, separate from the row's own
			' @InputSortNumber; the short overload passes -1.
			Params.Add("@InsertInputSortNumber", inputSortNumber)
			Params.Add("@MainInputKbn", maininputkbn)
			Params.Add("@IsMultiUserEnable", isMultiUserEnable)
			' Date is a value type, so comparing with Nothing tests for the default Date, and that
			' value is sent as DBNull. IIf evaluates both branches, which has no effect here
			' because neither branch has side effects.
			Params.Add("@Ins_DateFrom", IIf(jigyoNendoFrom = Nothing, DBNull.Value, jigyoNendoFrom))
			Params.Add("@Ins_DateTo", IIf(jigyoNendoTo = Nothing, DBNull.Value, jigyoNendoTo))

			Params.Add("@Ins_SubSystemID", userContext.SubSystemID)
			Params.Add("@Ins_SubSystemVersion", userContext.SubSystemVersion)
			Params.Add("@Ins_Identifier", "ShiwakeInput")
			Params.Add("@Ins_Paramater1", "Insert")
			Params.Add("@Ins_Paramater2", inputSortNumber.ToString)
			' {1} is jigyoNendoFrom, {0} the tab and {2} jigyoNendoTo, giving "from<TAB>to".
			' Unlike @Ins_DateFrom and @Ins_DateTo, default dates are not replaced here, so the
			' short overload sends the default Date text twice.
			Params.Add("@Ins_Paramater3", String.Format("{1}{0}{2}", vbTab, jigyoNendoFrom.ToString, jigyoNendoTo.ToString))
			Try
				' 仮計摘要情報登録プロシージャ実行
				Dim genDenNumber As Integer = CType(ExecScalar(CommandType.StoredProcedure, "UP_ZaiShiwakeDenpyoTempInsert", Params, userContext.SubSystemVersion), Integer)

				' The procedure's scalar result is converted to Integer. A DenpyoKanriNumber of -1
				' marks a new voucher: the generated number is written into the voucher row and
				' into the first sticky-note and history rows, so later calls with the same
				' dataResult address the stored record. For an existing voucher the returned value
				' is ignored.
				If shiwakeDenpyoTemp.DenpyoKanriNumber.Equals(-1) Then
					shiwakeDenpyoTemp.DenpyoKanriNumber = genDenNumber
					If Not dataResult.ZaiFusenTemp.T_ZaiFusenTemp.Count.Equals(0) Then
						dataResult.ZaiFusenTemp.T_ZaiFusenTemp(0).DenpyoKanriNumber = genDenNumber
					End If
					If Not dataResult.ZaiHistoryTemp.T_ZaiHistoryTemp.Count.Equals(0) Then
						dataResult.ZaiHistoryTemp.T_ZaiHistoryTemp(0).DenpyoKanriNumber = genDenNumber
					End If
				End If
			Catch ex As Exception
				' Only exceptions from the procedure call and the write-back are wrapped here;
				' exceptions raised while building the parameters propagate as they are.
				Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
			End Try
		End If
		Return dataResult
	End Function
#End Region
End Class
