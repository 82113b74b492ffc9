/*
 * Fills an Excel report template with consumption tax forecast figures: OutputEdit opens the form,
 * stores the result data passed in info.Customize in the resultData field and calls ExcelDataSet,
 * which writes period ratios, per-tax-rate sales, purchases, taxes and settings across three
 * sheets. Each GetKingaku helper queries resultData's C_ZaiYosokuTotalShohizeiInfo table by
 * KazeiKbn codes and ZeiritsuKbn, and turns its inclusive, exclusive and tax columns into net
 * amounts or national-rate tax shares rounded down. Most tax and total cells go through
 * KingakuOverWrite or KeikasochiZeigakuOverWrite, which write and color a cell only when the
 * aggregated figure differs from a reference figure. resultData is set only while OutputEdit runs,
 * so every helper must be reached from inside that call.
 */
using System;
using System.Data;
using System.Linq;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Report.Engine; // EngineBase, OutputInfoItem, EngineExcel
using Jalnorex.Ixvorio.Zai.Fw.Data; // ZaiZeiritsuData
using Jalnorex.Ixvorio.Zai.Fw.Report; // ZaiFwEditBase
using Jalnorex.Ixvorio.Zai.Sh.Data; // ZaiShYosokuhyoOutputResultData, CZaiYosokuTotalShohizeiInfoData
using Math = Jalnorex.Ixvorio.Framework.Library.Math;

namespace Jalnorex.Ixvorio.Zai.Sh.Report {
    /// <summary>
    /// 三期消費税額予測表OutputEdit
    /// </summary>
    public class ZaiShYosokuhyoOutputEdit : ZaiFwEditBase {
        /// <summary>
        /// Result data for the current OutputEdit call; assigned from info.Customize before
        /// ExcelDataSet runs and reset to null in the finally block, so any helper reading it
        /// outside that call finds null.
        /// </summary>
        private ZaiShYosokuhyoOutputResultData resultData;

        /// <summary>		
        /// コンストラクタ		
        /// </summary>		
        public ZaiShYosokuhyoOutputEdit()
        {
            // The cast value is used only as the background color that both overwrite methods give
            // to a cell they write, so overwritten figures stand out from the template's own
            // values.
            overWriteColor = (ExcelCreator.xlColor) 42;
        }
        /// <summary>
        /// Set once in the constructor and read by KingakuOverWrite and KeikasochiZeigakuOverWrite.
        /// </summary>
        private ExcelCreator.xlColor overWriteColor;

        /// <summary>
        /// 編集処理実行
        /// </summary>
        /// <remarks>
        /// 印刷関数の編集用タイミングを使用
        /// </remarks>
        /// <param name="Report">帳票編集インタフェース</param>
        public override void OutputEdit(EngineBase Report, OutputInfoItem info) {
            // Stays false if FormOpen throws, so the finally block calls FormClose only for a form
            // that was actually opened.
            bool isOpened = false;
            try {
                Report.FormOpen("ZaiShYosokuhyoOutputEdit", true);
                isOpened = true;

                // The cast throws InvalidCastException if Customize holds another type; the form
                // is still closed, because isOpened is already true here.
                resultData = (ZaiShYosokuhyoOutputResultData)info.Customize;

                // Runs only after the form is open and resultData is set, since every cell write
                // and helper needs both.
                ExcelDataSet(Report);
            } finally {
                if (isOpened) {
                    Report.FormClose();
                }
                // Cleared on success and on failure, so no result data from one run is carried
                // into a later call on the same instance.
                resultData = null;
            }
        }
        #region Excel編集

        /// <summary>
        /// エクセル出力
        /// </summary>
        private void ExcelDataSet(EngineBase report) {
            // Calculation method code from the first basic-info row; GetKingaku1, 2 and 9 branch
            // on "0" or "1", while GetKingaku3, 4, 10 and 11 branch on "0" or "3". The table needs
            // at least one row.
            var _method = resultData.BasicDs.M_ZaiBasicInfo[0].ShohizeiCalcMethodKbn;

            // The cast throws if the engine is not an EngineExcel.
            EngineExcel excel = (EngineExcel)report;

            decimal sum; //売上合計
            // Highest rate class other than '9', compared as a string; both rate loops and the
            // ratio loop run from 1 to this value. With no matching row Compute returns DBNull and
            // Convert.ToInt32 throws, so at least one such rate row is required.
            int zeiritsuMax = Convert.ToInt32(resultData.ZeiritsuDs.M_ZaiZeiritsu.Compute("Max(ZeiritsuKbn)", "ZeiritsuKbn<>'9'"));

            //★------至期▼割合の記入---------
            excel.Sheet("三期消費税額予測表");
            // Index 0 is left out of the sum, matching the loop below, which starts at rate class
            // 1.
            double wariaiSum = 0;
            for (int i = 1; i < resultData.TokiWariai.Length; i++)
            {
                wariaiSum += resultData.TokiWariai[i];
            }
            // TokiWariai, YokukiWariai and YokuyokukiWariai are indexed by rate class, so each
            // needs more than zeiritsuMax elements. Cell names embed the class number, e.g. class
            // 2 writes TokiZeiritsu2Hiritsu.
            for (int i = 1; i <= zeiritsuMax; i++) {
                // When all Toki ratios sum to zero the Toki cells keep the template's content,
                // while the Yokuki and Yokuyokuki cells are always written.
                if (wariaiSum != 0) {
                    excel.xlsCreator.Cell(string.Format("TokiZeiritsu{0}Hiritsu", i)).Value = resultData.TokiWariai[i];
                }
                excel.xlsCreator.Cell(string.Format("YokukiZeiritsu{0}Hiritsu", i)).Value = resultData.YokukiWariai[i];
                excel.xlsCreator.Cell(string.Format("YokuyokukiZeiritsu{0}Hiritsu", i)).Value = resultData.YokuyokukiWariai[i];
            }

            // From here every xls.Cell write goes to this sheet until the settings sheet is
            // selected near the end.
            excel.Sheet("当月末実績");
            //▲------至期▼割合の記入---end------

            //-------- 税額記入 ここから ---

            ExcelCreator.XlsCreator xls = excel.xlsCreator;
            decimal kazeiUriageWariai; //課税売上割合
            // kingaku is reused: first it accumulates the numerator of the taxable sales ratio,
            // later it holds each line's base amount.
            decimal kingaku = 0; //金額
            decimal kingaku2; //金額
            decimal zeigaku; //税額
            decimal zeigaku2; //税額
            ZaiZeiritsuData.M_ZaiZeiritsuRow dr;
            string colName;

            //---------売上のデータを集計----
            for (int zeiritsuKbn = 1; zeiritsuKbn <= zeiritsuMax; zeiritsuKbn++)
            {
                // Rate classes without a rate row are skipped here and in the main loop.
                dr = GetZeiritsuData(zeiritsuKbn);
                if (dr != null)
                {
                    // Net taxable sales of one class: sales codes 10 to 16 through the sales
                    // formula minus return codes 20 to 26 through the non-sales formula, both with
                    // tax removed.
                    kingaku += GetKingaku1("10,11,12,13,14,15,16", zeiritsuKbn, dr.Zeiritsu, _method, true) - GetKingaku1("20,21,22,23,24,25,26", zeiritsuKbn, dr.Zeiritsu, _method, false);
                }
            }

            // 免税売上
            kingaku2 = GetKingaku5(30) - GetKingaku5(31);
            // Exempt sales are SonotaKingakku of code 30 minus 31 over all rate classes, because
            // GetKingaku5 is called without a class.
            xls.Cell("MenzeiUriage").Value = kingaku2;
            kingaku += kingaku2;
            // sum is taken before non-taxable exports are added, so it holds taxable plus exempt
            // sales only; it feeds the annualized sales test at the end.
            sum = kingaku;

            // 非課税資産の輸出
            kingaku2 = GetKingaku5(32) - GetKingaku5(33);
            xls.Cell("HikazeiYushutsu").Value = kingaku2;
            // Non-taxable exports join the ratio's numerator but not sum.
            kingaku += kingaku2;

            // 非課税売上
            kingaku2 = GetKingaku5(34) - GetKingaku5(35) + Math.RoundDown(GetKingaku5(36) * 0.05m, 0);
            // kingaku2 now holds non-taxable sales: code 34 minus 35 plus 5% of code 36 rounded
            // down to whole units, e.g. 1,000,019 in code 36 adds 50,000. It enters only the
            // ratio's denominator.
            xls.Cell("HikazeiUriage").Value = kingaku2;

            // 課税売上割合
            if (kingaku <= 0)
            {
                // No positive numerator gives a ratio of zero.
                kazeiUriageWariai = 0;
            }
            else if (kingaku + kingaku2 <= 0)
            {
                // A positive numerator whose total with non-taxable sales is zero or negative,
                // possible only when kingaku2 is negative, gives a ratio of one.
                kazeiUriageWariai = 1;
            }
            else
            {
                // Example: numerator 900 and non-taxable 100 give 0.9. A negative non-taxable
                // amount with a positive total, e.g. 900 and -100, gives 1.125, which is capped to
                // 1 below.
                kazeiUriageWariai = kingaku / (kingaku + kingaku2);
                if (kazeiUriageWariai > 1)
                {
                    kazeiUriageWariai = 1;
                }
            }

            // Below 0.95, specified purchase tax enters the proportional and itemized figures; the
            // label test at the end compares the ratio directly.
            bool isUnder95 = Convert.ToDouble(kazeiUriageWariai) < 0.95;

            // For each rate class, writes sales, returns, standard amount and its tax, bad debt
            // recovery, three purchase groups and bad debt losses to cells suffixed by the class
            // letter, and builds the tax sums used for the three deduction-method figures.
            for (int zeiritsuKbn = 1; zeiritsuKbn <= zeiritsuMax; zeiritsuKbn++)
            {
                // The trackers below restart for each class; sums built line by line are compared
                // at the end of the class with figures queried directly over whole code lists.
                decimal kazeiUriageTotal = 0; //課税売上の合計
                decimal kazeiHenkanTotal = 0; //売上返還の合計
                decimal kazeiTotal = 0; //課税売上(返還控除後)の合計
                decimal shiireKazeiZei = 0; //課税売上対応仕入の税額
                decimal shiireHikazeiZei = 0; //非課税売上対応仕入の税額
                decimal shiireKyotsuZei = 0; //共通対応仕入の税額
                decimal tokutei = 0; //特定課税仕入の合計
                decimal tokuteiHenkan = 0; //特定課税仕入返還の合計
                decimal tokuteiZei = 0; //特定課税仕入の税額
                decimal tokuteiKazeiZei = 0; //課税売上対応の特定課税仕入の税額
                decimal tokuteiKyotsuZei = 0; //共通対応の特定課税仕入の税額

                dr = GetZeiritsuData(zeiritsuKbn);
                // Classes above 5 get an empty letter, so their cell names carry no class suffix.
                colName = GetColumnName(zeiritsuKbn);
                if (dr == null)
                {
                    continue;
                }

                decimal zeiritsu = dr.Zeiritsu;
                // nationalTaxRate drives every tax share, while zeiritsu only strips tax from
                // inclusive amounts; e.g. 110,000 inclusive at zeiritsu 10 and national rate 7.8
                // gives a share of 7,800.
                decimal nationalTaxRate = dr.NationalTexRate;
                // A rate of 8 or more enables the goods lines, the specified purchase lines and
                // the extra codes 44, 54 and 64 in most purchase sums.
                bool isOver8 = Convert.ToDouble(zeiritsu) >= 8;

                // 事業区分ごとの課税売上・売上返還
                for (int jigyoKbn = 1; jigyoKbn <= 6; jigyoKbn++)
                {
                    // Business classes 1 to 6 map to codes 11 to 16 for sales and 21 to 26 for
                    // returns.
                    kingaku = GetKingaku1((10 + jigyoKbn).ToString(), zeiritsuKbn, zeiritsu, _method, true);
                    // Code 10 rows (and code 20 for returns) are added to the class named by
                    // ShukeisakiJigyoKbn; if it lies outside 1 to 6 they appear only in the direct
                    // totals below, so the total cells then differ and are overwritten.
                    if (resultData.ShukeisakiJigyoKbn == jigyoKbn)
                    {
                        kingaku += GetKingaku1("10", zeiritsuKbn, zeiritsu, _method, true);
                    }
                    xls.Cell(string.Format("KazeiUriage{0}{1}", jigyoKbn, colName)).Value = kingaku;

                    zeigaku = GetKingaku2((10 + jigyoKbn).ToString(), zeiritsuKbn, zeiritsu, _method, nationalTaxRate, true);
                    if (resultData.ShukeisakiJigyoKbn == jigyoKbn)
                    {
                        zeigaku += GetKingaku2("10", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, true);
                    }
                    // Written only when the aggregated tax differs from floor(amount / 100 ×
                    // national rate); e.g. 100,000 at 7.8 gives 7,800, so a zeigaku of 7,800
                    // leaves the cell untouched.
                    KingakuOverWrite(string.Format("KazeiUriageZei{0}{1}", jigyoKbn, colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);

                    kingaku2 = GetKingaku1((20 + jigyoKbn).ToString(), zeiritsuKbn, zeiritsu, _method, false);
                    if (resultData.ShukeisakiJigyoKbn == jigyoKbn)
                    {
                        kingaku2 += GetKingaku1("20", zeiritsuKbn, zeiritsu, _method, false);
                    }
                    xls.Cell(string.Format("KazeiHenkan{0}{1}", jigyoKbn, colName)).Value = kingaku2;

                    zeigaku2 = GetKingaku2((20 + jigyoKbn).ToString(), zeiritsuKbn, zeiritsu, _method, nationalTaxRate, false);
                    if (resultData.ShukeisakiJigyoKbn == jigyoKbn)
                    {
                        zeigaku2 += GetKingaku2("20", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, false);
                    }
                    KingakuOverWrite(string.Format("KazeiHenkanZei{0}{1}", jigyoKbn, colName), kingaku2, zeigaku2, zeiritsu, nationalTaxRate, false, xls);

                    // Sums of the per-class cells, checked below against direct queries over the
                    // full code lists.
                    kazeiUriageTotal += kingaku;
                    kazeiHenkanTotal += kingaku2;
                    kazeiTotal += kingaku - kingaku2;
                }

                // 合計
                kingaku = GetKingaku1("10,11,12,13,14,15,16", zeiritsuKbn, zeiritsu, _method, true);
                KingakuOverWrite(string.Format("KazeiUriage{0}Total", colName), kazeiUriageTotal, kingaku, zeiritsu, nationalTaxRate, true, xls);
                kingaku2 = GetKingaku1("20,21,22,23,24,25,26", zeiritsuKbn, zeiritsu, _method, false);
                KingakuOverWrite(string.Format("KazeiHenkan{0}Total", colName), kazeiHenkanTotal, kingaku2, zeiritsu, nationalTaxRate, true, xls);
                // The net total compares the per-class net sum with direct sales minus direct
                // returns.
                KingakuOverWrite(string.Format("Kazei{0}Total", colName), kazeiTotal, kingaku - kingaku2, zeiritsu, nationalTaxRate, true, xls);

                // 課税標準額
                KingakuOverWrite(string.Format("KazeiHyojun{0}", colName), Math.RoundDown(kazeiUriageTotal, -3), Math.RoundDown(kingaku, -3), zeiritsu, nationalTaxRate, true, xls);
                // The standard amount above is truncated to thousands, e.g. 1,234,567 to
                // 1,234,000; GetKingaku9 truncates its own base the same way before applying the
                // national rate.
                zeigaku = GetKingaku9("10,11,12,13,14,15,16", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                // The reference tax is floor(truncated sales / 100 × national rate), e.g.
                // 1,234,000 at 7.8 gives 96,252; a different GetKingaku9 result is written and
                // colored.
                KingakuOverWrite(string.Format("KazeiHyojunShohizei{0}", colName), Math.RoundDown((Math.RoundDown(kingaku, -3) / 100) * nationalTaxRate, 0), zeigaku, zeiritsu, nationalTaxRate, true, xls);

                // 貸倒回収
                kingaku = GetKingaku1("37", zeiritsuKbn, zeiritsu, _method, false);
                // Code 37 rows use the non-sales formula, so all three amount columns are treated
                // as tax-inclusive.
                xls.Cell(string.Format("Kaishu{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku2("37", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, false);
                KingakuOverWrite(string.Format("KaishuZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);

                //---------課税売上対応仕入----
                kingaku = GetKingaku3(40, zeiritsuKbn, zeiritsu, _method) + GetKingaku3(74, zeiritsuKbn, zeiritsu, _method);
                // Purchases for taxable sales combine codes 40 and 74, plus 44 at a rate of 8 or
                // more; GetKingaku3 reads only each code's row with IsAfterKeikasochi false.
                if (isOver8)
                {
                    kingaku += GetKingaku3(44, zeiritsuKbn, zeiritsu, _method);
                }
                xls.Cell(string.Format("ShiireKazei{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku4("40", zeiritsuKbn, zeiritsu, _method, nationalTaxRate) + GetKingaku4("74", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                if (isOver8)
                {
                    zeigaku += GetKingaku4("44", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                }
                KingakuOverWrite(string.Format("ShiireKazeiZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                // The group tax starts from the aggregated tax and is adjusted below by returns,
                // goods lines and transitional lines.
                shiireKazeiZei = zeigaku;

                kingaku = GetKingaku3(41, zeiritsuKbn, zeiritsu, _method);
                xls.Cell(string.Format("ShiireKazeiHenkan{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku4("41", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                KingakuOverWrite(string.Format("ShiireKazeiHenkanZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                // Purchase returns reduce the group tax.
                shiireKazeiZei -= zeigaku;

                if (isOver8)
                {
                    // Goods lines pass isKazeiKamotsu true, forcing the split formula whatever the
                    // method; their tax adds the stored tax of code 46 through GetKingaku7.
                    kingaku = GetKingaku3(45, zeiritsuKbn, zeiritsu, _method, true);
                    xls.Cell(string.Format("ShiireKazeiKamotsu{0}", colName)).Value = kingaku;
                    zeigaku = GetKingaku4("45", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, true) + GetKingaku7(46, zeiritsuKbn);
                    KingakuOverWrite(string.Format("ShiireKazeiKamotsuZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                    shiireKazeiZei += zeigaku;

                    // Specified purchases use SonotaKingakku and a tax taken line by line at the
                    // national rate, e.g. 50,000 at 7.8 gives 3,900; it goes to tokuteiZei and
                    // tokuteiKazeiZei, not to shiireKazeiZei.
                    kingaku = GetKingaku5(42, zeiritsuKbn);
                    xls.Cell(string.Format("ShiireKazeiTokutei{0}", colName)).Value = kingaku;
                    tokutei += kingaku;
                    zeigaku = Math.RoundDown(kingaku * nationalTaxRate / 100, 0);
                    tokuteiZei += zeigaku;
                    tokuteiKazeiZei += zeigaku;

                    // Specified purchase returns reduce the same three trackers.
                    kingaku = GetKingaku5(43, zeiritsuKbn);
                    xls.Cell(string.Format("ShiireKazeiTokuteiHenkan{0}", colName)).Value = kingaku;
                    tokuteiHenkan += kingaku;
                    zeigaku = Math.RoundDown(kingaku * nationalTaxRate / 100, 0);
                    tokuteiZei -= zeigaku;
                    tokuteiKazeiZei -= zeigaku;
                }

                // 経過措置(80%)
                kingaku = GetKingaku10(140, zeiritsuKbn, zeiritsu, _method, 80m);
                // Transitional lines at 80% use codes 140 and 144; GetKingaku10 leaves the amount
                // after removing 80% of its contained tax.
                if (isOver8)
                {
                    kingaku += GetKingaku10(144, zeiritsuKbn, zeiritsu, _method, 80m);
                }
                xls.Cell(string.Format("KeikaShiireKazei{0}80", colName)).Value = kingaku;
                zeigaku = GetKingaku11("140", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                if (isOver8)
                {
                    zeigaku += GetKingaku11("144", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                }
                // Overwritten only when zeigaku differs from the tax that
                // KeikasochiZeigakuOverWrite rebuilds from the net amount.
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKazeiZei{0}80", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 80m, xls);
                shiireKazeiZei += zeigaku;

                // 経過措置(70%)
                kingaku = GetKingaku10(540, zeiritsuKbn, zeiritsu, _method, 70m);
                if (isOver8)
                {
                    kingaku += GetKingaku10(544, zeiritsuKbn, zeiritsu, _method, 70m);
                }
                // The 70% figures go to the cells whose names end in 50.
                xls.Cell(string.Format("KeikaShiireKazei{0}50", colName)).Value = kingaku;
                zeigaku = GetKingaku11("540", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                if (isOver8)
                {
                    zeigaku += GetKingaku11("544", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                }
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKazeiZei{0}50", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 70m, xls);
                shiireKazeiZei += zeigaku;

                // Transitional returns use 141 at 80% and 541 at 70%, each subtracted from the
                // group tax.
                kingaku = GetKingaku10(141, zeiritsuKbn, zeiritsu, _method, 80m);
                xls.Cell(string.Format("KeikaShiireKazeiHenkan{0}80", colName)).Value = kingaku;
                zeigaku = GetKingaku11("141", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKazeiHenkanZei{0}80", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 80m, xls);
                shiireKazeiZei -= zeigaku;

                kingaku = GetKingaku10(541, zeiritsuKbn, zeiritsu, _method, 70m);
                xls.Cell(string.Format("KeikaShiireKazeiHenkan{0}50", colName)).Value = kingaku;
                zeigaku = GetKingaku11("541", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKazeiHenkanZei{0}50", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 70m, xls);
                shiireKazeiZei -= zeigaku;

                //---------非課税売上対応仕入----
                kingaku = GetKingaku3(50, zeiritsuKbn, zeiritsu, _method) + GetKingaku3(75, zeiritsuKbn, zeiritsu, _method);
                // Purchases for non-taxable sales repeat the pattern with codes 50, 75 and 54,
                // returns 51, goods 55 and 56.
                if (isOver8)
                {
                    kingaku += GetKingaku3(54, zeiritsuKbn, zeiritsu, _method);
                }
                xls.Cell(string.Format("ShiireHikazei{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku4("50", zeiritsuKbn, zeiritsu, _method, nationalTaxRate) + GetKingaku4("75", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                if (isOver8)
                {
                    zeigaku += GetKingaku4("54", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                }
                KingakuOverWrite(string.Format("ShiireHikazeiZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                // This group's tax counts in the full deduction and proportional figures; the
                // itemized figure leaves it out.
                shiireHikazeiZei = zeigaku;

                kingaku = GetKingaku3(51, zeiritsuKbn, zeiritsu, _method);
                xls.Cell(string.Format("ShiireHikazeiHenkan{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku4("51", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                KingakuOverWrite(string.Format("ShiireHikazeiHenkanZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                shiireHikazeiZei -= zeigaku;

                if (isOver8)
                {
                    kingaku = GetKingaku3(55, zeiritsuKbn, zeiritsu, _method, true);
                    xls.Cell(string.Format("ShiireHikazeiKamotsu{0}", colName)).Value = kingaku;
                    zeigaku = GetKingaku4("55", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, true) + GetKingaku7(56, zeiritsuKbn);
                    KingakuOverWrite(string.Format("ShiireHikazeiKamotsuZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                    shiireHikazeiZei += zeigaku;

                    // Specified purchases here feed tokutei and tokuteiZei but no group tracker,
                    // so they are absent from the itemized comparison.
                    kingaku = GetKingaku5(52, zeiritsuKbn);
                    xls.Cell(string.Format("ShiireHikazeiTokutei{0}", colName)).Value = kingaku;
                    tokutei += kingaku;
                    tokuteiZei += Math.RoundDown(kingaku * nationalTaxRate / 100, 0);

                    kingaku = GetKingaku5(53, zeiritsuKbn);
                    xls.Cell(string.Format("ShiireHikazeiTokuteiHenkan{0}", colName)).Value = kingaku;
                    tokuteiHenkan += kingaku;
                    tokuteiZei -= Math.RoundDown(kingaku * nationalTaxRate / 100, 0);
                }

                // 経過措置(80%)
                kingaku = GetKingaku10(150, zeiritsuKbn, zeiritsu, _method, 80m);
                // Transitional codes 150 and 154 at 80% and 550 and 554 at 70%, with returns 151
                // and 551 below.
                if (isOver8)
                {
                    kingaku += GetKingaku10(154, zeiritsuKbn, zeiritsu, _method, 80m);
                }
                xls.Cell(string.Format("KeikaShiireHikazei{0}80", colName)).Value = kingaku;
                zeigaku = GetKingaku11("150", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                if (isOver8)
                {
                    zeigaku += GetKingaku11("154", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                }
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireHikazeiZei{0}80", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 80m, xls);
                shiireHikazeiZei += zeigaku;

                // 経過措置(70%)
                kingaku = GetKingaku10(550, zeiritsuKbn, zeiritsu, _method, 70m);
                if (isOver8)
                {
                    kingaku += GetKingaku10(554, zeiritsuKbn, zeiritsu, _method, 70m);
                }
                xls.Cell(string.Format("KeikaShiireHikazei{0}50", colName)).Value = kingaku;
                zeigaku = GetKingaku11("550", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                if (isOver8)
                {
                    zeigaku += GetKingaku11("554", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                }
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireHikazeiZei{0}50", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 70m, xls);
                shiireHikazeiZei += zeigaku;

                kingaku = GetKingaku10(151, zeiritsuKbn, zeiritsu, _method, 80m);
                xls.Cell(string.Format("KeikaShiireHikazeiHenkan{0}80", colName)).Value = kingaku;
                zeigaku = GetKingaku11("151", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireHikazeiHenkanZei{0}80", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 80m, xls);
                shiireHikazeiZei -= zeigaku;

                kingaku = GetKingaku10(551, zeiritsuKbn, zeiritsu, _method, 70m);
                xls.Cell(string.Format("KeikaShiireHikazeiHenkan{0}50", colName)).Value = kingaku;
                zeigaku = GetKingaku11("551", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireHikazeiHenkanZei{0}50", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 70m, xls);
                shiireHikazeiZei -= zeigaku;

                //---------共通対応仕入----
                kingaku = GetKingaku3(60, zeiritsuKbn, zeiritsu, _method) + GetKingaku3(76, zeiritsuKbn, zeiritsu, _method);
                // Common purchases use codes 60, 76 and 64, returns 61, goods 65 and 66.
                if (isOver8)
                {
                    kingaku += GetKingaku3(64, zeiritsuKbn, zeiritsu, _method);
                }
                xls.Cell(string.Format("ShiireKyotsu{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku4("60", zeiritsuKbn, zeiritsu, _method, nationalTaxRate) + GetKingaku4("76", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                if (isOver8)
                {
                    zeigaku += GetKingaku4("64", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                }
                KingakuOverWrite(string.Format("ShiireKyotsuZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                // The common group tax is scaled by the taxable sales ratio in the itemized
                // figure.
                shiireKyotsuZei = zeigaku;

                kingaku = GetKingaku3(61, zeiritsuKbn, zeiritsu, _method);
                xls.Cell(string.Format("ShiireKyotsuHenkan{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku4("61", zeiritsuKbn, zeiritsu, _method, nationalTaxRate);
                KingakuOverWrite(string.Format("ShiireKyotsuHenkanZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                shiireKyotsuZei -= zeigaku;

                if (isOver8)
                {
                    kingaku = GetKingaku3(65, zeiritsuKbn, zeiritsu, _method, true);
                    xls.Cell(string.Format("ShiireKyotsuKamotsu{0}", colName)).Value = kingaku;
                    zeigaku = GetKingaku4("65", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, true) + GetKingaku7(66, zeiritsuKbn);
                    KingakuOverWrite(string.Format("ShiireKyotsuKamotsuZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
                    shiireKyotsuZei += zeigaku;

                    // Specified common purchases also go to tokuteiKyotsuZei, which the itemized
                    // reference scales by the ratio.
                    kingaku = GetKingaku5(62, zeiritsuKbn);
                    xls.Cell(string.Format("ShiireKyotsuTokutei{0}", colName)).Value = kingaku;
                    tokutei += kingaku;
                    zeigaku = Math.RoundDown(kingaku * nationalTaxRate / 100, 0);
                    tokuteiZei += zeigaku;
                    tokuteiKyotsuZei += zeigaku;

                    kingaku = GetKingaku5(63, zeiritsuKbn);
                    xls.Cell(string.Format("ShiireKyotsuTokuteiHenkan{0}", colName)).Value = kingaku;
                    tokuteiHenkan += kingaku;
                    zeigaku = Math.RoundDown(kingaku * nationalTaxRate / 100, 0);
                    tokuteiZei -= zeigaku;
                    tokuteiKyotsuZei -= zeigaku;
                }

                // 経過措置(80%)
                kingaku = GetKingaku10(160, zeiritsuKbn, zeiritsu, _method, 80m);
                if (isOver8)
                {
                    kingaku += GetKingaku10(164, zeiritsuKbn, zeiritsu, _method, 80m);
                }
                xls.Cell(string.Format("KeikaShiireKyotsu{0}80", colName)).Value = kingaku;
                zeigaku = GetKingaku11("160", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                if (isOver8)
                {
                    zeigaku += GetKingaku11("164", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                }
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKyotsuZei{0}80", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 80m, xls);
                shiireKyotsuZei += zeigaku;

                // 経過措置(70%)
                kingaku = GetKingaku10(560, zeiritsuKbn, zeiritsu, _method, 70m);
                if (isOver8)
                {
                    kingaku += GetKingaku10(564, zeiritsuKbn, zeiritsu, _method, 70m);
                }
                xls.Cell(string.Format("KeikaShiireKyotsu{0}50", colName)).Value = kingaku;
                zeigaku = GetKingaku11("560", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                if (isOver8)
                {
                    zeigaku += GetKingaku11("564", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                }
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKyotsuZei{0}50", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 70m, xls);
                shiireKyotsuZei += zeigaku;

                kingaku = GetKingaku10(161, zeiritsuKbn, zeiritsu, _method, 80m);
                xls.Cell(string.Format("keikaShiireKyotsuHenkan{0}80", colName)).Value = kingaku;
                zeigaku = GetKingaku11("161", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m);
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKyotsuHenkanZei{0}80", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 80m, xls);
                shiireKyotsuZei -= zeigaku;

                kingaku = GetKingaku10(561, zeiritsuKbn, zeiritsu, _method, 70m);
                xls.Cell(string.Format("keikaShiireKyotsuHenkan{0}50", colName)).Value = kingaku;
                zeigaku = GetKingaku11("561", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                KeikasochiZeigakuOverWrite(string.Format("KeikaShiireKyotsuHenkanZei{0}50", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, 70m, xls);
                shiireKyotsuZei -= zeigaku;

                //---------全額控除----
                zeigaku = GetKingaku4("40,50,60", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    - GetKingaku4("41,51,61", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku4("74,75,76", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku11("140,150,160", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    - GetKingaku11("141,151,161", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    + GetKingaku11("540,550,560", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m)
                    - GetKingaku11("541,551,561", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                // Full deduction: zeigaku is queried directly over the three groups' code lists,
                // with goods lines through GetKingaku6 and GetKingaku8, and is compared with the
                // sum of the three trackers.
                if (isOver8)
                {
                    zeigaku += GetKingaku4("44,54,64", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                        + GetKingaku6("45,55,65", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                        + GetKingaku8("46,56,66", zeiritsuKbn)
                        + GetKingaku11("144,154,164", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                        + GetKingaku11("544,554,564", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                }
                // Neither side includes specified purchase tax; the proportional and itemized
                // figures below add it under a 95% ratio.
                KingakuOverWrite(string.Format("Zengaku{0}", colName), shiireKazeiZei + shiireHikazeiZei + shiireKyotsuZei, zeigaku, zeiritsu, nationalTaxRate, true, xls);

                //---------一括比例配分----
                if (isOver8 && isUnder95)
                {
                    // Here specified purchase tax is computed on the totals rather than per line,
                    // so its rounding can differ from tokuteiZei by a unit or more.
                    zeigaku += Math.RoundDown(tokutei * nationalTaxRate / 100, 0) - Math.RoundDown(tokuteiHenkan * nationalTaxRate / 100, 0);
                }
                // Proportional method: all deductible tax times the ratio, rounded down; e.g.
                // 100,000 at 0.9 gives 90,000.
                zeigaku = Math.RoundDown(zeigaku * kazeiUriageWariai, 0);
                KingakuOverWrite(string.Format("Ikkatsu{0}", colName), Math.RoundDown((shiireKazeiZei + shiireHikazeiZei + shiireKyotsuZei + (isUnder95 ? tokuteiZei : 0)) * kazeiUriageWariai, 0), zeigaku, zeiritsu, nationalTaxRate, true, xls);

                //---------個別対応----
                zeigaku = GetKingaku4("40", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    - GetKingaku4("41", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku4("44", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku4("74", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku11("140", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    - GetKingaku11("141", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    + GetKingaku11("144", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    + GetKingaku11("540", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m)
                    - GetKingaku11("541", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m)
                    + GetKingaku11("544", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                // zeigaku holds purchases for taxable sales and zeigaku2 common purchases;
                // purchases for non-taxable sales take no part in the itemized figure.
                zeigaku2 = GetKingaku4("60", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    - GetKingaku4("61", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku4("64", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku4("76", zeiritsuKbn, zeiritsu, _method, nationalTaxRate)
                    + GetKingaku11("160", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    - GetKingaku11("161", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    + GetKingaku11("164", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 80m)
                    + GetKingaku11("560", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m)
                    - GetKingaku11("561", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m)
                    + GetKingaku11("564", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, 70m);
                if (isOver8)
                {
                    // Goods lines use GetKingaku4 with the goods flag plus the summed stored tax
                    // from GetKingaku8.
                    zeigaku += GetKingaku4("45", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, true) + GetKingaku8("46", zeiritsuKbn);
                    zeigaku2 += GetKingaku4("65", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, true) + GetKingaku8("66", zeiritsuKbn);
                    if (isUnder95)
                    {
                        // Specified purchase tax for each group, each code truncated separately.
                        zeigaku += Math.RoundDown(GetKingaku5(42, zeiritsuKbn) * nationalTaxRate / 100, 0) - Math.RoundDown(GetKingaku5(43, zeiritsuKbn) * nationalTaxRate / 100, 0);
                        zeigaku2 += Math.RoundDown(GetKingaku5(62, zeiritsuKbn) * nationalTaxRate / 100, 0) - Math.RoundDown(GetKingaku5(63, zeiritsuKbn) * nationalTaxRate / 100, 0);
                    }
                }
                // Itemized method: taxable-sales tax in full plus common tax times the ratio; e.g.
                // 40,000 and 20,000 at 0.9 give 40,000 + 18,000 = 58,000.
                zeigaku += Math.RoundDown(zeigaku2 * kazeiUriageWariai, 0);
                KingakuOverWrite(string.Format("Kobetsu{0}", colName), shiireKazeiZei + (isUnder95 ? tokuteiKazeiZei : 0) + Math.RoundDown((shiireKyotsuZei + (isUnder95 ? tokuteiKyotsuZei : 0)) * kazeiUriageWariai, 0), zeigaku, zeiritsu, nationalTaxRate, true, xls);

                //---------貸倒損失----
                kingaku = GetKingaku1("70", zeiritsuKbn, zeiritsu, _method, false);
                // Bad debt losses use code 70 with the non-sales formula.
                xls.Cell(string.Format("Sonshitsu{0}", colName)).Value = kingaku;
                zeigaku = GetKingaku2("70", zeiritsuKbn, zeiritsu, _method, nationalTaxRate, false);
                KingakuOverWrite(string.Format("SonshitsuZei{0}", colName), kingaku, zeigaku, zeiritsu, nationalTaxRate, false, xls);
            }

            // The settings sheet receives the client name, fiscal years, the period and its month
            // count.
            excel.Sheet("各種設定");
            excel.xlsCreator.Cell("KomonsakiName").Str = UserContext.Komonsaki.Name;
            excel.xlsCreator.Cell("FromJigyoNendo").Value = UserContext.Komonsaki.FromJigyoNendo;
            excel.xlsCreator.Cell("ToJigyoNendo").Value = UserContext.Komonsaki.ToJigyoNendo;
            excel.xlsCreator.Cell("FromInyoKikan").Value = resultData.FromInyoKikan;
            excel.xlsCreator.Cell("ToInyoKikan").Value = resultData.ToInyoKikan;
            excel.xlsCreator.Cell("Tsukisu").Value = resultData.InyoKikanTsukisu;

            //----------会計期間種別「本則課税」の場合の課税区分判定
            if (resultData.KazeiInfo == "本則課税")
            {
                // Annualizes sum by months, e.g. 300,000,000 over 6 months gives 600,000,000,
                // above the 500,000,000 limit, so the apportionment text is chosen.
                // InyoKikanTsukisu must be nonzero, since decimal division by zero throws.
                if (Math.RoundDown((sum / resultData.InyoKikanTsukisu) * 12, 0) <= 500000000 && Convert.ToDouble(kazeiUriageWariai) >= 0.95)
                {
                    // Both conditions met: the label gets the full deduction suffix.
                    excel.xlsCreator.Cell("KazeiInfo").Value = resultData.KazeiInfo + "(全額控除)";
                }
                else
                {
                    excel.xlsCreator.Cell("KazeiInfo").Value = resultData.KazeiInfo + "(" + resultData.ShirekojoAnbunInfo + ")";
                }
            }
            else
            {
                // Any other taxation type is written unchanged.
                excel.xlsCreator.Cell("KazeiInfo").Value = resultData.KazeiInfo;
            }

            excel.xlsCreator.Cell("ShohizeiCalcMethod").Value = resultData.ShohizeiCalcMethod;
            //-------- 税額記入 ここまで ---

        }
        #endregion

        /// <summary>
        /// Maps rate classes 1 to 5 to letters A to E used as cell-name suffixes; any other class
        /// gives an empty string.
        /// </summary>
        private string GetColumnName(int zeiritsuKbn)
        {
            switch (zeiritsuKbn)
            {
                case 1:
                    return "A";
                case 2:
                    return "B";
                case 3:
                    return "C";
                case 4:
                    return "D";
                case 5:
                    return "E";
                default:
                    return string.Empty;
            }
        }


        /// <summary>
        /// 税率区分から税率の値を取得する
        /// </summary>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <returns>税率</returns>
        private ZaiZeiritsuData.M_ZaiZeiritsuRow GetZeiritsuData(int zeiritsuKbn)
        {
            // Several rows can share a class; the one with the latest ZeiritsuTekiyoKikanTo is
            // used, and null is returned when none exists.
            var row = resultData.ZeiritsuDs.M_ZaiZeiritsu.Select(string.Format("ZeiritsuKbn='{0}'", zeiritsuKbn), "ZeiritsuTekiyoKikanTo desc");
            if (row.Length != 0)
            {
                return (ZaiZeiritsuData.M_ZaiZeiritsuRow)row[0];
            }
            return null; // 該当なし
        }

        /// <summary>
        /// 用途区分、税率区分から金額(税込≠税抜)の合計を返す
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方水区分</param>
        /// <param name="isUriage">売上の場合はTrue</param>
        /// <returns>売上の場合、売上金額、売上の場合以外、課税売上（課税取引・非課税売上）</returns>
        private decimal GetKingaku1(string kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string CalcMethodKbn, bool isUriage)
        {
            // Sums the three amount columns of every row whose KazeiKbn is in the comma list and
            // whose ZeiritsuKbn matches; kazeiKbn goes unquoted into the filter, so it must be a
            // list of numbers.
            decimal zeikomiSum = 0; //内税額の合計
            decimal zeinukiSum = 0; //外税額の合計
            decimal hikazeiSum = 0; //非課税額の合計

            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn in({0}) and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)))
            {
                zeikomiSum += row.ZeikomiKingaku;
                zeinukiSum += row.ZeinukiKingaku;
                hikazeiSum += row.ZeigakuKingaku;
            }

            // 売上高 かつ 消費税額計算表の「入力方式」が「標準入力」か「4.87%用入力」の場合
            if (isUriage && (CalcMethodKbn == "0" || CalcMethodKbn == "1"))
            {
                // Sales under method 0 or 1: only inclusive amounts lose their tax, e.g. 110,000
                // at rate 10 gives 100,000, and exclusive amounts are added as they are; the
                // ZeigakuKingaku sum is not used.
                return (Math.RoundDown((zeikomiSum * 100) / (100 + zeiritsu), 0)) + zeinukiSum;
            }
            else // それ以外
            {
                // Otherwise all three columns together are treated as inclusive and stripped, e.g.
                // 220,000 at rate 10 gives 200,000.
                return Math.RoundDown(((zeikomiSum + zeinukiSum + hikazeiSum) * 100) / (100 + zeiritsu), 0);
            }

        }

        /// <summary>
        /// 用途区分、税率区分から金額(表示用計算式 + 標準計算式)の合計を返す
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方水区分</param>
        /// <param name="isUriage">売上の場合はTrue</param>
        /// <returns>売上の場合、売上金額、売上の場合以外、課税売上（課税取引・非課税売上）</returns>
        private decimal GetKingaku2(string kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string CalcMethodKbn, decimal nationalTaxRate, bool isUriage)
        {
            // Same row selection as GetKingaku1, but the result is the national-rate tax share
            // instead of the net amount.
            decimal zeikomiSum = 0; //内税額の合計
            decimal zeinukiSum = 0; //外税額の合計
            decimal hikazeiSum = 0; //非課税額の合計

            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn in({0}) and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)))
            {
                zeikomiSum += row.ZeikomiKingaku;
                zeinukiSum += row.ZeinukiKingaku;
                hikazeiSum += row.ZeigakuKingaku;
            }

            if (isUriage && (CalcMethodKbn == "0" || CalcMethodKbn == "1"))
            {
                // Inclusive amounts give their share through 100 + rate, ZeigakuKingaku through
                // the rate alone: at rate 10 and national 7.8, 110,000 inclusive and 10,000 tax
                // each give 7,800. A zeiritsu of zero makes the second division throw.
                return (Math.RoundDown((zeikomiSum * nationalTaxRate) / (100 + zeiritsu), 0)) + (Math.RoundDown((hikazeiSum * nationalTaxRate) / zeiritsu, 0));
            }
            else
            {
                // All three columns as inclusive: 220,000 at rate 10 and national 7.8 gives
                // 15,600.
                return Math.RoundDown(((zeikomiSum + zeinukiSum + hikazeiSum) * nationalTaxRate) / (100 + zeiritsu), 0);
            }
        }

        /// <summary>
        /// 用途区分、税率区分から金額(税込と税抜)の合計を返す
        /// 売上以外の場合のみ
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方水区分</param>
        /// <returns></returns>
        private decimal GetKingaku3(int kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string calcMethodKbn, bool isKazeiKamotsu = false)
        {

            // Looks up one row by key, only the one with IsAfterKeikasochi false; no row gives 0.
            CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row = resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.FindByKazeiKbnZeiritsuKbnIsAfterKeikasochi(kazeiKbn, zeiritsuKbn.ToString(), false);

            if (row == null)
            {
                return 0;
            }
            // 売上高 かつ 消費税額計算表の「入力方式」が「標準入力」か「4.87%用入力」か「売却損益入力方式」の場合
            if (calcMethodKbn == "0" || calcMethodKbn == "3" || isKazeiKamotsu == true)
            {
                // Methods 0 and 3, or goods lines, strip tax from the inclusive amount and add the
                // exclusive amount as it is.
                return (Math.RoundDown((row.ZeikomiKingaku * 100) / (100 + zeiritsu), 0)) + row.ZeinukiKingaku;
            }
            else // それ以外
            {
                // Other methods treat all three columns as inclusive.
                return Math.RoundDown(((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku)  * 100) / (100 + zeiritsu), 0);
            }

        }

        /// <summary>
        /// 用途区分、税率区分から金額(表示用計算式+表示用計算式の1/2)の合計を返す
        /// 売上以外の場合のみ
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方水区分</param>
        /// <param name="nationalTaxRate">消費税</param>
        /// <returns></returns>
        private decimal GetKingaku4(string kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string calcMethodKbn, decimal nationalTaxRate, bool isKazeiKamotsu = false)
        {
            // Tax-share counterpart of GetKingaku3, but it sums every matching row of the code
            // list, whatever its IsAfterKeikasochi value.
            decimal zeikomiSum = 0; //内税額の合計
            decimal zeinukiSum = 0; //外税額の合計
            decimal hikazeiSum = 0; //非課税額の合計

            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn in({0}) and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)))
            {
                zeikomiSum += row.ZeikomiKingaku;
                zeinukiSum += row.ZeinukiKingaku;
                hikazeiSum += row.ZeigakuKingaku;
            }

            // 売上高 かつ 消費税額計算表の「入力方式」が「標準入力」か「4.87%用入力」か「売却損益入力方式」の場合
            if (calcMethodKbn == "0" || calcMethodKbn == "3" || isKazeiKamotsu == true)
            {
                // Same split as GetKingaku2's sales branch, chosen here by methods 0 and 3 or the
                // goods flag.
                return (Math.RoundDown((zeikomiSum * nationalTaxRate) / (100 + zeiritsu), 0)) + (Math.RoundDown((hikazeiSum * nationalTaxRate) / zeiritsu, 0));
            }
            else // それ以外
            {
                return Math.RoundDown(((zeikomiSum + zeinukiSum + hikazeiSum) * nationalTaxRate) / (100 + zeiritsu), 0);
            }
        }

        /// <summary>
        /// 用途区分から課税区分ごとその他金額の合計を返す
        /// 売上以外
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <returns></returns>
        private decimal GetKingaku5(int kazeiKbn, int zeiritsuKbn = 0)
        {
            // Sums SonotaKingakku only; a zeiritsuKbn of 0, the default, drops the rate filter and
            // covers all classes.
            decimal sonotaSum = 0; //その他金額の合計

            CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow[] rows;

            if (zeiritsuKbn == 0)
            {
                rows = (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow[])resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn = {0}", kazeiKbn));
            }
            else
            {
                rows = (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow[])resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn = {0} and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn));
            }

            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in rows)
            {
                sonotaSum += row.SonotaKingakku;
            }

            return sonotaSum;
        }

        /// <summary>
        /// 用途区分、税率区分から金額Ⅱ(その他計算式+標準計算式+標準計算式)の合計を返す
        /// 売上以外の場合のみ
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方水区分</param>
        /// <param name="nationalTaxRate">消費税</param>
        /// <returns></returns>
        private decimal GetKingaku6(string kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string CalcMethodKbn, decimal nationalTaxRate)
        {
            decimal zeikomiSum = 0; //内税額の合計
            decimal zeinukiSum = 0; //外税額の合計
            decimal hikazeiSum = 0; //非課税額の合計

            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn in({0}) and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)))
            {
                zeikomiSum += row.ZeikomiKingaku;
                zeinukiSum += row.ZeinukiKingaku;
                hikazeiSum += row.ZeigakuKingaku;
            }

            // Always applies the split formula, whatever the method: ZeigakuKingaku through the
            // rate alone plus inclusive amounts through 100 + rate; exclusive amounts do not
            // count.
            return (Math.RoundDown((hikazeiSum * nationalTaxRate) / zeiritsu, 0)) + (Math.RoundDown((zeikomiSum * nationalTaxRate) / (100 + zeiritsu), 0));
        }

        /// <summary>
        /// 用途区分、税率区分から税額を返す
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <returns></returns>
        private decimal GetKingaku7(int kazeiKbn, int zeiritsuKbn)
        {
            // Returns the stored tax of the single row with IsAfterKeikasochi false, or 0 when no
            // such row exists.
            CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row = resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.FindByKazeiKbnZeiritsuKbnIsAfterKeikasochi(kazeiKbn, zeiritsuKbn.ToString(), false);

            if (row == null)
            {
                return 0;
            }

            return row.ZeigakuKingaku;
        }


        /// <summary>
        /// 用途区分、税率区分から租税(額本体)の合計を返す
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <returns></returns>
        private decimal GetKingaku8(string kazeiKbn, int zeiritsuKbn)
        {
            // Sums ZeigakuKingaku across every matching row; Compute yields DBNull when none
            // match, and the result passes through NullReplace.NDec to become a decimal.
            return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(
                resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Compute(
                    "sum(ZeigakuKingaku)",
                    string.Format(
                        "KazeiKbn in({0}) and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)));
        }

        /// <summary>
        /// 用途区分、税率区分から金額Ⅸ(税込金額+税抜き金額+その他金額)の合計を返す
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方水区分</param>
        /// <param name="nationalTexRate">消費税</param>
        /// <returns></returns>
        private decimal GetKingaku9(string kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string CalcMethodKbn, decimal nationalTexRate)
        {
            decimal zeikomiSum = 0; //内税額の合計
            decimal zeinukiSum = 0; //外税額の合計
            decimal hikazeiSum = 0; //非課税額の合計

            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn in({0}) and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)))
            {
                zeikomiSum += row.ZeikomiKingaku;
                zeinukiSum += row.ZeinukiKingaku;
                hikazeiSum += row.ZeigakuKingaku;
            }

            // Methods 0 and 1: inclusive amounts are stripped and truncated to thousands before
            // the national rate applies, e.g. 1,100,000 at rate 10 gives 1,000,000 and then 78,000
            // at 7.8; ZeigakuKingaku adds its own share and exclusive amounts are not counted.
            if (CalcMethodKbn == "0" || CalcMethodKbn == "1"){
                return Math.RoundDown(((Math.RoundDown(((zeikomiSum * 100) / (100 + zeiritsu)), -3) * (nationalTexRate / 100))), 0) + Math.RoundDown(((hikazeiSum * nationalTexRate) / zeiritsu), 0);
            }
            else
            {
                // Other methods truncate the stripped total of all three columns the same way.
                return Math.RoundDown(((Math.RoundDown(((zeikomiSum + zeinukiSum + hikazeiSum) * 100) / (100 + zeiritsu), -3) * (nationalTexRate / 100))), 0);
            }
        }

        /// <summary>
        /// 用途区分、税率区分から金額Ⅹ(消費税の例外)を返す
        /// 売上以外
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方水区分</param>
        /// <param name="shiireZeigakuKojoWariai">仕入税額控除割合</param>
        /// <returns></returns>
        private decimal GetKingaku10(int kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string calcMethodKbn, decimal shiireZeigakuKojoWariai)
        {
            // Filters typed rows with LINQ on an integer KazeiKbn and string ZeiritsuKbn, covering
            // rows both before and after the transition.
            decimal zeikomiSum = 0; //内税額の合計
            decimal zeinukiSum = 0; //外税額の合計
            decimal hikazeiSum = 0; //非課税額の合計

            //　経過措置項目のレコードを取得
            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Where(x => x.KazeiKbn == kazeiKbn && x.ZeiritsuKbn == zeiritsuKbn.ToString()))
            {
                zeikomiSum += row.ZeikomiKingaku;
                zeinukiSum += row.ZeinukiKingaku;
                hikazeiSum += row.ZeigakuKingaku;
            }

            if (calcMethodKbn == "0" || calcMethodKbn == "3")
            {
                // Removes the deductible share of the contained tax from inclusive amounts:
                // 110,000 at rate 10 and ratio 80 loses 8,000, giving 102,000 plus any exclusive
                // amount.
                return (zeikomiSum - Math.RoundDown((((zeikomiSum / (100 + zeiritsu)) * zeiritsu) * (shiireZeigakuKojoWariai / 100)), 0)) + zeinukiSum;
            }
            else
            {
                // Other methods apply the same reduction to the sum of all three columns.
                return ((zeikomiSum + zeinukiSum + hikazeiSum) - Math.RoundDown(((((zeikomiSum + zeinukiSum + hikazeiSum) / (100 + zeiritsu)) * zeiritsu) * (shiireZeigakuKojoWariai / 100)), 0));
            }
        }

        /// <summary>
        /// 用途区分、税率区分から金額Ⅳ(Σ {(標準計算式※1×国税率)+(標準計算式の1/2×国税率)})の合計を返す
        /// 売上以外
        /// </summary>
        /// <param name="kazeiKbn">課税区分</param>
        /// <param name="zeiritsuKbn">税率区分</param>
        /// <param name="zeiritsu">税率</param>
        /// <param name="CalcMethodKbn">計算方法区分</param>
        /// <param name="nationalTaxRate">消費税</param>
        /// <returns></returns>
        private decimal GetKingaku11(string kazeiKbn, int zeiritsuKbn, decimal zeiritsu, string calcMethodKbn, decimal nationalTaxRate, decimal shiireZeigakuKojoWariai)
        {
            // Matching rows are split by IsAfterKeikasochi, because in the method 0 and 3 branch
            // only rows after the transition are scaled by the deduction ratio.
            decimal zeikomiSum = 0; //内税額の合計
            decimal zeinukiSum = 0; //外税額の合計
            decimal hikazeiSum = 0; //非課税額の合計

            decimal zeikomiSumAfter = 0; //経過措置以後の
            decimal zeinukiSumAfter = 0; //経過措置以後の
            decimal hikazeiSumAfter = 0; //経過措置以後の

            decimal hikaekozeinukiSum = 0; //振替控除対象外の合計
            decimal hikaeshohizeiSum = 0; //振替消費税の合計

            decimal hikaekozeinukiSumAfter = 0; //振替控除対象外の合計
            decimal hikaeshohizeiSumAfter = 0; //振替消費税の合計

            foreach (CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow row in resultData.ShohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(string.Format("KazeiKbn in({0}) and ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)))
            {
                if (row.IsAfterKeikasochi)
                {
                    zeikomiSumAfter += row.ZeikomiKingaku;
                    zeinukiSumAfter += row.ZeinukiKingaku;
                    hikazeiSumAfter += row.ZeigakuKingaku;

                    hikaekozeinukiSumAfter += row.FurikaegozeinukiKingaku;
                    hikaeshohizeiSumAfter += row.FurikaeshohizeiKingaku;
                }
                else
                {
                    zeikomiSum += row.ZeikomiKingaku;
                    zeinukiSum += row.ZeinukiKingaku;
                    hikazeiSum += row.ZeigakuKingaku;

                    hikaekozeinukiSum += row.FurikaegozeinukiKingaku;
                    hikaeshohizeiSum += row.FurikaeshohizeiKingaku;
                }
            }

            if (calcMethodKbn == "0" || calcMethodKbn == "3")
            {
                // Tax comes from ZeigakuKingaku plus FurikaeshohizeiKingaku through the rate
                // alone; earlier rows count fully, later rows times the ratio. E.g. 1,000 each at
                // rate 10, national 7.8, ratio 80: 780 + 624 = 1,404.
                return Math.RoundDown((((hikazeiSum + hikaeshohizeiSum) * nationalTaxRate) / zeiritsu), 0) + Math.RoundDown((((hikazeiSumAfter + hikaeshohizeiSumAfter) * nationalTaxRate) / zeiritsu) * (shiireZeigakuKojoWariai / 100), 0);
            }
            else
            {
                // Other methods pool all six sums, take the national share, round down, then apply
                // the ratio: 220,000 at rate 10, national 7.8, ratio 80 gives 15,600 and then
                // 12,480.
                return Math.RoundDown(((Math.RoundDown((((zeikomiSum + zeinukiSum + hikazeiSum + zeikomiSumAfter + zeinukiSumAfter + hikazeiSumAfter) * nationalTaxRate) / (100 + zeiritsu)), 0)) * (shiireZeigakuKojoWariai / 100)), 0);
            }
        }

        /// <summary>
        /// 予想額を上書きする
        /// </summary>
        /// <param name="kingaku">計算結果の金額値</param>
        /// <param name="writeKingaku">書き込む金額の値</param>
        /// <param name="isSet">合計のセルの場合はTrue</param>
        private void KingakuOverWrite(string columnName, decimal kingaku, decimal writeKingaku, decimal zeiritsu, decimal nationalTaxRate, bool isSet, ExcelCreator.XlsCreator xls)
        {
            // Zero on both sides leaves the cell untouched.
            if (kingaku == 0 && writeKingaku == 0)
            {
                return;
            }

            // Line cells: the reference is floor(kingaku / 100 × nationalTaxRate); a match leaves
            // the cell untouched.
            if (!isSet && Math.RoundDown((kingaku / 100) * nationalTaxRate, 0) == writeKingaku)
            {
                return;
            }

            // Total cells: kingaku itself is the reference, usually a line-by-line sum checked
            // against a direct query.
            if (isSet && kingaku == writeKingaku)
            {
                return;
            }

            // Only a differing figure is written, and it gets the overwrite color.
            var cell = xls.Cell(columnName);
            cell.Value = writeKingaku;
            cell.Attr.BackColor = overWriteColor;
        }

        private void KeikasochiZeigakuOverWrite(string columnName, decimal kingaku, decimal writeZeigaku, decimal zeiritsu, decimal nationalTaxRate, decimal shiireZeigakuKojoWariai, ExcelCreator.XlsCreator xls)
        {
            // Zero on both sides leaves the cell untouched.
            if (kingaku == 0 && writeZeigaku == 0)
            {
                return;
            }

            // Rebuilds the inclusive amount from the net one and takes the deductible national
            // share: net 102,000 at rate 10 and ratio 80 gives 110,000 inclusive, 7,800 national
            // tax and 6,240 deductible; a different writeZeigaku is written and colored.
            if (Math.RoundDown((((((kingaku * (100 + zeiritsu)) / (100 + ((1 - (shiireZeigakuKojoWariai / 100)) * zeiritsu))) / (100 + zeiritsu)) * nationalTaxRate) * shiireZeigakuKojoWariai) / 100, 0) != writeZeigaku)
            {
                var cell = xls.Cell(columnName);
                cell.Value = writeZeigaku;
                cell.Attr.BackColor = overWriteColor;
            }
        }
    }
}
