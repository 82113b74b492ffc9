Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.Data.SqlClient

''' <summary>
''' 【財務】基本情報データアクセスクラス
''' </summary>
Public Class ZaiMsBasicInfoResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 基本情報データ取得: the basic information of the client and what its screens show with
    ''' it. IsDenshiChoboAvailable is left False.
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsBasicInfoResultData
        Dim result As New ZaiMsBasicInfoResultData
        Dim jimushoID As String = userContext.JimushoID
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim version As Integer = userContext.SubSystemVersion

        Try
            result.ZaiBasicInfoData = DirectCast(New ZaiBasicInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiBasicInfoData)
            result.ZaiZenshaNinzuData = DirectCast(New ZaiZenshaNinzuDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiZenshaNinzuData)
            result.CmmKomonsakiInfoData = DirectCast(New CmmKomonsakiInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), CmmKomonsakiInfoData)
            result.CmmKomonsakiEarlyShohizeiInfoData = DirectCast(New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), CmmKomonsakiEarlyShohizeiInfoData)
            result.CmmKomonsakiInvoiceData = DirectCast(New CmmKomonsakiInvoiceInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), CmmKomonsakiInvoiceInfoData)
            result.ZaiKbnNameInfoData = DirectCast(New ZaiKbnNameInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiKbnNameInfoData)
            result.ZaiKanjoKamokuData = DirectCast(New ZaiKanjoKamokuDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiKanjoKamokuData)

            ' The element kinds (YosoKbn) of the construction accounts, as the screen filters
            ' M_ZaiKanjoKamoku by them.
            Dim yosoDac As New ZaiYosoShikibetsuDac
            result.MiseiKojiShisyutsukin = GetYosoKbn(yosoDac, jimushoID, "MiseiKojiShisyutsukin", version)
            result.RangeSeizogenka = GetYosoKbn(yosoDac, jimushoID, "RangeSeizogenka", version)
            result.KanseiKojiMishunyukin = GetYosoKbn(yosoDac, jimushoID, "KanseiKojiMishunyukin", version)
            result.MiseiKojiUkeirekin = GetYosoKbn(yosoDac, jimushoID, "MiseiKojiUkeirekin", version)

            result.ZaiShiwakeKakuteiTsukiData = DirectCast(New ZaiShiwakeKakuteiTsukiDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiShiwakeKakuteiTsukiData)
            result.ZaiKessanshoRiekikinShobunNameData = SetRiekikinNameData(userContext, Nothing, Nothing, version)
            result.KessanshoData = DirectCast(New ZaiKessanshoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiKessanshoData)
            result.ZaiHistoryMasterData = DirectCast(New ZaiHistoryMasterDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiHistoryMasterData)
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

        Return result
    End Function

    ''' <summary>
    ''' 基本情報登録: in one transaction, replaces the client's basic information, client
    ''' information and early consumption tax information with the given rows, the whole-company
    ''' head counts when IsZenshaNinzuUpdate is set and the settlement statement when
    ''' isKabunushiTotalReCalc is set; rewrites changed accounts, adds the new history rows,
    ''' and recalculates journal tax amounts and balances when isZandakaRecalc (from month count
    ''' tsukiSu) or isKazeiKbnSettei (from month count 1) is set. Returns String.Empty.
    ''' </summary>
    Public Function DeleteInsertData(ByVal userContext As UserContextData, _
                                     ByVal resultData As ZaiMsBasicInfoResultData, _
                                     ByVal isMultiUserEnable As Boolean, _
                                     ByVal isKabunushiTotalReCalc As Boolean, _
                                     ByVal isZandakaRecalc As Boolean, _
                                     ByVal tsukiSu As Integer, _
                                     ByVal isKazeiKbnSettei As Boolean, _
                                     ByVal fromTsuki As Integer, _
                                     ByVal toTsuki As Integer) As String
        Dim jimushoID As String = userContext.JimushoID
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim version As Integer = userContext.SubSystemVersion
        Dim userID As String = userContext.User.UserID
        Dim con As SqlConnection = Nothing
        Dim tran As SqlTransaction = Nothing

        Try
            con = Connection.Create("Pap05DB")
            con.Open()
            tran = con.BeginTransaction()

            Try
                If resultData.ZaiBasicInfoData IsNot Nothing Then
                    Dim dac As New ZaiBasicInfoDac
                    dac.DeleteInfo(jimushoID, naibuID, con, tran, version)
                    dac.InsertInfo(CurrentRows(resultData.ZaiBasicInfoData), con, tran, version, userID)
                End If

                If resultData.CmmKomonsakiInfoData IsNot Nothing Then
                    Dim dac As New CmmKomonsakiInfoDac
                    dac.DeleteInfo(jimushoID, naibuID, con, tran, version)
                    dac.InsertInfo(CurrentRows(resultData.CmmKomonsakiInfoData), con, tran, version, userID)
                End If

                If resultData.CmmKomonsakiEarlyShohizeiInfoData IsNot Nothing Then
                    Dim dac As New CmmKomonsakiEarlyShohizeiInfoDac
                    dac.DeleteInfo(jimushoID, naibuID, con, tran, version)
                    dac.InsertInfo(CurrentRows(resultData.CmmKomonsakiEarlyShohizeiInfoData), con, tran, version, userID)
                End If

                If resultData.IsZenshaNinzuUpdate AndAlso resultData.ZaiZenshaNinzuData IsNot Nothing Then
                    Dim dac As New ZaiZenshaNinzuDac
                    dac.DeleteInfo(jimushoID, naibuID, con, tran, version)
                    dac.InsertInfo(CurrentRows(resultData.ZaiZenshaNinzuData), con, tran, version, userID)
                End If

                If isKabunushiTotalReCalc AndAlso resultData.KessanshoData IsNot Nothing Then
                    Dim dac As New ZaiKessanshoDac
                    dac.DeleteInfo(jimushoID, naibuID, con, tran, version)
                    dac.InsertInfo(CurrentRows(resultData.KessanshoData), con, tran, version, userID)
                End If

                ' Accounts changed on the screen (project management use) are rewritten one by one.
                If resultData.ZaiKanjoKamokuData IsNot Nothing Then
                    Dim changes As DataSet = resultData.ZaiKanjoKamokuData.GetChanges(DataRowState.Modified)
                    If changes IsNot Nothing Then
                        Dim dac As New ZaiKanjoKamokuDac
                        For Each row As DataRow In changes.Tables(0).Rows
                            dac.DeleteInfo(jimushoID, naibuID, CInt(row("KamokuNaibuID", DataRowVersion.Original)), con, tran, version)
                        Next
                        dac.InsertInfo(CurrentRows(changes), con, tran, version, userID)
                    End If
                End If

                ' History rows are only ever added.
                If resultData.ZaiHistoryMasterData IsNot Nothing Then
                    Dim added As DataSet = resultData.ZaiHistoryMasterData.GetChanges(DataRowState.Added)
                    If added IsNot Nothing Then
                        Dim dac As New ZaiHistoryMasterDac
                        dac.InsertInfo(added, con, tran, version, userID)
                    End If
                End If

                If isZandakaRecalc OrElse isKazeiKbnSettei Then
                    Dim calcDac As New ZaiFw2ZandakaCalcLogicDac
                    Dim startTsukisu As Integer = If(isZandakaRecalc AndAlso tsukiSu > 0, tsukiSu, 1)
                    Dim actionKinoKbn As String = If(isKazeiKbnSettei, ZaiFwConst.DenshiChobo.ActionKinoKbn.SetKazeiKbn, ZaiFwConst.DenshiChobo.ActionKinoKbn.BasincSetting)
                    If isKazeiKbnSettei Then
                        startTsukisu = 1
                    End If
                    calcDac.UpdateShiwakeZeigaku(userContext, actionKinoKbn, con, tran, version)
                    calcDac.ZandakaCalc(userContext, startTsukisu, KessanTsukisu, 1, 3, startTsukisu, 1, 0, con, tran, version)
                End If

                If isMultiUserEnable Then
                    Call (New Zai.Fw.BusinessLogic.ZaiFwCommonLogic).SetMasterUpdate(userContext, ZaiFwConst.UpdateMaster.BasicInfo, String.Empty, String.Empty, con, tran)
                End If

                tran.Commit()
            Catch ex As Exception
                tran.Rollback()
                Throw
            Finally
                con.Close()
            End Try
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If tran IsNot Nothing Then
                tran.Dispose()
            End If
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' 利益金処分名称取得: the client's names of the appropriation of retained earnings.
    ''' </summary>
    Public Function SetRiekikinNameData(ByVal userContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataVersion As Integer) As ZaiKessanshoRiekikinShobunNameData
        Return DirectCast(New ZaiKessanshoRiekikinShobunNameDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, dataVersion), ZaiKessanshoRiekikinShobunNameData)
    End Function

    ''' <summary>
    ''' 使用開始前消費税率変更月(仕訳): how many months before the start of the new tax rate
    ''' (see GetTokiUseBeforeTermNewTaxMonth) the client's journals of this term already use it;
    ''' 0 when none do.
    ''' </summary>
    Public Function GetShiwakeUseBeforeTermNewTaxMonth(ByVal userContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataVersion As Integer) As Integer
        Dim newTaxFrom As Object = GetNewTaxFrom(userContext, con, trans, dataVersion)
        If newTaxFrom Is Nothing Then
            Return 0
        End If

        Dim sql As String = "SELECT MIN(d.DenpyoDate) FROM M_ZaiShiwakeDenpyo d " & _
                            "WHERE d.JimushoID = @JimushoID AND d.NaibuID = @NaibuID " & _
                            "AND d.DenpyoDate >= @FromJigyoNendo AND d.DenpyoDate < @NewTaxFrom " & _
                            "AND (d.DeleteKbn IS NULL OR d.DeleteKbn = 0) " & _
                            "AND EXISTS (SELECT * FROM M_ZaiZeiritsu z WHERE z.JimushoID = @JimushoID " & _
                            "AND z.ZeiritsuTekiyoKikanFrom = @NewTaxFrom " & _
                            "AND (z.ZeiritsuKbn = d.KariZeiritsuKbn OR z.ZeiritsuKbn = d.KashiZeiritsuKbn))"
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        params.Add("@FromJigyoNendo", userContext.Komonsaki.FromJigyoNendo)
        params.Add("@NewTaxFrom", CDate(newTaxFrom))

        Dim firstDate As Object
        If con Is Nothing Then
            firstDate = ExecScalar(CommandType.Text, sql, params, dataVersion)
        Else
            firstDate = ExecScalar(con, trans, CommandType.Text, sql, params, dataVersion)
        End If
        If firstDate Is Nothing OrElse IsDBNull(firstDate) Then
            Return 0
        End If
        Return CInt(DateDiff(DateInterval.Month, CDate(firstDate), CDate(newTaxFrom)))
    End Function

    ''' <summary>
    ''' 使用開始前消費税率変更月(当期): the months of this term before the start of a new tax
    ''' rate that begins inside the term for a rate kind that had no rate at the term start
    ''' (the months the new rate can be used in advance); 0 when no such rate exists.
    ''' </summary>
    Public Function GetTokiUseBeforeTermNewTaxMonth(ByVal userContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataVersion As Integer) As Integer
        Dim newTaxFrom As Object = GetNewTaxFrom(userContext, con, trans, dataVersion)
        If newTaxFrom Is Nothing Then
            Return 0
        End If
        Return CInt(DateDiff(DateInterval.Month, userContext.Komonsaki.FromJigyoNendo, CDate(newTaxFrom)))
    End Function

    ''' <summary>
    ''' The start of the earliest tax rate beginning inside the term whose rate kind had no rate
    ''' on the term's first day, or Nothing.
    ''' </summary>
    Private Function GetNewTaxFrom(ByVal userContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataVersion As Integer) As Object
        Dim sql As String = "SELECT MIN(t1.ZeiritsuTekiyoKikanFrom) FROM M_ZaiZeiritsu t1 " & _
                            "WHERE t1.JimushoID = @JimushoID " & _
                            "AND t1.ZeiritsuTekiyoKikanFrom > @FromJigyoNendo AND t1.ZeiritsuTekiyoKikanFrom <= @ToJigyoNendo " & _
                            "AND NOT EXISTS (SELECT * FROM M_ZaiZeiritsu t2 WHERE t2.JimushoID = t1.JimushoID " & _
                            "AND t2.ZeiritsuKbn = t1.ZeiritsuKbn " & _
                            "AND t2.ZeiritsuTekiyoKikanFrom <= @FromJigyoNendo AND t2.ZeiritsuTekiyoKikanTo >= @FromJigyoNendo)"
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@FromJigyoNendo", userContext.Komonsaki.FromJigyoNendo)
        params.Add("@ToJigyoNendo", userContext.Komonsaki.ToJigyoNendo)

        Dim value As Object
        If con Is Nothing Then
            value = ExecScalar(CommandType.Text, sql, params, dataVersion)
        Else
            value = ExecScalar(con, trans, CommandType.Text, sql, params, dataVersion)
        End If
        If value Is Nothing OrElse IsDBNull(value) Then
            Return Nothing
        End If
        Return CDate(value)
    End Function

    ''' <summary>
    ''' The settlement month count (13), the last month of a balance recalculation.
    ''' </summary>
    Private Const KessanTsukisu As Integer = 13

    ''' <summary>
    ''' A copy of the data set without its deleted rows, for InsertInfo (which reads every row
    ''' and drops RowVersion from the table it is given).
    ''' </summary>
    Private Function CurrentRows(ByVal ds As DataSet) As DataSet
        Dim copy As DataSet = ds.Copy()
        copy.AcceptChanges()
        Return copy
    End Function

    ''' <summary>
    ''' YosoKbn of the element identifier for accounts (KamokuKbn 0), or Nothing.
    ''' </summary>
    Private Function GetYosoKbn(ByVal dac As ZaiYosoShikibetsuDac, ByVal jimushoID As String, ByVal yosoShikibetsuID As String, ByVal version As Integer) As String
        Dim ds As DataSet = dac.SelectInfoByKamoku(jimushoID, yosoShikibetsuID, Nothing, Nothing, version)
        If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then
            Return Nothing
        End If
        Return NullReplace.NStr(ds.Tables(0).Rows(0)("YosoKbn"))
    End Function

End Class
