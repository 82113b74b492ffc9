' Reads journal voucher rows for the daily totals report and saves the list of accounts that
' report uses. GetShiwakeDenpyoData joins fixed SQL fragments into a SELECT on
' V_ZaiShiwakeDenpyoOutput, takes the KessanKbn filter from GetSqlConditionKessanKbn, and binds
' the office, client and date range as parameters. RegistKamokuInfoData replaces the client's
' saved account rows in one transaction, calling ZaiSwNikkeiHyoKamokuInfoDac to delete and then
' insert. Both methods report database failures as Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports System.Data.SqlClient

''' -----------------------------------------------------------------------------
''' Project	 : Jalnorex.Ixvorio.Zai.Sw.DataAccess
''' Class	 : ZaiSwNikkeiHyoDac
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' 日計表出力処理用　DAC
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class ZaiSwNikkeiHyoDac
    Inherits ZaiDacBase

#Region "定数"

    ''' <summary>
    ''' KessanKbnAri is compared with the kessanKbn argument, while an inputTsuki equal to
    ''' KessanTsuki overrides that argument entirely.
    ''' </summary>
    Private Const KessanKbnAri As Integer = 1
    Private Const KessanKbnNashi As Integer = 0
    Private Const KessanTsuki As Integer = 13
    'SelectのSQL文
    Private Const SelectSqlSelectTable As String = "SELECT * FROM V_ZaiShiwakeDenpyoOutput "
    ''' <summary>
    ''' The date range includes both ends, and only rows with DeleteKbn = 0 are returned.
    ''' </summary>
    Private Const SelectSqlWhere As String = "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoDate >= @FromDate AND DenpyoDate <= @ToDate AND DeleteKbn = 0 "
    Private Const SelectSqlKessanKbnKessanTsuki As String = "AND KessanKbn = 2"

    Private Const SelectSqlKessanKbnKessanAri As String = "AND (KessanKbn = 1 OR KessanKbn = 0)"
    Private Const SelectSqlKessanKbnKessanNashi As String = "AND KessanKbn = 0"

#End Region

#Region " 定数定義 "


#End Region

#Region " 内部処理用メソッド "

    '''<summary>
    ''' 勘定科目情報を登録する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="nikkeiHyoData">日計表データ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2004/09/06  Created
    ''' </history>
    Public Sub RegistKamokuInfoData(ByVal userContext As UserContextData, ByVal nikkeiHyoData As ZaiSwNikkeiHyoData)
        Dim con As SqlConnection = Nothing

        Dim dac As New ZaiSwNikkeiHyoKamokuInfoDac

        Try

            con = Connection.Create("Pap05DB")
            con.Open()

            'Main処理
            Dim trans As SqlTransaction = con.BeginTransaction()

            ' Deleting and inserting in one transaction means a failed insert rolls back to the
            ' old account list; both calls pass 0 as the final argument.
            Try
                '既存データ削除
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, 0)

                '新規データ挿入
                dac.RegistKamokuInfoData(userContext, nikkeiHyoData.NikkeihyoOutputMeisaiData, con, trans, 0)

                trans.Commit()

            Catch ex As Exception
                trans.Rollback()
                Throw
            End Try

        Catch ex As Exception
            ' Exceptions from the called RegistKamokuInfoData are already Pap05DBException, so
            ' those end up wrapped twice.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' GLからの出力データを取得する。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>出力データ</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2004/08/16  Created
    ''' 2004/10/31  更新
    ''' </history>
    Public Function GetShiwakeDenpyoData(ByVal userContext As UserContextData, ByVal fromDate As Date, ByVal toDate As Date, _
            ByVal inputTsuki As Integer, _
            ByVal kessanKbn As Integer) _
                    As VZaiShiwakeDenpyoData

        Dim vZaiShiwakeDenpyoData As VZaiShiwakeDenpyoData

        Try

            Dim params As New DacBase.ParameterCollection
            Dim sql As String
            ' Example: inputTsuki 13 yields "... DenpyoDate <= @ToDate AND DeleteKbn = 0 AND
            ' KessanKbn = 2"; only the filter is concatenated, and all caller values go in as
            ' parameters.
            sql = SelectSqlSelectTable & SelectSqlWhere & GetSqlConditionKessanKbn(inputTsuki, kessanKbn)

            params.Add("@JimushoID", userContext.JimushoID)
            params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

            params.Add("@FromDate", fromDate)
            params.Add("@ToDate", toDate)

            ' GetZaiShiwakeDenpyoDataaSet is passed as a callback that supplies an empty
            ' VZaiShiwakeDenpyoData, and the returned DataSet is cast back to that type.
            vZaiShiwakeDenpyoData = CType(
                ExecSelect(sql, params, AddressOf GetZaiShiwakeDenpyoDataaSet, 0),
                VZaiShiwakeDenpyoData)

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

        Return vZaiShiwakeDenpyoData

    End Function

    Private Function GetZaiShiwakeDenpyoDataaSet() As DataSet

        Dim shiwakeDenpyoData As New VZaiShiwakeDenpyoData
        ' With CaseSensitive set, string comparisons inside this table, such as Select filters and
        ' sorting, treat upper and lower case as different.
        shiwakeDenpyoData.V_ZaiShiwakeDenpyo.CaseSensitive = True
        Return shiwakeDenpyoData

    End Function

    ''' <summary>
    ''' Examples: inputTsuki 13 gives KessanKbn = 2 whatever kessanKbn is; inputTsuki 5 with
    ''' kessanKbn 1 gives KessanKbn 1 or 0; inputTsuki 5 with kessanKbn 0, or any value other than
    ''' 1, gives KessanKbn = 0 only.
    ''' </summary>
    Private Function GetSqlConditionKessanKbn(ByVal inputTsuki As Integer, ByVal kessanKbn As Integer) _
                As String

        If inputTsuki = KessanTsuki Then
            Return SelectSqlKessanKbnKessanTsuki
        Else
            If kessanKbn = KessanKbnAri Then
                Return SelectSqlKessanKbnKessanAri
            Else
                Return SelectSqlKessanKbnKessanNashi
            End If
        End If
    End Function

#End Region

End Class
