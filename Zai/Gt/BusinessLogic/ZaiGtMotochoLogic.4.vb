' Builds one general-ledger detail row from a single output record and appends it to the first
' table of the result dataset, returning that same dataset. The own-side (Ji) and counterpart
' (Aite) internal IDs for account, sub-account and department are resolved to codes and names by
' filtering in-memory tables held on zaiGtMotochoLogic. A period table keyed by KiKbn and Tsukisu
' then decides whether the voucher date is replaced and supplies the era year. One StringBuilder
' is reused for every filter expression, so it must be cleared before each new filter is built.
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "方法"

    ''' <summary>
    ''' 明細データセットにデータ追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="zaiGtMotochoLogic">元帳データ（ロジック用）</param>
    ''' <param name="zaiGtMotochoLogicOut">元帳出力データ（ロジック用）</param>
    ''' <param name="cZaiMotochoResult">摘要・元帳データセット</param>
    Private Function MeisaiDataOutput(ByVal userContext As UserContextData, _
                        ByVal zaiGtMotochoLogic As ZaiGtMotochoLogicData, _
                        ByVal zaiGtMotochoLogicOut As ZaiGtMotochoLogicOutData, _
                        ByVal cZaiMotochoResult As CZaiMotochoResultData) _
                        As CZaiMotochoResultData


        Dim sb As StringBuilder = New StringBuilder()

        ' Code and name locals have no initial value. When a lookup below is skipped, strings stay
        ' Nothing and integers stay 0, and that is what gets written to the result row.
        Dim JiBumonCode As String
        Dim JiBumonName As String
        Dim AiteBumonCode As String
        Dim AiteBumonName As String

        Dim JiKamokuCode As Integer
        Dim JiHyojiName As String
        Dim JiHojoCheck As Boolean = False
        Dim JiHojoCode As String
        Dim JiHojoName As String

        Dim AiteKamokuCode As Integer
        Dim AiteHyojiName As String
        Dim AiteHojoCheck As Boolean = False
        Dim AiteHojoCode As String
        Dim AiteHojoName As String

        Dim MotoMMDD As String
        Dim DenpyoDate As Date

        Dim JiKamokuNaibuID As Integer
        Dim JiHojoNaibuID As Integer
        Dim JiBumonNaibuID As Integer
        Dim AiteKamokuNaibuID As Integer
        Dim AiteHojoNaibuID As Integer
        Dim AiteBumonNaibuID As Integer

        Dim rows As DataRow()
        Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim rowHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        Dim rowsZaiTsukisuu As DataRow()
        Dim rowZaiTsukisuu As CZaiTsukisuData.C_ZaiTsukisuRow

        ' An internal ID of 0 means "none" and skips the matching lookup. For the own-side
        ' account, -1 is a marker handled near the end of the method.
        JiKamokuNaibuID = zaiGtMotochoLogicOut.JiKamokuNaibuID
        JiHojoNaibuID = zaiGtMotochoLogicOut.JiHojoNaibuID
        JiBumonNaibuID = zaiGtMotochoLogicOut.JiBumonNaibuID
        AiteKamokuNaibuID = zaiGtMotochoLogicOut.AiteKamokuNaibuID
        AiteHojoNaibuID = zaiGtMotochoLogicOut.AiteHojoNaibuID
        AiteBumonNaibuID = zaiGtMotochoLogicOut.AiteBumonNaibuID

        JiHojoCheck = False
        AiteHojoCheck = False

        ' The own-side account is looked up only for real IDs, so both 0 and -1 are excluded. When
        ' no row matches, the code becomes 0 and the name becomes 30 spaces. JiHojoCheck takes the
        ' account's HojoShiyoKbn flag, which gates the sub-account lookup further down.
        If JiKamokuNaibuID <> 0 AndAlso JiKamokuNaibuID <> -1 Then
            sb.Append("KamokuNaibuID = ")
            sb.Append(JiKamokuNaibuID)

            rows = zaiGtMotochoLogic.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(sb.ToString())
            If rows.Length <> 0 Then
                'クエリーのSelect時に１件だけ抽出している
                row = CType(rows(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                JiKamokuCode = row.KamokuCode
                JiHyojiName = row.HyojiName
                JiHojoCheck = row.HojoShiyoKbn
            Else
                JiKamokuCode = 0
                JiHyojiName = Space(30)

            End If
            rows = Nothing
        End If

        ' Unlike the own side, only 0 is excluded here, so any other value, including negatives,
        ' goes through the lookup.
        If AiteKamokuNaibuID <> 0 Then
            ' The builder is cleared so the new filter does not get appended to the previous
            ' expression. Without this, the Select call would receive an invalid filter.
            sb.Length = 0
            sb.Append("KamokuNaibuID = ")
            sb.Append(AiteKamokuNaibuID)

            rows = zaiGtMotochoLogic.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(sb.ToString())
            If rows.Length <> 0 Then
                'クエリーのSelect時に１件だけ抽出している
                row = CType(rows(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                AiteKamokuCode = row.KamokuCode
                AiteHyojiName = row.HyojiName
                AiteHojoCheck = row.HojoShiyoKbn
            Else
                AiteKamokuCode = 0
                AiteHyojiName = Space(30)
            End If
            rows = Nothing
        End If

        ' A sub-account is read only when the own account's flag says sub-accounts are in use. The
        ' filter matches on both account and sub-account IDs. When no row is found, the code
        ' becomes 3 spaces and the name 30 spaces.
        If JiKamokuNaibuID <> 0 Then
            If JiHojoCheck = True Then

                sb.Length = 0
                sb.Append("KamokuNaibuID = ")
                sb.Append(JiKamokuNaibuID)
                sb.Append(" AND HojoNaibuID = ")
                sb.Append(JiHojoNaibuID)

                rows = zaiGtMotochoLogic.ZaiHojoKamoku.M_ZaiHojoKamoku.Select(sb.ToString())
                If rows.Length <> 0 Then
                    'クエリーのSelect時に１件だけ抽出している
                    rowHojoKamoku = CType(rows(0), ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
                    JiHojoCode = rowHojoKamoku.HojoCode
                    JiHojoName = rowHojoKamoku.HojoName
                Else
                    JiHojoCode = Space(3)
                    JiHojoName = Space(30)
                End If
                rows = Nothing

            End If
        End If

        If AiteKamokuNaibuID <> 0 Then
            ' The counterpart sub-account is resolved only when Syubetsu is exactly 10 and the
            ' counterpart account uses sub-accounts. In every other case AiteHojoCode and
            ' AiteHojoName keep their unset values.
            If AiteHojoCheck = True AndAlso zaiGtMotochoLogicOut.Syubetsu = 10 Then

                sb.Length = 0
                sb.Append("KamokuNaibuID = ")
                sb.Append(AiteKamokuNaibuID)
                sb.Append(" AND HojoNaibuID = ")
                sb.Append(AiteHojoNaibuID)

                rows = zaiGtMotochoLogic.ZaiHojoKamoku.M_ZaiHojoKamoku.Select(sb.ToString())
                If rows.Length <> 0 Then
                    'クエリーのSelect時に１件だけ抽出している
                    rowHojoKamoku = CType(rows(0), ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
                    AiteHojoCode = rowHojoKamoku.HojoCode
                    AiteHojoName = rowHojoKamoku.HyojiName
                Else
                    AiteHojoCode = Space(3)
                    AiteHojoName = Space(30)
                End If
                rows = Nothing
            End If
        End If

        ' The own-side department is looked up whenever both the account ID and the department ID
        ' are nonzero. This includes the -1 account marker. When no department row matches, the
        ' code becomes 3 spaces and the name 20 spaces.
        If JiKamokuNaibuID <> 0 Then
            If JiBumonNaibuID <> 0 Then
                Dim BumonNaibuID As Int32
                BumonNaibuID = JiBumonNaibuID

                sb.Length = 0
                sb.Append("BumonNaibuID = ")
                sb.Append(BumonNaibuID)

                rows = zaiGtMotochoLogic.CmmZaiKomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(sb.ToString())

                Dim rowBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

                If rows.Length <> 0 Then
                    'クエリーのSelect時に１件だけ抽出している
                    rowBumon = CType(rows(0), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                    JiBumonCode = rowBumon.BumonCode
                    JiBumonName = rowBumon.BumonName
                Else
                    JiBumonCode = Space(3)
                    JiBumonName = Space(20)
                End If
                rows = Nothing
            End If
        End If

        If AiteKamokuNaibuID <> 0 Then
            If AiteBumonNaibuID <> 0 Then
                ' The counterpart department, like the counterpart sub-account, is resolved only
                ' for Syubetsu 10.
                If zaiGtMotochoLogicOut.Syubetsu = 10 Then

                    Dim BumonNaibuID As Int32
                    BumonNaibuID = AiteBumonNaibuID

                    sb.Length = 0
                    sb.Append("BumonNaibuID = ")
                    sb.Append(BumonNaibuID)

                    Dim rowBumon2 As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

                    rows = zaiGtMotochoLogic.CmmZaiKomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(sb.ToString())
                    If rows.Length <> 0 Then
                        'クエリーのSelect時に１件だけ抽出している
                        rowBumon2 = CType(rows(0), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                        AiteBumonCode = rowBumon2.BumonCode
                        AiteBumonName = rowBumon2.BumonName
                    Else
                        AiteBumonCode = Space(3)
                        AiteBumonName = Space(20)
                    End If
                    rows = Nothing
                End If
            End If
        End If

        ' This starts as the record's own voucher date. The period row below may replace it.
        DenpyoDate = zaiGtMotochoLogicOut.DenpyoDate

        ' The filter matches the fiscal period (KiKbn), the month count (Tsukisu) and only valid
        ' rows (YukoKbn = 1). Only the first matching row is used.
        sb.Length = 0
        sb.Append("KiKbn = ")
        sb.Append(zaiGtMotochoLogic.KiKbn)
        sb.Append(" AND Tsukisu = ")
        sb.Append(zaiGtMotochoLogicOut.Tsukisuu)
        sb.Append(" AND YukoKbn = 1")

        rowsZaiTsukisuu = zaiGtMotochoLogic.CZaiTsukisu.C_ZaiTsukisu.Select(sb.ToString())
        Dim YY As Integer

        If rowsZaiTsukisuu.Length <> 0 Then
            'クエリーのSelect時に１件だけ抽出している
            rowZaiTsukisuu = CType(rowsZaiTsukisuu(0), CZaiTsukisuData.C_ZaiTsukisuRow)
            ' When DateChangeFlg is 1 the date becomes the period start (KikanFrom), and when it
            ' is 2 it becomes the period end (KikanTo). Any other flag keeps the record's own
            ' date.
            If zaiGtMotochoLogicOut.DateChangeFlg.Equals(1) Then
                DenpyoDate = rowZaiTsukisuu.KikanFrom
            ElseIf zaiGtMotochoLogicOut.DateChangeFlg.Equals(2) Then
                DenpyoDate = rowZaiTsukisuu.KikanTo
            End If

            Dim Date1 As New DateUtil
            Dim jpe As JapaneseEra
            ' The era year always comes from the period end, not from the possibly changed voucher
            ' date. If no period row matches, YY stays 0 and the date is left unchanged.
            jpe = Date1.ToJapaneseEra(rowZaiTsukisuu.KikanTo)
            YY = jpe.Year
        End If


        rowZaiTsukisuu = Nothing

        ' Month.day text is produced only for Syubetsu values from 10 to 29, excluding 20 and 29.
        ' For example, Syubetsu 15 qualifies, while 20, 29 and 30 get an empty string.
        If zaiGtMotochoLogicOut.Syubetsu >= 10 AndAlso _
            Not zaiGtMotochoLogicOut.Syubetsu.Equals(20) AndAlso _
            Not zaiGtMotochoLogicOut.Syubetsu.Equals(29) AndAlso _
            zaiGtMotochoLogicOut.Syubetsu <= 29 Then

            ' Each part is left-padded to width 2 by prefixing a space and keeping the right two
            ' characters. March 5 gives " 3" and " 5", so the result is " 3. 5". December 25 gives
            ' "12.25".
            MotoMMDD = Strings.Right(Space(1) & Month(DenpyoDate).ToString, 2) & _
            "." & Strings.Right(Space(1) & Day(DenpyoDate).ToString, 2)
        Else
            MotoMMDD = ""
        End If

        ' The -1 marker overrides whatever was resolved above with a fixed code and a fixed
        ' display name. This check reads the record field, not the local copy, though both hold
        ' the same value.
        If zaiGtMotochoLogicOut.JiKamokuNaibuID = -1 Then
            JiKamokuCode = 999999999
            JiHyojiName = "損　益　勘　定"
        End If

        ' The one-element array only holds the new row. NewRow builds a row matching the first
        ' table's schema but does not attach it until Rows.Add.
        Dim rows1() As CZaiMotochoResultData.C_ZaiMotochoResultRow =
            New CZaiMotochoResultData.C_ZaiMotochoResultRow(0) {}
        rows1(0) = CType(cZaiMotochoResult.Tables(0).NewRow, CZaiMotochoResultData.C_ZaiMotochoResultRow)

        ' Columns with no source in the record are filled with empty strings, zero or False, and
        ' KakuninMarkNaibuID is explicitly set to null.
        rows1(0).JimushoID = userContext.JimushoID
        rows1(0).NaibuID = userContext.Komonsaki.NaibuID
        rows1(0).KessanKbn = ""
        rows1(0).NaibuTorihikiKbn = False
        rows1(0).InputSortNumber = 0
        rows1(0).DenpyoNumber = 0
        rows1(0).SetKakuninMarkNaibuIDNull()
        rows1(0).InputStyleKbn = ""
        rows1(0).ModeKbn = ""
        rows1(0).JiInputKbn = ""
        rows1(0).JiInputKbnName = ""
        rows1(0).JiZeiritsuKbn = ""
        rows1(0).JiZeiritsu = 0
        rows1(0).JiZeiritsuKbnName = ""
        rows1(0).JiKazeiKbn = 0
        rows1(0).JiKazeiKbnName = ""
        rows1(0).JiSeikyuKbn = ""
        rows1(0).JiSeikyuKbnName = ""
        rows1(0).DenpyoDate = DenpyoDate
        rows1(0).Tekiyo = zaiGtMotochoLogicOut.Tekiyo
        ' The stored internal IDs are the raw values from the record, including 0 and -1. Only the
        ' code and name columns reflect the lookups.
        rows1(0).JiKamokuNaibuID = zaiGtMotochoLogicOut.JiKamokuNaibuID
        rows1(0).JiKamokuCode = JiKamokuCode
        rows1(0).JiHyojiName = JiHyojiName
        rows1(0).JiHojoNaibuID = zaiGtMotochoLogicOut.JiHojoNaibuID
        rows1(0).JiHojoCode = JiHojoCode
        rows1(0).JiHojoHyojiName = JiHojoName
        rows1(0).JiBumonNaibuID = zaiGtMotochoLogicOut.JiBumonNaibuID
        rows1(0).JiBumonCode = JiBumonCode
        rows1(0).JiBumonName = JiBumonName
        rows1(0).AiteKamokuNaibuID = zaiGtMotochoLogicOut.AiteKamokuNaibuID
        rows1(0).AiteKamokuCode = AiteKamokuCode
        rows1(0).AiteHyojiName = AiteHyojiName
        rows1(0).AiteHojoNaibuID = zaiGtMotochoLogicOut.AiteHojoNaibuID
        rows1(0).AiteHojoCode = AiteHojoCode
        rows1(0).AiteHojoHyojiName = AiteHojoName
        rows1(0).AiteBumonNaibuID = zaiGtMotochoLogicOut.AiteBumonNaibuID
        rows1(0).AiteBumonCode = AiteBumonCode
        rows1(0).AiteBumonName = AiteBumonName

        ' A DBNull amount is stored as a null column rather than zero, which keeps "no amount"
        ' distinct from an amount of 0. Other values go through NullReplace.NDec before
        ' assignment.
        If IsDBNull(zaiGtMotochoLogicOut.KariKingaku) Then
            rows1(0).SetMotoKariKingakuNull()
        Else
            rows1(0).MotoKariKingaku = NullReplace.NDec(zaiGtMotochoLogicOut.KariKingaku)
        End If

        If IsDBNull(zaiGtMotochoLogicOut.KashiKingaku) Then
            rows1(0).SetMotoKashiKingakuNull()
        Else
            rows1(0).MotoKashiKingaku = NullReplace.NDec(zaiGtMotochoLogicOut.KashiKingaku)
        End If

        ' The balance follows the same null-preserving rule as the debit and credit amounts.
        If IsDBNull(zaiGtMotochoLogicOut.Zandaka) Then
            rows1(0).SetZandakaNull()
        Else
            rows1(0).Zandaka = NullReplace.NDec(zaiGtMotochoLogicOut.Zandaka)
        End If

        ' These columns are copied straight from the record. They carry its type, period, page and
        ' sort position into the result.
        rows1(0).Syubetsu = zaiGtMotochoLogicOut.Syubetsu
        rows1(0).MotoYY = YY
        rows1(0).MotoMMDD = MotoMMDD
        rows1(0).Tsukisuu = zaiGtMotochoLogicOut.Tsukisuu
        rows1(0).AnMatchKbn = zaiGtMotochoLogicOut.AnMatchKbn
        rows1(0).Page = zaiGtMotochoLogicOut.Page
        rows1(0).MotochoSortKey = zaiGtMotochoLogicOut.MotochoSortKey

        rows1(0).TekiyoMotochoNo = zaiGtMotochoLogicOut.TekiyoMotochoNo

        ' PadRight pads to at least 4 characters but does not truncate. So 101 becomes "101 ", 0
        ' becomes "0   ", and the 999999999 marker stays at 9 characters.
        rows1(0).JiKamokuCodeChar = JiKamokuCode.ToString.PadRight(4)
        rows1(0).AiteKamokuCodeChar = AiteKamokuCode.ToString.PadRight(4)

        ' The row is added to the dataset that was passed in, which changes the caller's instance.
        ' The same reference is returned, so repeated calls accumulate rows in one table.
        cZaiMotochoResult.Tables(0).Rows.Add(rows1(0))

        Return cZaiMotochoResult

    End Function

#End Region

End Class
