' Copies per-tax-rate calculation results from sourceDt into the first row of a prepared form
' table, once for worksheet 5-2 (rate suffixes A, B, C) and once for worksheet 5-1 (rate suffixes
' D, E). Both methods follow the same order. They first set a fixed set of Kbn flag columns to
' False, then look up the first source row for each rate code and skip codes that have none. They
' then write the amounts and set Kbn flags to True where a stored figure differs from one
' recomputed here, and finally call AcceptChanges on the row.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase


    ''' <summary>
    ''' 課税期間分計算結果情報データの内容を消費税計算書（原則）（５－２）　第二 課税期間中の課税売上高及び免除対象仕入高に関する事項の作成元データテーブルに転記する。
    ''' </summary>
    ''' <param name="targetTable">作成対象のテーブル（データは削除しないこと）</param>
    ''' <param name="sourceDt">作成元のデータテーブル</param>
    ''' <param name="shohizeiSanshutsuHohoKubun">消費税額計算区分</param>
    ''' <history>
    ''' 2014/09/16 新規作成
    ''' </history>
    Private Sub TransferCalcDataTo10PerFuhyo5x2(ByVal targetTable As DataTable,
                                           ByVal sourceDt As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable,
                                           ByVal shohizeiSanshutsuHohoKubun As String)

        ' Only row 0 is filled and the table's rows are not removed, so targetTable must already
        ' hold at least one row; an empty table makes Rows(0) throw.
        Dim row As DataRow = targetTable.Rows(0)

        ' Maps each column suffix to the multiplier used below to recompute tax per sales part;
        ' the loop's postFix must be one of these keys or the lookup before the Kingaku14 columns
        ' throws KeyNotFoundException.
        Dim ColumnZeiritsuPostFix10PerList As New Dictionary(Of String, Decimal) From {
                {"A", 0.03D},
                {"B", 0.04D},
                {"C", 0.063D}
        }

        '10%行2,3以外の項目の転記
        '以下の項目のＴ／Ｆフラグ列の値をFalseにする。
        '「特定課税仕入れ用（外数）」（２０～３７欄）
        Dim T2RowBoolColumnList As New List(Of String)(18 * ColumnZeiritsuPostFix10PerList.Keys.Count)
        ' Builds the 18 columns × 3 suffixes = 54 flag names such as Fhyo5_2Kingaku20AKbn; the
        ' rate loop below never writes columns 20–37, so they stay False.
        For colNo As Integer = 20 To 37
            For Each postfix As String In ColumnZeiritsuPostFix10PerList.Keys
                T2RowBoolColumnList.Add(String.Format("Fhyo5_2Kingaku{0}{1}Kbn", colNo, postfix))
            Next
        Next
        ' Resetting before the loop means a rate with no source row still ends with these flags
        ' False rather than with stale values.
        SetColumnBoolValuesAll(row, T2RowBoolColumnList.ToArray, False)

        ' Evaluated once and written unchanged to every rate's Kingaku1 flag.
        Dim uriageShohizei_Sanshutsu_KakuteIsTsumiageSiiki As Boolean = IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun)

        ' ZeiritsuKubunList and ColumnZeiritsuPostFixList are read with the same index i, so their
        ' entries must stay aligned position by position.
        For i As Integer = 0 To ZeiritsuKubunList.Length - 1

            ' If several source rows share a rate code, only the first in table order is used.
            Dim fItem As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = (
                From item In sourceDt
                Where item.ZeiritsuKbn = ZeiritsuKubunList(i)
                ).FirstOrDefault

            'データがない場合は処理なし
            If fItem Is Nothing Then
                ' Columns for a missing rate keep whatever targetTable already held.
                Continue For
            End If

            '列名の末尾
            Dim postFix As String = ColumnZeiritsuPostFixList(i)

            '１．課税標準額に対する消費税額（１欄）行
            row(String.Format("Fhyo5_2Kingaku1{0}", postFix)) = fItem.NKazeiHyojunShohizei
            ' Unlike the other flags, this one marks the calculation method rather than a
            ' mismatch.
            row(String.Format("Fhyo5_2Kingaku1{0}Kbn", postFix)) = uriageShohizei_Sanshutsu_KakuteIsTsumiageSiiki

            '２．貸倒回収に係る消費税額（３欄）行
            row(String.Format("Fhyo5_2Kingaku2{0}", postFix)) = fItem.NKasidaoreKaishuShohizei

            '３．売上対価の返還等に係る消費税額（４欄）行
            row(String.Format("Fhyo5_2Kingaku3{0}", postFix)) = fItem.NUriageTaikaHenkan

            '４．売上げの合計額（５欄）行
            Dim tmpUriageGokei As Decimal = fItem.KazeiUriage1 + fItem.KazeiUriage2 + fItem.KazeiUriage3 + fItem.KazeiUriage4 + fItem.KazeiUriage5 + fItem.KazeiUriage6
            ' The displayed total uses the N-prefixed field, while the check compares the plain
            ' fields. For example, parts 100 and 200 with the rest 0 and a stored total of 300
            ' give False, while a stored total of 310 gives True.
            row(String.Format("Fhyo5_2Kingaku6{0}", postFix)) = fItem.NGokeiKazeiUriage
            row(String.Format("Fhyo5_2Kingaku6{0}Kbn", postFix)) = (fItem.GokeiKazeiUriage <> tmpUriageGokei)

            '５．課税売上額（千円未満の端数切捨て）（６ー１欄～６ー６欄）行
            row(String.Format("Fhyo5_2Kingaku7{0}", postFix)) = fItem.NKazeiUriage1
            ' Columns 7 to 12 take sales parts 1 to 6 in order.
            row(String.Format("Fhyo5_2Kingaku8{0}", postFix)) = fItem.NKazeiUriage2
            row(String.Format("Fhyo5_2Kingaku9{0}", postFix)) = fItem.NKazeiUriage3
            row(String.Format("Fhyo5_2Kingaku10{0}", postFix)) = fItem.NKazeiUriage4
            row(String.Format("Fhyo5_2Kingaku11{0}", postFix)) = fItem.NKazeiUriage5
            row(String.Format("Fhyo5_2Kingaku12{0}", postFix)) = fItem.NKazeiUriage6

            '８．課税標準額に対する消費税額（７欄）行
            row(String.Format("Fhyo5_2Kingaku13{0}", postFix)) = fItem.NGokeiShouhizei

            ' savedValue is the multiplier for the current suffix, for example 0.063 for C.
            Dim savedValue As Decimal = ColumnZeiritsuPostFix10PerList(postFix)
            '１０．６－１の課税売上割合に対応する消費税額（千円未満の端数切捨て）（８ー１欄～８ー６欄）行
            row(String.Format("Fhyo5_2Kingaku14{0}", postFix)) = fItem.NShohizei1
            ' The flag is True when the stored tax differs from the part times the multiplier
            ' passed through Math.RoundDown with 0 digits. For example, 1,000,000 × 0.063 = 63,000
            ' exactly, so a stored 63,000 gives False.
            row(String.Format("Fhyo5_2Kingaku14{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage1 * savedValue, 0) <> fItem.Shohizei1)

            row(String.Format("Fhyo5_2Kingaku15{0}", postFix)) = fItem.NShohizei2
            row(String.Format("Fhyo5_2Kingaku15{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage2 * savedValue, 0) <> fItem.Shohizei2)

            row(String.Format("Fhyo5_2Kingaku16{0}", postFix)) = fItem.NShohizei3
            row(String.Format("Fhyo5_2Kingaku16{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage3 * savedValue, 0) <> fItem.Shohizei3)

            row(String.Format("Fhyo5_2Kingaku17{0}", postFix)) = fItem.NShohizei4
            row(String.Format("Fhyo5_2Kingaku17{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage4 * savedValue, 0) <> fItem.Shohizei4)

            row(String.Format("Fhyo5_2Kingaku18{0}", postFix)) = fItem.NShohizei5
            row(String.Format("Fhyo5_2Kingaku18{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage5 * savedValue, 0) <> fItem.Shohizei5)

            row(String.Format("Fhyo5_2Kingaku19{0}", postFix)) = fItem.NShohizei6
            row(String.Format("Fhyo5_2Kingaku19{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage6 * savedValue, 0) <> fItem.Shohizei6)


        Next

        ColumnZeiritsuPostFix10PerList.Clear()
        ColumnZeiritsuPostFix10PerList = Nothing

        ' AcceptChanges sets the row state to Unchanged, so the values written here are no longer
        ' reported as pending changes by GetChanges or by an adapter update.
        row.AcceptChanges()
        row = Nothing

    End Sub

    ''' <summary>
    ''' 課税期間分計算結果情報データの内容を消費税計算書（原則）（５－１）　第一 課税期間中の課税売上高及び免除対象仕入高（特定課税仕入れを除く）に関する事項の作成元データテーブルに転記する。
    ''' </summary>
    ''' <param name="targetTable">作成対象のテーブル（データは削除しないこと）</param>
    ''' <param name="sourceDt">作成元のデータテーブル</param>
    ''' <param name="shohizeiSanshutsuHohoKubun">消費税額計算区分</param>
    ''' <history>
    ''' 2014/09/16 新規作成
    ''' 2016/01/05 #748 ５－１、６欄合計、７，８欄、１０．10%行4,5の整備
    ''' </history>
    Private Sub TransferCalcDataTo10PerFuhyo5x1(ByVal targetTable As DataTable,
                                           ByVal sourceDt As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable,
                                           ByVal shohizeiSanshutsuHohoKubun As String)

        ' Same precondition as in the 5-2 transfer: targetTable needs at least one row, and only
        ' row 0 is written.
        Dim row As DataRow = targetTable.Rows(0)

        '[Ⅳ消費税の納付（又は還付）額の計算]	第一	課税期間中の課税売上高及び免除対象仕入高（特定課税仕入れを除く）
        Dim ColumnZeiritsuPostFix10PerList As New Dictionary(Of String, Decimal) From {
            {"D", 0.0624D},
            {"E", 0.078D}
        }

        '10%行2,3,6以外の項目の転記
        '以下の項目のＴ／Ｆフラグ列の値をFalseにする。
        '行7～12●「内　７％譲渡割額」
        Dim l10PerBoolColumnList As New List(Of String)(6 + ((11 + 6) * ColumnZeiritsuPostFix10PerList.Keys.Count))
        For colNo As Integer = 7 To 12
            ' Flags for columns 7–12 with the F suffix; these are reset here and are not set
            ' anywhere else in this method.
            l10PerBoolColumnList.Add(String.Format("Fhyo5_1Kingaku{0}FWariaiKbn", colNo))
        Next

        '10%行4,5の項目の転記
        '以下の項目のＴ／Ｆフラグ列の値をFalseにする。
        '   ６．課税売上額（１４～１９）
        '   ７．課税標準額に対する消費税額
        '   １０．６－４の課税売上割合に対応する消費税額（千円未満の端数切捨て）
        '「特定課税仕入れ用（外数）」（２０～３７欄）
        For colNo As Integer = 20 To 37
            For Each postfix As String In ColumnZeiritsuPostFix10PerList.Keys
                ' Adds 18 columns × 2 suffixes; together with the six above, 42 names are reset.
                ' The list's initial capacity only presizes it and does not limit this count.
                l10PerBoolColumnList.Add(String.Format("Fhyo5_1Kingaku{0}{1}Kbn", colNo, postfix))
            Next
        Next

        SetColumnBoolValuesAll(row, l10PerBoolColumnList.ToArray, False)

        '１０．６－４の課税売上割合に対応する消費税額（千円未満の端数切捨て）（３７欄）列
        '10%行5の計算式の参照元行
        Dim ColumnZeiritsuPostFix10PerNoList As String() = New String() {
            "4",
            "5"
        }

        Dim uriageShohizei_Sanshutsu_KakuteIsTsumiageSiiki As Boolean = IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun)

        ' Only rate codes "4" and "5" are read here, and ColumnZeiritsuPostFixList10Per(ii) must
        ' yield D or E at the same index, or the savedValue lookup throws.
        For ii As Integer = 0 To ColumnZeiritsuPostFix10PerNoList.Length - 1

            Dim fItem As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = (
            From item In sourceDt
            Where item.ZeiritsuKbn = ColumnZeiritsuPostFix10PerNoList(ii)
            ).FirstOrDefault

            'データがない場合は処理なし
            If fItem Is Nothing Then
                Continue For
            End If

            '列名の末尾
            Dim postFix As String = ColumnZeiritsuPostFixList10Per(ii)

            '１．課税標準額に対する消費税額（１５欄）行
            row(String.Format("Fhyo5_1Kingaku1{0}", postFix)) = fItem.NKazeiHyojunShohizei
            ' Same calculation-method flag as in 5-2, repeated for each rate found.
            row(String.Format("Fhyo5_1Kingaku1{0}Kbn", postFix)) = uriageShohizei_Sanshutsu_KakuteIsTsumiageSiiki

            '２．貸倒回収に係る消費税額（１６欄）行
            row(String.Format("Fhyo5_1Kingaku2{0}", postFix)) = fItem.NKasidaoreKaishuShohizei

            '３．売上対価の返還等に係る消費税額（１７欄）行
            row(String.Format("Fhyo5_1Kingaku3{0}", postFix)) = fItem.NUriageTaikaHenkan

            '４．売上げの合計額（１８欄）行
            Dim tmpUriageGokei As Decimal = fItem.KazeiUriage1 + fItem.KazeiUriage2 + fItem.KazeiUriage3 + fItem.KazeiUriage4 + fItem.KazeiUriage5 + fItem.KazeiUriage6
            row(String.Format("Fhyo5_1Kingaku6{0}", postFix)) = fItem.NGokeiKazeiUriage
            ' Flag is True when the stored total differs from the sum of the six plain sales
            ' parts.
            row(String.Format("Fhyo5_1Kingaku6{0}Kbn", postFix)) = (fItem.GokeiKazeiUriage <> tmpUriageGokei)

            '５．課税売上額（千円未満の端数切捨て）（１８－１欄～１８－６欄）行
            row(String.Format("Fhyo5_1Kingaku7{0}", postFix)) = fItem.NKazeiUriage1
            row(String.Format("Fhyo5_1Kingaku8{0}", postFix)) = fItem.NKazeiUriage2
            row(String.Format("Fhyo5_1Kingaku9{0}", postFix)) = fItem.NKazeiUriage3
            row(String.Format("Fhyo5_1Kingaku10{0}", postFix)) = fItem.NKazeiUriage4
            row(String.Format("Fhyo5_1Kingaku11{0}", postFix)) = fItem.NKazeiUriage5
            row(String.Format("Fhyo5_1Kingaku12{0}", postFix)) = fItem.NKazeiUriage6

            '８．課税標準額に対する消費税額（１９欄）行
            row(String.Format("Fhyo5_1Kingaku13{0}", postFix)) = fItem.NGokeiShouhizei

            '９．６－４の課税売上割合に対応する消費税額（千円未満の端数切捨て）（２０～２５欄）行

            Dim savedValue As Decimal = ColumnZeiritsuPostFix10PerList(postFix)
            ' The flags here compare stored tax with the sales part times the rate for D or E
            ' through Math.RoundDown. For example, 1,000,000 × 0.078 = 78,000 exactly, so a stored
            ' 78,000 gives False.
            row(String.Format("Fhyo5_1Kingaku14{0}", postFix)) = fItem.NShohizei1
            row(String.Format("Fhyo5_1Kingaku14{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage1 * savedValue, 0) <> fItem.Shohizei1)

            row(String.Format("Fhyo5_1Kingaku15{0}", postFix)) = fItem.NShohizei2
            row(String.Format("Fhyo5_1Kingaku15{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage2 * savedValue, 0) <> fItem.Shohizei2)

            row(String.Format("Fhyo5_1Kingaku16{0}", postFix)) = fItem.NShohizei3
            row(String.Format("Fhyo5_1Kingaku16{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage3 * savedValue, 0) <> fItem.Shohizei3)

            row(String.Format("Fhyo5_1Kingaku17{0}", postFix)) = fItem.NShohizei4
            row(String.Format("Fhyo5_1Kingaku17{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage4 * savedValue, 0) <> fItem.Shohizei4)

            row(String.Format("Fhyo5_1Kingaku18{0}", postFix)) = fItem.NShohizei5
            row(String.Format("Fhyo5_1Kingaku18{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage5 * savedValue, 0) <> fItem.Shohizei5)

            row(String.Format("Fhyo5_1Kingaku19{0}", postFix)) = fItem.NShohizei6
            row(String.Format("Fhyo5_1Kingaku19{0}Kbn", postFix)) = (Math.RoundDown(fItem.KazeiUriage6 * savedValue, 0) <> fItem.Shohizei6)

        Next

        ' The predicate is always true, so tmpList holds every source row, not just codes 4 and 5.
        Dim tmpList As List(Of CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row) = sourceDt.Where(Function(item) 1 = 1).ToList

        Dim w As Decimal = 0
        w = tmpList.Sum(Function(ii) ii.NKazeiHyojunShohizei)
        ' Each F total sums all source rows and writes 0 when the sum is negative; for example, a
        ' sum of -500 is stored as 0. An empty source table sums to 0.
        row("Fhyo5_1Kingaku6F") = If(w < 0D, 0D, w)

        w = tmpList.Sum(Function(ii) ii.NKasidaoreKaishuShohizei)
        row("Fhyo5_1Kingaku7F") = If(w < 0D, 0D, w)

        w = tmpList.Sum(Function(ii) ii.NUriageTaikaHenkan)
        row("Fhyo5_1Kingaku8F") = If(w < 0D, 0D, w)

        ' Columns 9F to 12F take the plain sales parts 1 to 4; parts 5 and 6 are not totalled into
        ' any F column.
        w = tmpList.Sum(Function(ii) ii.KazeiUriage1)
        row("Fhyo5_1Kingaku9F") = If(w < 0D, 0D, w)

        w = tmpList.Sum(Function(ii) ii.KazeiUriage2)
        row("Fhyo5_1Kingaku10F") = If(w < 0D, 0D, w)

        w = tmpList.Sum(Function(ii) ii.KazeiUriage3)
        row("Fhyo5_1Kingaku11F") = If(w < 0D, 0D, w)

        w = tmpList.Sum(Function(ii) ii.KazeiUriage4)
        row("Fhyo5_1Kingaku12F") = If(w < 0D, 0D, w)

        '【応用】第(5-1)表 第一 課税期間中の課税売上高及び免除対象仕入高（特定課税仕入れを除く）に関する事項２．課税標準額に対する消費税額（17）欄
        '　消費税額　の右横の欄にある合計額を課税標準額に対する消費税額（17）欄の（5％）又は（4％）に転記します。
        Dim keisanshiki As Integer = Me.GetSentakuKaKeisanshikiNoByTekiyoKojoTaishoShiireZeigakuKubun(sourceDt)
        ' The formula number is chosen from the source data and stored as text.
        row("Fhyo5_1Keisanshiki37F") = keisanshiki.ToString()

        ' A second formula number is derived from the tax amounts; the flag below is True only
        ' when the two numbers disagree.
        Dim SentakuKaKeisanshikiNoByZeigaku As Integer = Me.GetSentakuKaKeisanshikiNoByZeigaku(sourceDt)
        '課税標準額に対する消費税額（17）欄：計算式があっていなければ赤字にする
        row("Fhyo5_1Keisanshiki37FKbn") = (keisanshiki <> SentakuKaKeisanshikiNoByZeigaku)

        ColumnZeiritsuPostFix10PerList.Clear()
        ColumnZeiritsuPostFix10PerList = Nothing

        '変更を確定
        row.AcceptChanges()

        '参照解放
        row = Nothing

    End Sub

End Class
