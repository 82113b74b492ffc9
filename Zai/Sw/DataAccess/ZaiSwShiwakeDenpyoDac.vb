' Reads and writes M_ZaiShiwakeDenpyo rows limited to the JimushoID and NaibuID of the user
' context. Two maximum queries return a single scalar through the GetMaxDataSet factory. The other
' methods update one row's fields or mark rows deleted by setting DeleteKbn to 1, so no rows are
' removed. Each write method takes an optional connection and transaction. With no connection it
' calls the framework overload that takes none; otherwise it runs on the caller's connection so
' several writes can share one transaction. Any exception is rethrown as Pap05DBException with the
' original as its inner exception.
Imports System.Text
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 財務会計：M_ZaiShiwakeDenpyo用データアクセスクラス
''' </summary>
Public Class ZaiSwShiwakeDenpyoDac
       Inherits ZaiShiwakeDenpyoDac


#Region " SelectData関連 "
	''' <summary>
	''' [出納帳]仕訳伝票番号の最大値を取得する
	''' </summary>
	Public Function GetMaxDenpyoNumber(ByVal userContext As UserContextData _
																		, ByVal fromDate As Date _
																		, ByVal toDate As Date _
																		, ByVal tsukisu As Integer _
																		) As Integer
		' Only a successful query reaches the Return, so the initial 0 is always overwritten.
		Dim maxDenpyoNumber As Integer = 0
		Try
			Dim sql As New StringBuilder
			sql.Append(" SELECT")
			' ISNULL turns the NULL that MAX gives over no rows into 0, so the result always has
			' one row and Rows(0)(0) below stays valid.
			sql.Append("     ISNULL(MAX(DenpyoNumber),0)")
			sql.Append(" FROM")
			sql.Append("    M_ZaiShiwakeDenpyo")
			sql.Append(" WHERE")
			sql.Append("     JimushoID = @jimushoID")
			sql.Append(" AND NaibuID = @naibuID")
			' Both date bounds are inclusive, so a slip dated exactly on toDate is counted.
			sql.Append(" AND DenpyoDate >= @fromDate")
			sql.Append(" AND DenpyoDate <= @toDate")
			' Rows marked deleted by the delete methods below are ignored, so their numbers do not
			' raise the maximum.
			sql.Append(" AND DeleteKbn = 0")
			' A tsukisu of 13 counts only KessanKbn '2' rows, and any other value, such as 1 or
			' 12, counts only '0' and '1' rows. The two groups are numbered independently.
			If tsukisu = 13 Then
				sql.Append(" AND KessanKbn = '2'")
			Else
				sql.Append(" AND (KessanKbn = '0' OR KessanKbn = '1')")
			End If

			Dim paramColl As New ParameterCollection
               paramColl.Add("@JimushoID", userContext.JimushoID)
               paramColl.Add("@NaibuID", userContext.Komonsaki.NaibuID)
               paramColl.Add("@FromDate", fromDate)
               paramColl.Add("@ToDate", toDate)

			' GetMaxDataSet is passed as the factory for the DataSet that ExecSelect returns.
			Dim ds As DataSet = ExecSelect(sql.ToString, paramColl, AddressOf GetMaxDataSet)

			' The single scalar is in the first row and first column of the first table.
			maxDenpyoNumber = NullReplace.NInt(ds.Tables(0).Rows(0)(0))

		Catch ex As Exception
			' The message is kept constant and the cause travels as the inner exception.
			Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
		End Try

		Return maxDenpyoNumber
	End Function

	''' <summary>
	''' [出納帳]入力用整理番号の最大値を取得する
	''' </summary>
	Public Function GetMaxInputSortNumber(ByVal userContext As UserContextData) As Integer
		' The initial 0 is replaced on every path that returns, because failures throw.
		Dim maxInputSortNumber As Integer = 0
		Try
			Dim sql As New StringBuilder
			sql.Append(" SELECT ")
			sql.Append("     ISNULL(MAX(InputSortNumber),0) ")
			sql.Append(" FROM ")
			sql.Append("     M_ZaiShiwakeDenpyo ")
			' Unlike GetMaxDenpyoNumber, this has no date, DeleteKbn or KessanKbn condition, so
			' the maximum covers all of the tenant's rows, including deleted ones.
			sql.Append(" WHERE ")
			sql.Append("     JimushoID = @jimushoID ")
			sql.Append(" AND NaibuID = @naibuID ")

               Dim paramColl As New ParameterCollection
               paramColl.Add("@JimushoID", userContext.JimushoID)
               paramColl.Add("@NaibuID", userContext.Komonsaki.NaibuID)

               Dim ds As DataSet = ExecSelect(sql.ToString, paramColl, AddressOf GetMaxDataSet)

               ' The cell is read at position (0)(0), as in GetMaxDenpyoNumber.
               maxInputSortNumber = NullReplace.NInt(ds.Tables(0).Rows(0)(0))

		Catch ex As Exception
			Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
		End Try

		Return maxInputSortNumber
	End Function

	''' <summary>
	''' 最大値結果用DataSet取得
	''' </summary>
	Private Function GetMaxDataSet() As DataSet
		' The DataSet starts with one empty table named MaxDataTable, which the callers reach as
		' Tables(0).
		Dim dataSet As New DataSet
		dataSet.Tables.Add("MaxDataTable")
		Return dataSet
	End Function

#End Region


	''' <summary>
	''' Overwrites the number, Tekiyo, the classification columns and the amount columns of the
	''' single row matched by JimushoID, NaibuID and SerialNumber, and returns the result of
	''' ExecUpdate.
	''' </summary>
	Public Function UpdateInfoToTanaoroshi(
			ByVal userContext As UserContextData,
			ByVal value As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow,
			Optional ByVal con As SqlConnection = Nothing,
			Optional ByVal trans As SqlTransaction = Nothing) As Integer
		' -1 never reaches the caller: ExecUpdate either assigns a value or throws, and the throw
		' is rewrapped.
		Dim ret As Integer = -1	'戻り値

		Try
			Dim paramColl As ParameterCollection
			Dim sql As New StringBuilder

			sql.Append(" UPDATE M_ZaiShiwakeDenpyo")
			sql.Append(" SET")
			sql.Append("     DenpyoNumber = @denpyoNumber,")
			sql.Append("     Tekiyo = @tekiyo,")
			sql.Append("     KariInputKbn = @kariInputKbn,")
			sql.Append("     KariZeiritsuKbn = @kariZeiritsuKbn,")
			sql.Append("     KariKazeiKbn = @kariKazeiKbn,")
			sql.Append("     KariSeikyuKbn = @kariSeikyuKbn,")
			sql.Append("     KashiInputKbn = @kashiInputKbn,")
			sql.Append("     KashiZeiritsuKbn = @kashiZeiritsuKbn,")
			sql.Append("     KashiKazeiKbn = @kashiKazeiKbn,")
			sql.Append("     KashiSeikyuKbn = @kashiSeikyuKbn,")
               sql.Append("     Kingaku = @kingaku,")
               sql.Append("     KariKingaku=@KariKingaku,")
               sql.Append("     KariHasseigaku=@KariHasseigaku,")
               sql.Append("     KariKariUkeShohizei=@KariKariUkeShohizei,")
               sql.Append("     KariKariBaraiShohizei=@KariKariBaraiShohizei,")
               sql.Append("     KashiKingaku=@KashiKingaku,")
               sql.Append("     KashiHasseigaku=@KashiHasseigaku,")
               sql.Append("     KashiKariUkeShohizei=@KashiKariUkeShohizei,")
               sql.Append("     KashiKariBaraiShohizei=@KashiKariBaraiShohizei")
               sql.Append(" WHERE")
			sql.Append("     JimushoID = @jimushoID")
			sql.Append(" AND NaibuID = @naibuID")
			' There is no DeleteKbn condition, so a row already marked deleted is still updated.
			sql.Append(" AND SerialNumber = @serialNumber")

               ' パラメータコレクションの設定
               paramColl = New ParameterCollection
               paramColl.Add("@denpyoNumber", value.DenpyoNumber)
               paramColl.Add("@tekiyo", value.Tekiyo)
               paramColl.Add("@kariInputKbn", value.KariInputKbn)
               paramColl.Add("@kariZeiritsuKbn", value.KariZeiritsuKbn)
               paramColl.Add("@kariKazeiKbn", value.KariKazeiKbn)
               paramColl.Add("@kariSeikyuKbn", value.KariSeikyuKbn)
               paramColl.Add("@kashiInputKbn", value.KashiInputKbn)
               paramColl.Add("@kashiZeiritsuKbn", value.KashiZeiritsuKbn)
               paramColl.Add("@kashiKazeiKbn", value.KashiKazeiKbn)
               paramColl.Add("@kashiSeikyuKbn", value.KashiSeikyuKbn)
               paramColl.Add("@kingaku", value.Kingaku)
               paramColl.Add("@jimushoID", userContext.JimushoID)
               paramColl.Add("@naibuID", userContext.Komonsaki.NaibuID)
               paramColl.Add("@serialNumber", value.SerialNumber)
               ' The amount columns take the N-prefixed row properties, while the columns above
               ' take the plain ones.
               paramColl.Add("@KariKingaku", value.NKariKingaku)
               paramColl.Add("@KariHasseigaku", value.NKariHasseigaku)
               paramColl.Add("@KariKariUkeShohizei", value.NKariKariUkeShohizei)
               paramColl.Add("@KariKariBaraiShohizei", value.NKariKariBaraiShohizei)
               paramColl.Add("@KashiKingaku", value.NKashiKingaku)
               paramColl.Add("@KashiHasseigaku", value.NKashiHasseigaku)
               paramColl.Add("@KashiKariUkeShohizei", value.NKashiKariUkeShohizei)
               paramColl.Add("@KashiKariBaraiShohizei", value.NKashiKariBaraiShohizei)

               ' データの書き込み
               If con Is Nothing Then
                   ret = ExecUpdate(sql.ToString, paramColl)
               Else
                   ret = ExecUpdate(con, trans, sql.ToString, paramColl)
               End If

           Catch ex As System.Exception
               Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

           End Try

           Return ret
       End Function

	''' <summary>
	''' [単一]伝票の削除を行う
	''' </summary>
	''' <param name="userContext">ログインユーザ情報</param>
	''' <param name="serialNumber">削除対象のシリアルナンバー</param>
	Public Function DeleteInfoToTanaoroshi(ByVal userContext As UserContextData, _
									 ByVal serialNumber As Integer, _
									 Optional ByVal con As SqlConnection = Nothing, _
									 Optional ByVal trans As SqlTransaction = Nothing) As Integer
		' The initial -1 is always replaced by ExecDelete's result or skipped by a throw.
		Dim ret As Integer = -1	'戻り値

		Try
			Dim sql As New StringBuilder
               Dim paramColl As ParameterCollection

               sql.Append(" UPDATE M_ZaiShiwakeDenpyo")
               ' This is a soft delete. Unlike DeleteDenpyo, it leaves LastUpdateUserID and
               ' LastUpdateTime unchanged.
               sql.Append(" SET DeleteKbn=1")
               sql.Append(" WHERE")
               sql.Append("     JimushoID = @jimushoID")
               sql.Append(" AND NaibuID = @naibuID")
               sql.Append(" AND SerialNumber = @serialNumber")

               ' パラメータコレクションの設定
               paramColl = New ParameterCollection
               paramColl.Add("@jimushoID", userContext.JimushoID)
               paramColl.Add("@naibuID", userContext.Komonsaki.NaibuID)
               paramColl.Add("@serialNumber", serialNumber)

               ' データの書き込み
               If con Is Nothing Then
                   ret = ExecDelete(sql.ToString, paramColl)
               Else
                   ret = ExecDelete(con, trans, sql.ToString, paramColl)
               End If

           Catch ex As System.Exception
               Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

           End Try

           Return ret
       End Function

	''' <summary>
	''' [複数]伝票の削除を行う
	''' </summary>
	Public Function DeleteDenpyo(ByVal userContext As UserContextData, _
						 ByVal serialNumberList As List(Of Integer), _
						 Optional ByVal con As SqlConnection = Nothing, _
						 Optional ByVal trans As SqlTransaction = Nothing) As Integer
		' 0 is returned for an empty request without touching the database.
		Dim ret As Integer = 0    ' 戻り値

		Try
			' Returning early also prevents building an empty IN () list.
			If serialNumberList Is Nothing OrElse serialNumberList.Count = 0 Then
				Return 0
			End If

               ' For example, the list {3, 7, 12} becomes "3,7,12", which is placed into the IN
               ' clause as literals rather than parameters.
               Dim serialNumberListStr As String = String.Join(",", serialNumberList.Select(Function(i) i.ToString()).ToArray())

               ' パラメータコレクションの設定
               Dim paramColl = New ParameterCollection
               paramColl.Add("@JimushoID", userContext.JimushoID)
               paramColl.Add("@NaibuID", userContext.Komonsaki.NaibuID)
			paramColl.Add("@LastUpdateUserID", userContext.User.UserID)
			' DateTime.Now is read once on the application side, so every row marked in one call
			' gets the same LastUpdateTime.
			paramColl.Add("@LastUpdateTime", System.DateTime.Now)

               ' データの書き込み
               If con Is Nothing Then
                   ' Both branches build the same statement text, so any change to the SQL must be
                   ' made in both.
                   ret = ExecUpdate(String.Format("UPDATE M_ZaiShiwakeDenpyo " & _
                                                  "  SET DeleteKbn = 1   " & _
												   "  , LastUpdateUserID = @LastUpdateUserID   " & _
												   "  , LastUpdateTime = @LastUpdateTime" & _
												   " WHERE JimushoID = @JimushoID " & _
                                                  "  AND NaibuID = @NaibuID " & _
                                                  "  AND SerialNumber IN ({0})", serialNumberListStr), _
                                   paramColl)
               Else
                   ' This branch runs on the caller's connection and transaction, so the soft
                   ' delete commits or rolls back with the caller's other work.
                   ret = ExecUpdate(con, trans, String.Format("UPDATE M_ZaiShiwakeDenpyo " & _
                                                               "  SET DeleteKbn = 1   " & _
															"  , LastUpdateUserID = @LastUpdateUserID   " & _
															"  , LastUpdateTime = @LastUpdateTime" & _
															" WHERE JimushoID = @JimushoID " & _
															 "  AND NaibuID = @NaibuID " & _
                                                            "  AND SerialNumber IN ({0})", serialNumberListStr), _
                                       paramColl)
               End If

           Catch ex As System.Exception
               Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

           End Try

           Return ret
       End Function

   End Class
