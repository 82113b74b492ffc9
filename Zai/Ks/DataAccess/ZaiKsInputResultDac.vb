' Loads and saves the financial-statement input data for the office and client held in the user
' context, one table-specific DAC per table. SelectData fills one ZaiKsInputResultData from seven
' separate reads, and DeleteInsertData writes seven of its sets back inside one SQL transaction.
' The two methods cover different sets: client info and output style are read but not written, and
' the two appropriation sets are written but not read here. SelectZaiKsInput sets OutputKbn to 0
' for one row of M_ZaiKessanshoChukiSho.
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Public Class ZaiKsInputResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' Each read passes no connection or transaction, so the seven reads are independent and not
    ''' isolated from one another. Any failure, including a failed cast, is wrapped in
    ''' Pap05DBException.
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiKsInputResultData
        Try

            Dim result As New ZaiKsInputResultData
            Dim ds As DataSet

            '顧問先情報
            Dim komonsakiInfoDac As New CmmKomonsakiInfoDac
            ds = komonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                             Nothing, Nothing, userContext.SubSystemVersion)
            ' DirectCast requires SelectInfo to return the typed set itself. Any other DataSet
            ' raises InvalidCastException, which the catch below wraps.
            result.CmmKomonsakiInfoData = DirectCast(ds, CmmKomonsakiInfoData)

            '決算書
            Dim kessanshoDac As New ZaiKessanshoDac
            ds = kessanshoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                         Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoData = DirectCast(ds, ZaiKessanshoData)

            '財務諸表出力様式
            Dim outputStyleDac As New ZaiOutputStyleDac
            ds = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                           Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiOutputStyleData = DirectCast(ds, ZaiOutputStyleData)

            '決算書役員貸借用
            Dim yakuinKansayakuDac As New ZaiKessanshoYakuinKansayakuDac
            ds = yakuinKansayakuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                               Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoYakuinKansayakuData = DirectCast(ds, ZaiKessanshoYakuinKansayakuData)

            '決算書株主
            Dim kabunushiDac As New ZaiKessanshoKabunushiDac
            ds = kabunushiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                         Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoKabunushiData = DirectCast(ds, ZaiKessanshoKabunushiData)

            '決算書中期大
            Dim chukiDaiDac As New ZaiKessanshoChukiDaiDac
            ds = chukiDaiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoChukiDaiData = DirectCast(ds, ZaiKessanshoChukiDaiData)

            '決算書中期小
            Dim chukiShoDac As New ZaiKessanshoChukiShoDac
            ds = chukiShoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoChukiShoData = DirectCast(ds, ZaiKessanshoChukiShoData)

            Return result
        Catch ex As System.Exception
            ' Every exception type is caught here, not only SqlException, so callers see one
            ' exception type for any failure in the reads.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' 共通情報をデータベースに登録する
    ''' </summary>
    ''' <param name="resultData"></param>
    ''' <remarks></remarks>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal resultData As ZaiKsInputResultData)

        ' This is declared outside the Try so that both Finally blocks can see it, even when
        ' Connection.Create or Open fails.
        Dim con As SqlConnection = Nothing

        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            ' Every DeleteInfo and InsertInfo below receives this connection and transaction, so
            ' either all the replaced tables change or none do.
            Dim trans As SqlTransaction = con.BeginTransaction()

            Try

                Dim ds As DataSet

                '--------------------------
                ' 情報の登録
                '--------------------------

                '決算書中期大 
                Dim chukiDaiDac As New ZaiKessanshoChukiDaiDac
                ds = resultData.ZaiKessanshoChukiDaiData
                ' A set left as Nothing skips that table entirely, and its existing rows stay as
                ' they are. A non-empty set replaces all of that office's and client's rows.
                If Not ds Is Nothing Then
                    ' The delete must come before the insert, so that the new rows do not sit
                    ' beside the old ones for the same office and client.
                    chukiDaiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    chukiDaiDac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '決算書中期小 
                Dim chukiShoDac As New ZaiKessanshoChukiShoDac
                ds = resultData.ZaiKessanshoChukiShoData
                If Not ds Is Nothing Then
                    chukiShoDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    chukiShoDac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '決算書
                Dim kessanshoDac As New ZaiKessanshoDac
                ds = resultData.ZaiKessanshoData
                If Not ds Is Nothing Then
                    kessanshoDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    kessanshoDac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '決算書株主
                Dim kabunushiDac As New ZaiKessanshoKabunushiDac
                ds = resultData.ZaiKessanshoKabunushiData
                If Not ds Is Nothing Then
                    kabunushiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    kabunushiDac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' 決算書理益金処分目
                Dim riekikinShobunDac As New ZaiKessanshoRiekikinShobunDac
                ' SelectData never fills this set or the name set below. They are written only
                ' when the caller has assigned them.
                ds = resultData.ZaiKessanshoRiekikinShobunData
                If Not ds Is Nothing Then
                    riekikinShobunDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    riekikinShobunDac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' 決算書理益金処分名称
                Dim riekikinShobunNameDac As New ZaiKessanshoRiekikinShobunNameDac
                ds = resultData.ZaiKessanshoRiekikinShobunNameData
                If Not ds Is Nothing Then
                    riekikinShobunNameDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    riekikinShobunNameDac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '決算書役員貸借用
                Dim yakuinKansayakuDac As New ZaiKessanshoYakuinKansayakuDac
                ds = resultData.ZaiKessanshoYakuinKansayakuData
                If Not ds Is Nothing Then
                    yakuinKansayakuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    yakuinKansayakuDac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' Commit is reached only when all seven optional replacements succeed. Any failure
                ' jumps to the Rollback below.
                trans.Commit()

            Catch ex As Exception

                ' Rollback undoes every delete and insert done so far. The bare Throw then
                ' rethrows the original exception with its stack trace.
                trans.Rollback()
                Throw

            Finally

                If Not con Is Nothing Then
                    ' Closing happens here, before the outer Catch runs. The outer Finally then
                    ' disposes the same connection.
                    con.Close()
                End If

            End Try

        Catch ex As SqlException

            ' Only a SqlException is wrapped here, including one from Connection.Create or Open.
            ' Any other exception, such as one from a DAC, propagates unchanged.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)

        Finally

            If Not con Is Nothing Then
                con.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 【目的】 決算書中期小テーブルから指定した小科目IDの出力区分を更新する
    ''' </summary>
    ''' <param name="naibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectZaiKsInput(ByVal userContext As UserContextData, _
                    ByVal shoOutputKbn As Boolean, ByVal jimushoID As String, ByVal naibuID As Integer, ByVal daiKomokuID As Integer, ByVal shoKomokuID As Integer) As DataSet
        Dim con As SqlConnection = Nothing
        Dim params As New ParameterCollection

        ' When shoOutputKbn is False, the caller's daiKomokuID and shoKomokuID are ignored and the
        ' fixed IDs 2 and 3 are used instead. For example, False with 5 and 7 still updates the
        ' row with DaiKomokuID 2 and ShoKomokuID 3.
        If shoOutputKbn = False Then
            daiKomokuID = 2
            shoKomokuID = 3
        End If


        Dim sql As String = ""
        ' Despite the Select name, this builds an UPDATE that clears OutputKbn to 0 on the rows
        ' matching all four key columns. All values go in as parameters.
        sql = sql & "UPDATE M_ZaiKessanshoChukiSho "
        sql = sql & "SET OutputKbn = 0 "
        sql = sql & "WHERE "
        sql = sql & "DaiKomokuID = @DaiKomokuID "
        sql = sql & "AND "
        sql = sql & "ShoKomokuID = @ShoKomokuID "
        sql = sql & "AND "
        sql = sql & "JimushoID = @JimushoID "
        sql = sql & "AND "
        sql = sql & "NaibuID = @NaibuID "

        '検索条件のキーを設定
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@DaiKomokuID", daiKomokuID)
        params.Add("@ShoKomokuID", shoKomokuID)

        If con Is Nothing Then
            ' Both branches make the same ExecUpdate call. No connection or transaction is passed,
            ' so the update commits on its own.
            ExecUpdate(sql, params, 0)
        Else
            ExecUpdate(sql, params, 0)
        End If

        ' The method always returns Nothing. Callers get no row count or data back.
        Return Nothing
    End Function

End Class
