' Merges consumption-tax detail rows and taxable-purchase rows from one year into a combined
' result: when a row with the same key already exists, each amount column is added into it, and
' otherwise the row is copied in. Nested class m holds the shared state, and callers must set the
' year index, the per-year aggregate array, the single aggregate, the work dataset and the ID
' lists before calling its methods. Two merge methods write into element 0 of the aggregate array
' and then delete the source row from the current year's table. The other two build up 消費税内訳ワーク
' instead: at year 0 they copy rows in unchanged, and in later years they add each row into the
' first work row with the same key. Small predicates test a row's ShohizeiUchiwakeID against one
' of the ID lists, and nested class n compares a row's five-part key with one stored row.
Option Explicit On
Option Infer On
Option Strict On

Imports System.Data.Common
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    Partial Friend Class m
        ''' <summary>
        ''' Selects the source year. It indexes 消費税内訳集計データM_配列, so it must lie within the array's
        ''' bounds. The value 0 also switches the work-table merges into copy-only mode.
        ''' </summary>
        Public 第N年度 As Integer                                                                '---消費税表付用

        ''' <summary>
        ''' Each ID list is read by exactly one predicate below, and that predicate throws
        ''' NullReferenceException if its list was never assigned.
        ''' </summary>
        Public 科目内訳IDリスト_建設 As List(Of Integer)                                  '---消費税表付用
        ''' <summary>
        ''' Target table of C_ZaiShohizeiUchiwakeInfoテーブルマージ and its 建設 variant. It must be assigned
        ''' before either runs, because both import into it unconditionally at year 0.
        ''' </summary>
        Public 消費税内訳ワーク As CZaiShohizeiUchiwakeInfoData                               '---消費税表付用
        ''' <summary>
        ''' Element 0 receives the merged rows of C_ZaiKazeiShiireKamotuInfoテーブルマージ and マージ2, while
        ''' element 第N年度 is the table their source rows are deleted from.
        ''' </summary>
        Public 消費税内訳集計データM_配列 As ZaiShShohizeiUchiwakeShukeiData()               '---消費税表付用
        Public 科目内訳IDリスト_機械 As List(Of Integer)                                      '---消費税表付用
        Public 科目内訳IDリスト_車両 As List(Of Integer)                                      '---消費税表付用
        ''' <summary>
        ''' Only its year-0 detail table is read here, as the lookup target of the work-table merges
        ''' when 第N年度 is 0.
        ''' </summary>
        Public 消費税内訳集計データM As ZaiShShohizeiUchiwakeShukeiData                           '---消費税表付用
        ''' <summary>
        ''' After a purchase merge this holds the year-0 row that absorbed the amounts, or Nothing
        ''' when the source row was copied instead. The next call overwrites it.
        ''' </summary>
        Public 課税_仕入作成商品機械 As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow   '---消費税表付用
        ''' <summary>
        ''' Shared by the three detail-merge methods: each call overwrites it with the matched row,
        ''' or with Nothing when no row shares the key.
        ''' </summary>
        Public 消費税内訳作成 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow  '---消費税表付用

        '2016.06.02
        'C_ZaiKazeiShiireKamotsuInfoテーブル重複時マージ対応
        Public Sub C_ZaiKazeiShiireKamotuInfoテーブルマージ(ByVal 課税_仕入商品機械 As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow)
            課税_仕入作成商品機械 = Nothing
            課税_仕入作成商品機械 = (From 課税仕入 In Me.消費税内訳集計データM_配列(0).CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo
            Where 課税仕入.GyoKbn = 課税_仕入商品機械.GyoKbn AndAlso
                  課税仕入.ShiireKamotsuKbn = 課税_仕入商品機械.ShiireKamotsuKbn AndAlso
                  課税仕入.ZeiritsuKbn = 課税_仕入商品機械.ZeiritsuKbn()
            ).FirstOrDefault()

            ' Rows match on GyoKbn, ShiireKamotsuKbn and ZeiritsuKbn, and FirstOrDefault gives
            ' only the first match. For example, a year-0 row with ZeinukiTorihikiKingaku 1000 and
            ' a source row with 250 leave 1250 in the year-0 row.
            If 課税_仕入作成商品機械 IsNot Nothing Then
                課税_仕入作成商品機械.ZeinukiTorihikiKingakuKazei += 課税_仕入商品機械.ZeinukiTorihikiKingakuKazei
                課税_仕入作成商品機械.ZeikomiTorihikiKingakuKazei += 課税_仕入商品機械.ZeikomiTorihikiKingakuKazei
                課税_仕入作成商品機械.ShohizeigakutoKazei += 課税_仕入商品機械.ShohizeigakutoKazei
                課税_仕入作成商品機械.KojoShohizeigakuKazei += 課税_仕入商品機械.KojoShohizeigakuKazei
                課税_仕入作成商品機械.ZeinukiTorihikiKingakuHiKazei += 課税_仕入商品機械.ZeinukiTorihikiKingakuHiKazei
                課税_仕入作成商品機械.ZeikomiTorihikiKingakuHiKazei += 課税_仕入商品機械.ZeikomiTorihikiKingakuHiKazei
                課税_仕入作成商品機械.ShohizeigakutoHiKazei += 課税_仕入商品機械.ShohizeigakutoHiKazei
                課税_仕入作成商品機械.KojoShohizeigakuHiKazei += 課税_仕入商品機械.KojoShohizeigakuHiKazei
                課税_仕入作成商品機械.ZeinukiTorihikiKingaku += 課税_仕入商品機械.ZeinukiTorihikiKingaku
                課税_仕入作成商品機械.ZeikomiTorihikiKingaku += 課税_仕入商品機械.ZeikomiTorihikiKingaku
                課税_仕入作成商品機械.Shohizeigakuto += 課税_仕入商品機械.Shohizeigakuto
                課税_仕入作成商品機械.KojoShohizeigaku += 課税_仕入商品機械.KojoShohizeigaku
                課税_仕入作成商品機械.ShiharaiTaikagakuKazei += 課税_仕入商品機械.ShiharaiTaikagakuKazei
                課税_仕入作成商品機械.ShiharaiTaikagakuHiKazei += 課税_仕入商品機械.ShiharaiTaikagakuHiKazei
                課税_仕入作成商品機械.ShiharaiTaikagaku += 課税_仕入商品機械.ShiharaiTaikagaku
                課税_仕入作成商品機械.ShohizeigakuKazei += 課税_仕入商品機械.ShohizeigakuKazei
                課税_仕入作成商品機械.ShohizeigakuHiKazei += 課税_仕入商品機械.ShohizeigakuHiKazei
                課税_仕入作成商品機械.Shohizeigaku += 課税_仕入商品機械.Shohizeigaku
                課税_仕入作成商品機械.KazeiUriageRitsu += 課税_仕入商品機械.KazeiUriageRitsu

            Else
                ' ImportRow adds a new row that copies the source's values, so deleting the source
                ' row in the next step leaves this copy in place.
                Me.消費税内訳集計データM_配列(0).CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.ImportRow(課税_仕入商品機械)
            End If

            ' Runs on both branches, so each source row leaves its year's table once its amounts
            ' are in year 0. It must come after the merge or import, because both of those read
            ' the row's values.
            Me.消費税内訳集計データM_配列(Me.第N年度).CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.RemoveC_ZaiKazeiShiireKamotsuInfoRow(課税_仕入商品機械)
        End Sub



        '2016.06.02
        'C_ZaiShohizeiUchiwakeInfoテーブル重複時マージ対応
        Public Sub C_ZaiShohizeiUchiwakeInfoテーブルマージ2(ByVal 消費税内訳元 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow)
            Me.消費税内訳作成 = Nothing
            ' The key has five parts: ShohizeiUchiwakeID, GyoKbn, KamokuNaibuID, HojoNaibuID and
            ' ZeiritsuKbn. If year 0 holds several rows with that key, only the first one receives
            ' the amounts.
            Me.消費税内訳作成 = (From 消費税内訳 In Me.消費税内訳集計データM_配列(0).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo
            Where 消費税内訳.ShohizeiUchiwakeID = 消費税内訳元.ShohizeiUchiwakeID AndAlso
                  消費税内訳.GyoKbn = 消費税内訳元.GyoKbn AndAlso
                  消費税内訳.KamokuNaibuID = 消費税内訳元.KamokuNaibuID AndAlso
                  消費税内訳.HojoNaibuID = 消費税内訳元.HojoNaibuID AndAlso
                  消費税内訳.ZeiritsuKbn = 消費税内訳元.ZeiritsuKbn()
        ).FirstOrDefault()


            ' Every amount column is summed column by column. For example, Shohizeigaku 80 in year
            ' 0 plus 20 from the source gives 100.
            If Me.消費税内訳作成 IsNot Nothing Then
                Me.消費税内訳作成.ZeinukiTorihikiKingaku += 消費税内訳元.ZeinukiTorihikiKingaku
                Me.消費税内訳作成.ZeinukiTorihikiShohizei += 消費税内訳元.ZeinukiTorihikiShohizei
                Me.消費税内訳作成.ZeikomiTorihikiKingaku += 消費税内訳元.ZeikomiTorihikiKingaku
                Me.消費税内訳作成.ZeikomiTorihikiKingakuKari += 消費税内訳元.ZeikomiTorihikiKingakuKari
                Me.消費税内訳作成.ZeikomiTorihikiKingakuKashi += 消費税内訳元.ZeikomiTorihikiKingakuKashi
                Me.消費税内訳作成.ZeikomiTorihikiFurikaeShohizei += 消費税内訳元.ZeikomiTorihikiFurikaeShohizei
                Me.消費税内訳作成.KazeiUriagedaka += 消費税内訳元.KazeiUriagedaka
                Me.消費税内訳作成.Yushutsu += 消費税内訳元.Yushutsu
                Me.消費税内訳作成.HiKazeiYushutsu += 消費税内訳元.HiKazeiYushutsu
                Me.消費税内訳作成.HiKazeiUriage += 消費税内訳元.HiKazeiUriage
                Me.消費税内訳作成.TokuteiKazeiShiire += 消費税内訳元.TokuteiKazeiShiire
                Me.消費税内訳作成.HiKazeiShiire += 消費税内訳元.HiKazeiShiire
                Me.消費税内訳作成.YukashokenJyoto += 消費税内訳元.YukashokenJyoto
                Me.消費税内訳作成.ZeigaiTorihiki += 消費税内訳元.ZeigaiTorihiki
                Me.消費税内訳作成.TotalKingaku += 消費税内訳元.TotalKingaku
                Me.消費税内訳作成.ZeinukiKingaku += 消費税内訳元.ZeinukiKingaku
                Me.消費税内訳作成.ZeinukiZeikomiKingaku += 消費税内訳元.ZeinukiZeikomiKingaku
                Me.消費税内訳作成.KazeiHyojungaku += 消費税内訳元.KazeiHyojungaku
                Me.消費税内訳作成.Shohizeigaku += 消費税内訳元.Shohizeigaku

            Else
                ' With no row sharing the key, the source row is copied into year 0 as a new row,
                ' keeping its amounts unchanged.
                Me.消費税内訳集計データM_配列(0).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.ImportRow(消費税内訳元)
            End If

            ' The source is removed from detail set 0 of year 第N年度, the same set index that was
            ' searched in year 0.
            Me.消費税内訳集計データM_配列(Me.第N年度).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.RemoveC_ZaiShohizeiUchiwakeInfoRow(消費税内訳元)
        End Sub


        '2016.06.02
        'C_ZaiShohizeiUchiwakeInfoテーブル重複時マージ対応
        Public Sub C_ZaiShohizeiUchiwakeInfoテーブルマージ(ByVal 消費税内訳元 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow)
            ' The lookup target depends on the year: at year 0 it is the single aggregate's year-0
            ' table, and after that it is the work table that earlier calls have filled.
            Me.消費税内訳作成 = Nothing
            ' At year 0 the lookup reads 消費税内訳集計データM's own year-0 table rather than ワーク. The
            ' copy below is taken from 消費税内訳元 itself.
            If Me.第N年度 = 0 Then
                Me.消費税内訳作成 = (From 消費税内訳 In Me.消費税内訳集計データM.CZaiShohizeiUchiwakeInfoData(Me.第N年度).C_ZaiShohizeiUchiwakeInfo
                Where 消費税内訳.ShohizeiUchiwakeID = 消費税内訳元.ShohizeiUchiwakeID AndAlso
                      消費税内訳.GyoKbn = 消費税内訳元.GyoKbn AndAlso
                      消費税内訳.KamokuNaibuID = 消費税内訳元.KamokuNaibuID AndAlso
                      消費税内訳.HojoNaibuID = 消費税内訳元.HojoNaibuID AndAlso
                      消費税内訳.ZeiritsuKbn = 消費税内訳元.ZeiritsuKbn()
            ).FirstOrDefault()

            Else
                ' Later years search 消費税内訳ワーク, so rows copied in at year 0 or appended by earlier
                ' calls become merge targets. Unlike マージ2, the source row is never removed from
                ' its own table.
                Me.消費税内訳作成 = (From 消費税内訳 In Me.消費税内訳ワーク.C_ZaiShohizeiUchiwakeInfo
                Where 消費税内訳.ShohizeiUchiwakeID = 消費税内訳元.ShohizeiUchiwakeID AndAlso
                      消費税内訳.GyoKbn = 消費税内訳元.GyoKbn AndAlso
                      消費税内訳.KamokuNaibuID = 消費税内訳元.KamokuNaibuID AndAlso
                      消費税内訳.HojoNaibuID = 消費税内訳元.HojoNaibuID AndAlso
                      消費税内訳.ZeiritsuKbn = 消費税内訳元.ZeiritsuKbn()
            ).FirstOrDefault()
            End If


            If Me.第N年度 = 0 Then
                ' The copy is 消費税内訳元 itself, whichever year-0 row shares its key.
                Me.消費税内訳ワーク.C_ZaiShohizeiUchiwakeInfo.ImportRow(消費税内訳元)
            Else
                ' Example: if the work table already holds key (ID 5, GyoKbn 1, KamokuNaibuID 10,
                ' HojoNaibuID 0, ZeiritsuKbn 2) with TotalKingaku 500, a later-year source row
                ' with that key and 300 brings it to 800.
                If Me.消費税内訳作成 IsNot Nothing Then
                    Me.消費税内訳作成.ZeinukiTorihikiKingaku += 消費税内訳元.ZeinukiTorihikiKingaku
                    Me.消費税内訳作成.ZeinukiTorihikiShohizei += 消費税内訳元.ZeinukiTorihikiShohizei
                    Me.消費税内訳作成.ZeikomiTorihikiKingaku += 消費税内訳元.ZeikomiTorihikiKingaku
                    Me.消費税内訳作成.ZeikomiTorihikiKingakuKari += 消費税内訳元.ZeikomiTorihikiKingakuKari
                    Me.消費税内訳作成.ZeikomiTorihikiKingakuKashi += 消費税内訳元.ZeikomiTorihikiKingakuKashi
                    Me.消費税内訳作成.ZeikomiTorihikiFurikaeShohizei += 消費税内訳元.ZeikomiTorihikiFurikaeShohizei
                    Me.消費税内訳作成.KazeiUriagedaka += 消費税内訳元.KazeiUriagedaka
                    Me.消費税内訳作成.Yushutsu += 消費税内訳元.Yushutsu
                    Me.消費税内訳作成.HiKazeiYushutsu += 消費税内訳元.HiKazeiYushutsu
                    Me.消費税内訳作成.HiKazeiUriage += 消費税内訳元.HiKazeiUriage
                    Me.消費税内訳作成.TokuteiKazeiShiire += 消費税内訳元.TokuteiKazeiShiire
                    Me.消費税内訳作成.HiKazeiShiire += 消費税内訳元.HiKazeiShiire
                    Me.消費税内訳作成.YukashokenJyoto += 消費税内訳元.YukashokenJyoto
                    Me.消費税内訳作成.ZeigaiTorihiki += 消費税内訳元.ZeigaiTorihiki
                    Me.消費税内訳作成.TotalKingaku += 消費税内訳元.TotalKingaku
                    Me.消費税内訳作成.ZeinukiKingaku += 消費税内訳元.ZeinukiKingaku
                    Me.消費税内訳作成.ZeinukiZeikomiKingaku += 消費税内訳元.ZeinukiZeikomiKingaku
                    Me.消費税内訳作成.KazeiHyojungaku += 消費税内訳元.KazeiHyojungaku
                    Me.消費税内訳作成.Shohizeigaku += 消費税内訳元.Shohizeigaku
                Else
                    ' A key first seen after year 0 becomes a new work row carrying the source's
                    ' own amounts.
                    Me.消費税内訳ワーク.C_ZaiShohizeiUchiwakeInfo.ImportRow(消費税内訳元)
                End If

            End If
        End Sub


        '2016.06.02
        'C_ZaiShohizeiUchiwakeInfoテーブル重複時マージ対応
        Public Sub C_ZaiShohizeiUchiwakeInfoテーブルマージ_建設(ByVal 消費税内訳元 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow)
            ' Follows the same steps as C_ZaiShohizeiUchiwakeInfoテーブルマージ: it searches the single
            ' aggregate at year 0 or the work table afterwards, then copies or adds into 消費税内訳ワーク.
            Me.消費税内訳作成 = Nothing

            If Me.第N年度 = 0 Then
                Me.消費税内訳作成 = (From 消費税内訳 In Me.消費税内訳集計データM.CZaiShohizeiUchiwakeInfoData(Me.第N年度).C_ZaiShohizeiUchiwakeInfo
              Where
              消費税内訳.ShohizeiUchiwakeID = 消費税内訳元.ShohizeiUchiwakeID AndAlso
              消費税内訳.GyoKbn = 消費税内訳元.GyoKbn AndAlso
              消費税内訳.KamokuNaibuID = 消費税内訳元.KamokuNaibuID AndAlso
              消費税内訳.HojoNaibuID = 消費税内訳元.HojoNaibuID AndAlso
              消費税内訳.ZeiritsuKbn = 消費税内訳元.ZeiritsuKbn()
            ).FirstOrDefault()
            Else
                Me.消費税内訳作成 = (From 消費税内訳 In Me.消費税内訳ワーク.C_ZaiShohizeiUchiwakeInfo
              Where
              消費税内訳.ShohizeiUchiwakeID = 消費税内訳元.ShohizeiUchiwakeID AndAlso
              消費税内訳.GyoKbn = 消費税内訳元.GyoKbn AndAlso
              消費税内訳.KamokuNaibuID = 消費税内訳元.KamokuNaibuID AndAlso
              消費税内訳.HojoNaibuID = 消費税内訳元.HojoNaibuID AndAlso
              消費税内訳.ZeiritsuKbn = 消費税内訳元.ZeiritsuKbn()
            ).FirstOrDefault()
            End If

            If Me.第N年度 = 0 Then
                ' At year 0 every source row is appended even when the lookup found a match, so
                ' duplicate keys within year 0 remain separate work rows. Later years add only
                ' into the first of them.
                Me.消費税内訳ワーク.C_ZaiShohizeiUchiwakeInfo.ImportRow(消費税内訳元)
            Else
                ' Later-year rows fold into the matching work row, and keys with no match are
                ' appended.
                If Me.消費税内訳作成 IsNot Nothing Then
                    Me.消費税内訳作成.ZeinukiTorihikiKingaku += 消費税内訳元.ZeinukiTorihikiKingaku
                    Me.消費税内訳作成.ZeinukiTorihikiShohizei += 消費税内訳元.ZeinukiTorihikiShohizei
                    Me.消費税内訳作成.ZeikomiTorihikiKingaku += 消費税内訳元.ZeikomiTorihikiKingaku
                    Me.消費税内訳作成.ZeikomiTorihikiKingakuKari += 消費税内訳元.ZeikomiTorihikiKingakuKari
                    Me.消費税内訳作成.ZeikomiTorihikiKingakuKashi += 消費税内訳元.ZeikomiTorihikiKingakuKashi
                    Me.消費税内訳作成.ZeikomiTorihikiFurikaeShohizei += 消費税内訳元.ZeikomiTorihikiFurikaeShohizei
                    Me.消費税内訳作成.KazeiUriagedaka += 消費税内訳元.KazeiUriagedaka
                    Me.消費税内訳作成.Yushutsu += 消費税内訳元.Yushutsu
                    Me.消費税内訳作成.HiKazeiYushutsu += 消費税内訳元.HiKazeiYushutsu
                    Me.消費税内訳作成.HiKazeiUriage += 消費税内訳元.HiKazeiUriage
                    Me.消費税内訳作成.TokuteiKazeiShiire += 消費税内訳元.TokuteiKazeiShiire
                    Me.消費税内訳作成.HiKazeiShiire += 消費税内訳元.HiKazeiShiire
                    Me.消費税内訳作成.YukashokenJyoto += 消費税内訳元.YukashokenJyoto
                    Me.消費税内訳作成.ZeigaiTorihiki += 消費税内訳元.ZeigaiTorihiki
                    Me.消費税内訳作成.TotalKingaku += 消費税内訳元.TotalKingaku
                    Me.消費税内訳作成.ZeinukiKingaku += 消費税内訳元.ZeinukiKingaku
                    Me.消費税内訳作成.ZeinukiZeikomiKingaku += 消費税内訳元.ZeinukiZeikomiKingaku
                    Me.消費税内訳作成.KazeiHyojungaku += 消費税内訳元.KazeiHyojungaku
                    Me.消費税内訳作成.Shohizeigaku += 消費税内訳元.Shohizeigaku
                Else
                    Me.消費税内訳ワーク.C_ZaiShohizeiUchiwakeInfo.ImportRow(消費税内訳元)
                End If

            End If
        End Sub

        ''' <summary>
        ''' True when the row's ShohizeiUchiwakeID is in 科目内訳IDリスト_車両. Its Row-to-Boolean shape fits
        ''' a filter predicate.
        ''' </summary>
        Function 項目ID比較(ByVal 消費税内訳 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow) As Boolean
            Return Me.科目内訳IDリスト_車両.Contains(消費税内訳.ShohizeiUchiwakeID)
        End Function

        ''' <summary>
        ''' Carries one row in its own 消費税内訳作成 field, separate from m's field of the same name, so
        ''' that the comparison below can be passed as a predicate bound to that row.
        ''' </summary>
        Friend Class n
            Public 消費税内訳作成 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
            Function 項目ID比較n(ByVal 消費税内訳 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow) As Boolean
                ' Uses the same five-part key as the merge lookups. 消費税内訳作成 must be set before the
                ' call, or reading its columns throws.
                If 消費税内訳.ShohizeiUchiwakeID = 消費税内訳作成.ShohizeiUchiwakeID AndAlso
                      消費税内訳.GyoKbn = 消費税内訳作成.GyoKbn AndAlso
                      消費税内訳.KamokuNaibuID = 消費税内訳作成.KamokuNaibuID AndAlso
                      消費税内訳.HojoNaibuID = 消費税内訳作成.HojoNaibuID AndAlso
                      消費税内訳.ZeiritsuKbn = 消費税内訳作成.ZeiritsuKbn() Then
                    Return True
                Else
                    Return False
                End If
            End Function
        End Class

        ''' <summary>
        ''' True when the row's ShohizeiUchiwakeID is in 科目内訳IDリスト_建設.
        ''' </summary>
        Function 項目科目内訳ID比較(ByVal 消費税内訳 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow) As Boolean
            Return Me.科目内訳IDリスト_建設.Contains(消費税内訳.ShohizeiUchiwakeID)
        End Function

        ''' <summary>
        ''' True when the row's ShohizeiUchiwakeID is in 科目内訳IDリスト_機械.
        ''' </summary>
        Function 項目内訳機械_ID比較(ByVal 消費税内訳 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow) As Boolean
            Return Me.科目内訳IDリスト_機械.Contains(消費税内訳.ShohizeiUchiwakeID)
        End Function
    End Class

    Partial Friend Class u
        Public n As Integer
        Public G1 As CZaiShohizeiUchiwakeInfoData
        Partial Friend Class v
            Public i As Integer
            Public Parent As u
        End Class
    End Class
End Class
