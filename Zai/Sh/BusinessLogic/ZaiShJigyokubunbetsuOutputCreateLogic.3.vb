' Builds two report tables for a per-business output: a header table naming up to eight business
' columns across two RenBan rows, and a detail table that copies each account's tax-exclusive and
' tax-inclusive amounts into those same columns. Both methods use the same headNum array. Its
' positions 0 to 4 become columns 1 to 5 of RenBan 1, positions 5 to 7 become columns 1 to 3 of
' RenBan 2, and its first zero ends the list. JigyoHeadDataCreate must run first, because
' JigyoMeisaiDataCreate writes one block of detail rows per header row and takes each block's
' RenBan from it.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits BusinessLogicBase

    '//事業分類数
    '//税率区分


    ''' <summary>
    ''' 事業ヘッダーデータテーブルの作成
    ''' </summary>
    ''' <param name="headNum">事業行番号配列</param>
    ''' <param name="jigyoHeaderData">事業ヘッダーデータセット</param>
    ''' <param name="kbnNameInfoData">事業名称データセット</param>
    ''' <returns>戻り値　事業ヘッダーデータセット</returns>
    Private Function JigyoHeadDataCreate(ByVal headNum As Integer(), _
                                         ByVal jigyoHeaderData As DataSet, _
                                         ByVal kbnNameInfoData As ZaiKbnNameInfoData, _
                                         ByVal tsukiInfo As CZaiTsukisuData, _
                                         ByVal kiKbn As Integer, _
                                         ByVal tsukisuFrom As Integer, _
                                         ByVal tsukisuTo As Integer, _
                                         ByVal cmmKomonsakiInfo As CmmKomonsakiInfoData) As DataSet
        '//------------------------
        '//  ローカル変数の定義
        '//------------------------
        '//事業ヘッダーデータテーブルの行クラス
        Dim row As DataRow = Nothing
        Dim du As DateUtil
        Dim kbnNameTmp As String
        Dim kbnNameRows() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

        ' NItem is the 1-based column number within the current header row and runs from 1 to 5.
        ' RenBan is the header row number, starting at 1 and set to 2 once the first row is full.
        Dim NItem As Integer
        Dim RenBan As Integer
        Dim FromJ As JapaneseEra
        Dim ToJ As JapaneseEra

        NItem = 1
        RenBan = 1
        Dim ctrow() As CZaiTsukisuData.C_ZaiTsukisuRow
        ' At least one valid month row must fall within tsukisuFrom..tsukisuTo for this kiKbn,
        ' because ctrow(0) is read directly below.
        ctrow = CType((tsukiInfo.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} And {1} <= Tsukisu And Tsukisu <= {2} And YukoKbn = True ", kiKbn, tsukisuFrom, tsukisuTo))), CZaiTsukisuData.C_ZaiTsukisuRow())
        du = New DateUtil()
        ' The printed period runs from the first returned row's KikanFrom to the last returned
        ' row's KikanTo, converted to era, year, month and day.
        FromJ = du.ToJapaneseEra(ctrow(0).KikanFrom)
        ToJ = du.ToJapaneseEra(ctrow(ctrow.Length - 1).KikanTo)
        ' headNum must hold eight entries unless a zero appears earlier, since every pass indexes
        ' headNum(tmp).
        For tmp As Integer = 0 To 7
            '//項目名の初期化
            kbnNameTmp = String.Empty

            '//事業分類が配列の中に存在していない場合
            If headNum(tmp) = 0 Then

                ' At tmp 5 the RenBan 1 row has already been added, and a fresh RenBan 2 row
                ' holding only the period was just created, so it is dropped rather than added.
                If tmp = 5 Then
                    Exit For
                Else
                    ' For any other position the partly filled current row is added before
                    ' stopping. For example, with headNum {JigyoTotal, 11, 12, 0, ...} one RenBan
                    ' 1 row with three columns is produced.
                    jigyoHeaderData.Tables(0).Rows.Add(row)
                    Exit For
                End If
            End If

            '//貼付情報の設定
            Select Case headNum(tmp)
                ' Only this case and the wrap at NItem 6 create a row, so headNum(0) must be
                ' JigyoTotal for a row to exist when column 1 is written below.
                Case JigyoTotal
                    row = jigyoHeaderData.Tables(0).NewRow()
                    row("RenBan") = RenBan
                    row("FromShutsuryokuGGG") = FromJ.Era
                    row("FromShutsuryokuYY") = FromJ.Year
                    row("FromShutsuryokuMM") = FromJ.Month
                    row("FromShutsuryokuDD") = FromJ.Day
                    row("ToShutsuryokuGGG") = ToJ.Era
                    row("ToShutsuryokuYY") = ToJ.Year
                    row("ToShutsuryokuMM") = ToJ.Month
                    row("ToShutsuryokuDD") = ToJ.Day
                    ' The total and the value 10 both look up name item "100". The remaining cases
                    ' map to items "1" through "6".
                    kbnNameTmp = "100"
                Case 11
                    kbnNameTmp = "1"
                Case 12
                    kbnNameTmp = "2"
                Case 13
                    kbnNameTmp = "3"
                Case JigyoDai4
                    kbnNameTmp = "4"
                Case 15
                    kbnNameTmp = "5"
                Case KazeiKubunKazeiUriageMax
                    kbnNameTmp = "6"
                Case 10
                    kbnNameTmp = "100"
            End Select
            ' Takes the display name for this business from name category 58, keyed by the item
            ' chosen above.
            kbnNameRows = CType((kbnNameInfoData.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = 58 AND KbnNameItemID = {0}", kbnNameTmp))), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            '//事業名称、事業区分をヘッダーデータに設定

            Select Case tmp
                ' Column 1 of RenBan 1 is always the fixed business-total label with an empty
                ' category, whatever name was looked up.
                Case 0
                    row("JigyoKubun1") = System.DBNull.Value
                    row("JigyoMeisho1") = "   事　業　合　計"
                Case Else
                    ' The value 10 gets a fixed "of which other" label and an empty category
                    ' instead of a looked-up name.
                    If headNum(tmp) = 10 Then
                        row("JigyoKubun" & NItem.ToString()) = System.DBNull.Value
                        row("JigyoMeisho" & NItem.ToString()) = "   内　そ　の　他"
                    Else
                        ' When no name row matches, the JigyoKubun column is left at its default
                        ' value.
                        If 0 < kbnNameRows.Length Then
                            row("JigyoKubun" & NItem.ToString()) = kbnNameRows(0).NKbnNameItemName2

                        End If

                        ' The business name comes from the first client row's JigyoName1 to
                        ' JigyoName6, chosen by the literal values 11 to 16.
                        Select Case headNum(tmp)
                            Case 11
                                row("JigyoMeisho" & NItem.ToString()) = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoName1
                            Case 12
                                row("JigyoMeisho" & NItem.ToString()) = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoName2
                            Case 13
                                row("JigyoMeisho" & NItem.ToString()) = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoName3
                            Case 14
                                row("JigyoMeisho" & NItem.ToString()) = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoName4
                            Case 15
                                row("JigyoMeisho" & NItem.ToString()) = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoName5
                            Case 16
                                row("JigyoMeisho" & NItem.ToString()) = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoName6
                        End Select
                    End If
            End Select

            ' The last position adds the RenBan 2 row here, because NItem only reaches 4 at this
            ' point and the wrap below does not fire.
            If tmp = 7 Then
                jigyoHeaderData.Tables(0).Rows.Add(row)
            End If

            NItem = NItem + 1

            ' After column 5 the RenBan 1 row is stored and a new RenBan 2 row is started, copying
            ' the same period fields. With all eight entries nonzero, tmp 0 to 4 fill row 1 and
            ' tmp 5 to 7 fill columns 1 to 3 of row 2.
            If NItem = 6 Then
                NItem = 1
                RenBan = 2
                jigyoHeaderData.Tables(0).Rows.Add(row)

                row = jigyoHeaderData.Tables(0).NewRow()
                row("RenBan") = RenBan
                row("FromShutsuryokuGGG") = FromJ.Era
                row("FromShutsuryokuYY") = FromJ.Year
                row("FromShutsuryokuMM") = FromJ.Month
                row("FromShutsuryokuDD") = FromJ.Day
                row("ToShutsuryokuGGG") = ToJ.Era
                row("ToShutsuryokuYY") = ToJ.Year
                row("ToShutsuryokuMM") = ToJ.Month
                row("ToShutsuryokuDD") = ToJ.Day
            End If
        Next
        ' The caller's dataset is filled in place and returned, with one or two rows.
        Return jigyoHeaderData
    End Function

    ''' <summary>
    ''' データセットに事業明細データテーブルの作成と事業ヘッダーデータテーブル、事業合計テーブルの
    ''' 値を貼付ける
    ''' </summary>
    ''' <param name="headNum">事業行番号配列</param>
    ''' <param name="jigyoHeaderData">事業ヘッダーデータセット</param>
    ''' <param name="jigyoGokeiData">事業合計データセット</param>
    ''' <param name="jigyoMeisaiData">事業明細データセット</param>
    ''' <returns>戻り値　事業明細データセット</returns>
    Private Function JigyoMeisaiDataCreate(ByVal headNum As Integer(), _
                                           ByVal jigyoHeaderData As DataSet, _
                                           ByVal jigyoGokeiData As DataSet, _
                                           ByVal jigyoMeisaiData As DataSet) As DataSet
        '//------------------------
        '//  ローカル変数の定義
        '//------------------------
        '//事業合計データテーブル
        Dim gokeiTable As DataTable = jigyoGokeiData.Tables(0)
        '//事業明細データテーブルの行クラス
        Dim row As DataRow
        '//明細単一項目
        Dim meisaiKmtsZ As String = String.Empty
        Dim meisaiKmtsK As String = String.Empty


        ' Each header row produces one full block of detail rows. For example, two header rows and
        ' six qualifying total rows give twelve detail rows: six with RenBan 1 followed by six
        ' with RenBan 2.
        For jigyoIndex As Integer = 0 To jigyoHeaderData.Tables(0).Rows.Count - 1

            '//事業合計の行数分ループ（残高マイナス１）
            For tmp As Integer = 0 To gokeiTable.Rows.Count - 2
                ' The loop stops before the last total row. Of the rest, only rows whose Kbn is 1
                ' or 2 produce detail lines, and Kbn is copied into KazeiKbn.
                If CInt(gokeiTable.Rows(tmp)("Kbn")) = 1 OrElse CInt(gokeiTable.Rows(tmp)("Kbn")) = 2 Then

                    row = jigyoMeisaiData.Tables(0).NewRow()

                    row("RenBan") = jigyoHeaderData.Tables(0).Rows(jigyoIndex)("RenBan")
                    row("KazeiKbn") = gokeiTable.Rows(tmp)("Kbn")
                    row("KamokuCode") = gokeiTable.Rows(tmp)("KamokuCode")
                    row("KamokuNaibuID") = gokeiTable.Rows(tmp)("KamokuNaibuID")

                    '勘定科目名から空白は全部削除
                    row("KamokuName") = Replace(Replace(NStr(gokeiTable.Rows(tmp)("HyojiName")), " ", ""), "　", "")

                    ' The tax rate and its category are copied unchanged, so each detail line
                    ' keeps the rate of its total row.
                    row("Zeiritsu") = gokeiTable.Rows(tmp)("Zeiritsu")

                    row("ZeiritsuKbn") = gokeiTable.Rows(tmp)("ZeiritsuKbn")


                    ' The RenBan 1 columns 1 to 5 read headNum(0) to headNum(4). Any other RenBan
                    ' uses headNum(5) to headNum(7), matching the column layout built by
                    ' JigyoHeadDataCreate.
                    If CInt(row("RenBan")) = 1 Then
                        '//事業分類数分ループ
                        For tmp2 As Integer = 0 To 4
                            '// 1回目はtmp2=0で回る
                            '//ｎに明細金額番号を設定
                            meisaiKmtsZ = "ZeinukiKingaku" + (tmp2 + 1).ToString()
                            ' The amount columns are named ZeinukiKingaku and ZeikomiKingaku plus
                            ' the column number, so tmp2 0 writes ZeinukiKingaku1 and
                            ' ZeikomiKingaku1.
                            meisaiKmtsK = "ZeikomiKingaku" + (tmp2 + 1).ToString()

                            ' Each business value chooses its own set of total columns. A zero or
                            ' an unmatched value leaves that column pair at the column default.
                            Select Case headNum(tmp2)
                                Case JigyoTotal
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KingakuA")
                                    ' The tax-exclusive amount is the A column, and the
                                    ' tax-inclusive amount is the C and D columns summed after
                                    ' passing through NDec. For example, C of 1000 and D of 80
                                    ' give 1080.
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KingakuC")) + NDec(gokeiTable.Rows(tmp)("KingakuD"))
                                Case 11
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn11A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn11C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn11D"))
                                Case 12
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn12A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn12C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn12D"))
                                Case 13
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn13A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn13C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn13D"))
                                Case JigyoDai4
                                    ' When jigyoTotalEtcOnlyFlg is set, the JigyoDai4 column of
                                    ' the RenBan 1 block is written as zero. This check applies
                                    ' only to this block.
                                    If jigyoTotalEtcOnlyFlg Then
                                        row(meisaiKmtsZ) = 0D
                                        row(meisaiKmtsK) = 0D
                                    Else
                                        row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn14A")
                                        row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn14C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn14D"))
                                    End If
                                Case 15
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn15A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn15C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn15D"))
                                Case KazeiKubunKazeiUriageMax
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn16A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn16C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn16D"))
                                Case 10
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn10A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn10C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn10D"))
                            End Select
                        Next
                    Else
                        '//2行目以降は
                        For tmp2 As Integer = 5 To 7
                            ' Positions 5 to 7 map to column numbers 1 to 3, so tmp2 6 writes
                            ' ZeinukiKingaku2 and ZeikomiKingaku2.
                            meisaiKmtsZ = String.Format("ZeinukiKingaku{0}", tmp2 - 4)
                            meisaiKmtsK = String.Format("ZeikomiKingaku{0}", tmp2 - 4)
                            Select Case headNum(tmp2)
                                Case JigyoTotal
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KingakuA")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KingakuC")) + NDec(gokeiTable.Rows(tmp)("KingakuD"))
                                Case 11
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn11A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn11C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn11D"))
                                Case 12
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn12A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn12C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn12D"))
                                Case 13
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn13A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn13C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn13D"))
                                Case JigyoDai4
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn14A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn14C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn14D"))
                                Case 15
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn15A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn15C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn15D"))
                                Case KazeiKubunKazeiUriageMax
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn16A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn16C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn16D"))
                                Case 10
                                    row(meisaiKmtsZ) = gokeiTable.Rows(tmp)("KazeiKbn10A")
                                    row(meisaiKmtsK) = NDec(gokeiTable.Rows(tmp)("KazeiKbn10C")) + NDec(gokeiTable.Rows(tmp)("KazeiKbn10D"))
                            End Select

                        Next
                    End If

                    ' A row is added only for qualifying total rows, so a total table with no Kbn
                    ' 1 or 2 rows leaves the detail table empty.
                    jigyoMeisaiData.Tables(0).Rows.Add(row)

                End If
            Next
        Next

        ' The caller's detail dataset is returned with all appended rows, ordered by header row
        ' and then by total row.
        Return jigyoMeisaiData
    End Function

End Class
