' Writes, deletes and counts cash-flow balance rows in M_ZaiCFZandaka on top of the base balance
' data-access class. InsertInfoZandaka inserts each row of the given dataset with Zandaka bounded
' by CutDataThirteen. DeleteInfoTokiZandakaData removes one period's rows for the office and
' client in the user context. GetZandakaCountByCFKamokuNaibuID counts nonzero balances for one
' cash-flow account. Each public method runs on the caller's connection and transaction when a
' connection is given and otherwise uses the base overloads without one, so a delete followed by
' inserts is atomic only when both share one transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' M_ZaiCFZandakaに対する操作を定義します。.
''' </summary>
''' <history>
'''   2008.04.03 コメント文を追加
''' </history>
<Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiCfCfZandakaDac
    Inherits ZaiCFZandakaDac

#Region " 公開メソッド "

    ''' <summary>
    ''' M_ZaiCFZandakaに対する追加処理を行います。
    ''' </summary>
    ''' <history>
    ''' 2007.09.18      新規作成
    ''' 2008.01.17      引数 ZaiCFZandakaDataのヘッダー部追加
    ''' </history>
    Overloads Sub InsertInfoZandaka(ByVal zandakaDataRow As ZaiCFZandakaData, _
                                          ByVal userContext As UserContextData, _
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                          Optional ByVal DataVersion As Integer = 0)

        Dim sql As New System.Text.StringBuilder("")
        ' The names are registered once and their values overwritten for each row, so one SQL text
        ' and one collection serve the whole loop.
        Dim paramC As New DacBase.ParameterCollection

        sql.Append("INSERT INTO M_ZaiCFZandaka ")
        sql.Append("   ( JimushoID, NaibuID, ")
        sql.Append("KiKbn, CFKamokuNaibuID, Zandaka, LastUpdateUserID, LastUpdateTime) ")
        sql.Append("VALUES    ( @JimushoID, @NaibuID, ")
        sql.Append("@KiKbn, @CFKamokuNaibuID, @Zandaka, @LastUpdateUserID, @LastUpdateTime) ")


        paramC.Add("@JimushoID")
        paramC.Add("@NaibuID")
        paramC.Add("@KiKbn")
        paramC.Add("@CFKamokuNaibuID")
        paramC.Add("@Zandaka")

        paramC.Add("@LastUpdateUserID")
        paramC.Add("@LastUpdateTime")

        ' One INSERT runs per row of M_ZaiCFZandaka, and an empty table inserts nothing. The key
        ' and period columns come from the row; the audit columns come from userContext and from
        ' Now(), read for each row.
        For Each Row As DataRow In zandakaDataRow.Tables("M_ZaiCFZandaka").Rows

            paramC.Item("@JimushoID").Value = Row("JimushoID")
            paramC.Item("@NaibuID").Value = Row("NaibuID")
            paramC.Item("@KiKbn").Value = Row("KiKbn")
            paramC.Item("@CFKamokuNaibuID").Value = Row("CFKamokuNaibuID")
            ' Zandaka goes through CutDataThirteen: DBNull is kept, and any other value goes to
            ' DecimalUtil.CutDecimal with bounds of plus and minus 9,999,999,999,999.
            paramC.Item("@Zandaka").Value = CutDataThirteen(Row("Zandaka"))

            paramC.Item("@LastUpdateUserID").Value = userContext.User.UserID
            paramC.Item("@LastUpdateTime").Value = Now()

            If con Is Nothing Then
                Me.ExecInsert(sql.ToString, paramC, DataVersion)
            Else
                Me.ExecInsert(con, trans, sql.ToString, paramC, DataVersion)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 期区分が引数と一致する財務残高を削除する
    ''' </summary>
    ''' <history>
    ''' 2007.10.10      新規作成
    ''' </history>
    Overloads Sub DeleteInfoTokiZandakaData(ByVal userContext As UserContextData, _
                                               ByVal tokiKikbn As Integer, _
                                             Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                             Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                             Optional ByVal DataVersion As Integer = 0)

        ' The office ID and client internal ID are taken from userContext, so only the period code
        ' is chosen by the caller.
        Dim sql As New StringBuilder
        sql.Append("")
        sql.Append("DELETE FROM M_ZaiCFZandaka ")
        sql.Append("WHERE  JimushoID = @JimushoID AND ")
        sql.Append("       NaibuID   = @NaibuID AND ")
        sql.Append("       Kikbn = @Kikbn")

        ' パラメータ設定
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@Kikbn", tokiKikbn)

        ' The DELETE text is executed through the base ExecInsert overloads, on the caller's
        ' connection and transaction when a connection is given.
        If con Is Nothing Then
            Me.ExecInsert(sql.ToString, param, DataVersion)
        Else
            Me.ExecInsert(con, trans, sql.ToString, param, DataVersion)
        End If
    End Sub

    ''' <summary>
    ''' 事務所ID、内部ID、ＣＦ科目内部IDを指定して、データ件数を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="cfKamokuNaibuID">ＣＦ科目内部ID</param>
    ''' <param name="con">SQL接続（省略可能・省略時は自動的に生成）</param>
    ''' <param name="trans">SQLトランザクション（省略可能・省略時は自動的に生成）</param>
    ''' <param name="DataVersion">データバージョン（省略可能・省略時は自動的に設定）</param>
    ''' <history>
    ''' 2009.02.25　【PAP02-01348】_2009/02/25_01 ○新規作成
    ''' </history>
    Public Function GetZandakaCountByCFKamokuNaibuID(ByVal userContext As UserContextData, _
                                                    ByVal cfKamokuNaibuID As Integer, _
                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal DataVersion As Integer = 0) As Integer

        Dim resData As DataSet
        Dim param As DacBase.ParameterCollection
        ' The result stays -1 when ExecSelect returns Nothing, which a caller can tell apart from
        ' a count of zero.
        Dim resCount As Integer = -1

        'SQL文の作成
        Dim sql As New StringBuilder
        sql.Append("SELECT ")
        sql.Append("    count(JimushoID) ")
        sql.Append("FROM ")
        sql.Append("    M_ZaiCFZandaka ")
        sql.Append("WHERE ")
        sql.Append("    JimushoID = @JimushoID AND ")
        sql.Append("    NaibuID = @NaibuID AND ")
        sql.Append("    CFKamokuNaibuID = @CFKamokuNaibuID AND ")
        ' Only rows whose KiKbn is 2 or 3 and whose balance is not zero are counted. A row with
        ' Zandaka 0, or with any other KiKbn, does not add to the result.
        sql.Append("    (KiKbn = 2 OR KiKbn = 3) AND ")
        sql.Append("    Zandaka <> 0")

        '　パラメータ設定
        param = New DacBase.ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@CFKamokuNaibuID", cfKamokuNaibuID)

        resData = New DataSet
        If con Is Nothing Then
            ' GetCountDataSet supplies a plain DataSet with one table for ExecSelect to fill, so
            ' the count lands in the first column of the first row.
            resData = ExecSelect(sql.ToString, param, AddressOf GetCountDataSet, DataVersion)
        Else
            resData = ExecSelect(con, trans, sql.ToString, param, AddressOf GetCountDataSet, DataVersion)
        End If

        If resData IsNot Nothing Then
            ' COUNT returns one row even when nothing matches, so three matching rows yield 3 and
            ' none yield 0. NullReplace.NInt converts the cell to an Integer.
            resCount = NullReplace.NInt(resData.Tables(0).Rows(0).Item(0))
        End If

        Return resCount
    End Function


    ''' <summary>
    ''' 項目データを取得する
    ''' </summary>
    ''' <history>
    ''' 2009.02.25　【PAP02-01348】_2009/02/25_01 ○新規作成
    ''' </history>
    Private Function GetCountDataSet() As DataSet

        ' The table is added empty and unnamed; its single column comes from the query result.
        Dim result As New DataSet
        result.Tables.Add(New DataTable)

        Return result

    End Function

#End Region

#Region " プライベートメソッド "

    ''' <summary>
    ''' 金額データを13桁の上限・下限でカットする
    ''' </summary>
    ''' <returns>カット後の金額データ</returns>
    ''' <history>
    ''' 2009.02.25　【PAP02-01348】_2009/02/25_01 ○新規作成
    ''' </history>
    Private Function CutDataThirteen(ByVal kingakuData As Object) As Object
        ' DBNull is returned unchanged, so a NULL balance stays NULL instead of reaching
        ' DecimalUtil.
        If IsDBNull(kingakuData) Then
            Return kingakuData
        End If

        Return DecimalUtil.CutDecimal(kingakuData, 9999999999999D, -9999999999999D)
    End Function

#End Region

End Class
