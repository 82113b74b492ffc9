' Builds and aggregates consumption-tax breakdown rows for the calculation logic.
' AddShohizeiUchiwakeRow copies one source breakdown row into a new row of the same table, sums
' the tax-exempt amounts of earlier matching rows, and fills in the export or non-taxable figures
' for breakdown ID 0 or 2. GetTokuteiKazeiShiireGaku returns a purchase-tax total only when a
' chain of conditions holds, including a taxable-sales ratio below 95%. The two Shukei methods
' join the serial numbers into a comma-separated string and pass it to the data access layer,
' which returns the aggregate data.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports System.Data.SqlClient

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 消費税伝票内訳データを作成する処理
    ''' </summary>
    ''' <param name="shohizeiUchiwakeInfo">消費税内訳情報データ</param>
    ''' <param name="rowUchiwakeID999">内訳レコード(内訳区分=9,内訳ID)</param>
    ''' <param name="index">内訳レコード位置</param>
    ''' <param name="uchiwakeID">内訳ID（0:通常仕訳/2:新規仕訳）</param>
    Private Sub AddShohizeiUchiwakeRow(shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData, rowUchiwakeID999() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow, index As Integer, uchiwakeID As Integer)

        ' index must be a valid position in rowUchiwakeID999; the rows before it are treated as
        ' earlier in registration order.
        Dim row9 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = rowUchiwakeID999(index)
        ' The row is only created here; it is not added to the table until the end of the method.
        Dim rowNew As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.NewC_ZaiShohizeiUchiwakeInfoRow
        rowNew.NShohizeiUchiwakeID = uchiwakeID
        rowNew.NGyoKbn = 0
        rowNew.NKamokuNaibuID = row9.NKamokuNaibuID
        rowNew.NHojoNaibuID = row9.NHojoNaibuID
        rowNew.NZeiritsuKbn = row9.NZeiritsuKbn
        rowNew.NZeiritsu = row9.NZeiritsu
        rowNew.NNationalTexRate = row9.NNationalTexRate
        rowNew.NIsReducedTax = row9.NIsReducedTax
        rowNew.NKamokuCode = row9.NKamokuCode
        rowNew.NKamokuCodeChar = row9.NKamokuCodeChar
        rowNew.NHyojiName = row9.NHyojiName
        rowNew.NHojoCode = row9.NHojoCode
        rowNew.NHojoHyojiName = row9.NHojoHyojiName
        rowNew.NKariKashiKbn = row9.NKariKashiKbn
        rowNew.NKamokuKbn = row9.NKamokuKbn
        rowNew.NYosoShurui = row9.NYosoShurui
        rowNew.NBSPLKbn = row9.NBSPLKbn
        ' Amount columns start at zero so that the new row carries only the values set below.
        rowNew.NZeinukiTorihikiKingaku = 0D
        rowNew.NZeinukiTorihikiShohizei = 0D
        rowNew.NZeikomiTorihikiKingaku = 0D
        rowNew.NZeikomiTorihikiKingakuKari = 0D
        rowNew.NZeikomiTorihikiKingakuKashi = 0D
        rowNew.NZeikomiTorihikiFurikaeShohizei = 0D
        rowNew.NZeigaiTorihiki = 0D

        ' Sign multiplier: rows for ID 2 subtract the earlier amounts instead of adding them.
        Dim keisu As Decimal = 1
        If uchiwakeID = 2 Then
            keisu = -1
        End If

        '科目ID,補助ID,科目区分が同一の内訳レコードを取得して加算：伝票仕訳＜仕訳番号・行番号＞に該当する科目、補助、科目区分で登録順の前にある内訳レコードをホールド
        For li As Integer = 0 To index - 1
            ' Earlier rows whose ZeigaiTorihiki is zero would add nothing, so they are skipped.
            If rowUchiwakeID999(li).ZeigaiTorihiki = 0 Then Continue For
            If rowNew.KamokuNaibuID <> rowUchiwakeID999(li).KamokuNaibuID Then Continue For
            If rowNew.KamokuKbn = rowUchiwakeID999(li).KamokuKbn Then
                ' Kamoku class "0" matches on the account alone, while class "1" also needs the
                ' same sub-account ID; any other class value never accumulates. For example,
                ' earlier matching rows of 300 and 200 under ID 2 give 0 + (300 + 200) × -1 =
                ' -500.
                If rowNew.KamokuKbn = "0" OrElse (rowNew.KamokuKbn = "1" AndAlso rowNew.HojoNaibuID = rowUchiwakeID999(li).HojoNaibuID) Then
                    rowNew.ZeigaiTorihiki = rowNew.ZeigaiTorihiki + (rowUchiwakeID999(li).ZeigaiTorihiki * keisu)
                End If
            End If
        Next li

        ' ID 0 copies the export and non-taxable sales figures and sets non-taxable purchases to
        ' zero. ID 2 keeps only the negated non-taxable purchase amount. For any other ID these
        ' five columns are left unset.
        If uchiwakeID = 0 Then
            rowNew.NYushutsu = row9.Yushutsu
            rowNew.NHiKazeiYushutsu = row9.HiKazeiYushutsu
            rowNew.NHiKazeiUriage = row9.HiKazeiUriage
            rowNew.NHiKazeiShiire = 0D
            rowNew.NYukashokenJyoto = row9.YukashokenJyoto
        ElseIf uchiwakeID = 2 Then
            rowNew.NYushutsu = 0D
            rowNew.NHiKazeiYushutsu = 0D
            rowNew.NHiKazeiUriage = 0D
            rowNew.NHiKazeiShiire = row9.HiKazeiShiire * -1
            rowNew.NYukashokenJyoto = 0D
        End If
        ' Appending the row last ensures that every column is filled before the row joins the
        ' table.
        shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.AddC_ZaiShohizeiUchiwakeInfoRow(rowNew)

    End Sub

    ''' <summary>
    ''' 課税売上割合が95％未満の場合の特定課税仕入額を取得する
    ''' </summary>
    ''' <param name="isHenkan">True:消費税返還、False:消費税還付</param>
    ''' <param name="zeiritsuKbn">D8:税抜率区分</param>
    ''' <param name="shohizeiUchiwakeInfo">D8:消費税内訳情報</param>
    ''' <param name="kazeiWariai">D7:課税売上割合（計算後）</param>
    ''' <param name="komonsakiInfo">D2:顧問先マスタ</param>
    ''' <param name="listIsReducedTax">D2:税抜率区分別軽減対象税率フラグ（True=軽減対象税率）</param>
    ''' <returns>課税売上対応の仕入税額（S9:特定課税仕入額）</returns>
    Private Function GetTokuteiKazeiShiireGaku(isHenkan As Boolean, zeiritsuKbn As String, shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData, kazeiWariai As Decimal, komonsakiInfo As CmmKomonsakiInfoData, listIsReducedTax As Dictionary(Of String, Boolean)) As Decimal

        ' Stays zero unless every nested condition below holds.
        Dim retTokuteiKazeiShiireGaku As Decimal = 0

        If komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn <> "1" Then '課税事業者の場合
            If zeiritsuKbn > "2" Then '軽減税率以外の場合
                ' The dictionary indexer throws if zeiritsuKbn is not a key, so the caller must
                ' supply an entry for every rate class passed in.
                If listIsReducedTax(zeiritsuKbn) = False Then '軽減対象税率ではない場合
                    ' The ratio is compared as a Double. A ratio of 0.9 enters the block, but
                    ' exactly 0.95 does not.
                    If 0.95 > Convert.ToDouble(kazeiWariai) Then '課税売上割合が95％未満の場合
                        Dim arrUchiwakeID() As Integer
                        If isHenkan = False Then 'シナリオ1(行番号62,63,64)
                            arrUchiwakeID = New Integer() {62, 63, 64}
                        Else						'シナリオ2(行番号65,66,67)
                            arrUchiwakeID = New Integer() {65, 66, 67}
                        End If
                        'シナリオ⑤）課税売上対応の仕入税額
                        For Each uchiwakeID As Integer In arrUchiwakeID

                            '処理対象内訳レコード抽出（選択された消費税伝票情報の一部）(内訳区分,内訳ID,税率区分)
                            Dim arrows8() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow _
                                = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, uchiwakeID, zeiritsuKbn)

                            '特定課税仕入額の加算
                            If arrows8.Length <> 0 Then
                                ' Only the first matched row for each breakdown ID is added; any
                                ' further rows for the same ID and rate class are ignored.
                                retTokuteiKazeiShiireGaku = retTokuteiKazeiShiireGaku + arrows8(0).TokuteiKazeiShiire
                            End If
                        Next
                    End If
                End If
            End If
        End If
        ' A refund (isHenkan True) flips the sign. Per-ID amounts of 100, 0 and 50 therefore
        ' return -150 instead of 150.
        Return retTokuteiKazeiShiireGaku * If(isHenkan = True, -1, 1)
    End Function

    ''' <summary>
    ''' 消費税伝票の会計期毎集計を取得する
    ''' </summary>
    Public Function ShohizeiDenpyoUchiwakeShukei(
        userContext As UserContextData,
        kiKbn As Integer,
        fromMonth As Integer,
        toMonth As Integer,
        jigyoKbnFlg As Boolean,
        serialNumber As Integer(),
        kessanShiwakeKbn As Boolean,
        hojoMeisaiKbn As String
        ) As CZaiShohizeiUchiwakeShukeiInfoData

        ' serialNumber must not be Nothing. An empty array gives an empty string after the join.
        Dim strSerialNumber(serialNumber.Length - 1) As String
        For i As Integer = 0 To serialNumber.Length - 1
            strSerialNumber(i) = serialNumber(i).ToString()
        Next

        ' The serial numbers go in as one comma-joined string such as "1,2,3", and the last three
        ' arguments are fixed at Nothing, Nothing and 0. The untyped result is cast to the
        ' breakdown aggregate type.
        Dim ret = CType(New ZaiShShohizeiCalcLogicDac().GetShohizeiDenpyoUchiwakeShukei _
                    (
                        userContext, kiKbn, fromMonth, toMonth, jigyoKbnFlg, String.Join(",", strSerialNumber), kessanShiwakeKbn, hojoMeisaiKbn, Nothing, Nothing, 0
                    ), CZaiShohizeiUchiwakeShukeiInfoData)
        Return ret
    End Function

    ''' <summary>
    ''' This variant of the aggregation takes a date range, a settlement class string and a
    ''' year-batch flag instead of a month range and a settlement flag.
    ''' </summary>
    Public Function ShohizeiDenpyoUchiwakeShukeiBase(
        userContext As UserContextData,
        kiKbn As Integer,
        fromDate As DateTime,
        toDate As DateTime,
        kessanKbn As String,
        jigyoKbnFlg As Boolean,
        hojoMeisaiKbn As String,
        isNenIkkatsu As Boolean,
        serialNumber As Integer()
        ) As CZaiShohizeiUchiwakeShukeiInfoData
        ' The serial numbers are converted to strings in the same way as in
        ' ShohizeiDenpyoUchiwakeShukei, so that the data access layer receives a single
        ' comma-separated list.
        Dim arr(serialNumber.Length - 1) As String
        For i As Integer = 0 To serialNumber.Length - 1
            arr(i) = serialNumber(i).ToString
        Next

        ' The serial-number string is passed after the year-batch flag here, with the same fixed
        ' Nothing, Nothing and 0 trailing arguments.
        Dim ret = CType(New ZaiShShohizeiCalcLogicDac().GetShohizeiDenpyoUchiwakeShukeiBase _
            (
                userContext, kiKbn, fromDate, toDate, kessanKbn, jigyoKbnFlg, hojoMeisaiKbn, isNenIkkatsu, String.Join(",", arr), Nothing, Nothing, 0
            ), CZaiShohizeiUchiwakeShukeiInfoData)
        Return ret
    End Function
End Class
