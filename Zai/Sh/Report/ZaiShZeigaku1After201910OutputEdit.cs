/*
 * Fills one printed calculation sheet from the first row of the after-2019-10 output table.
 * OutputEdit first picks layer letters from that row and a form name from the data object's
 * KazeiKbn. It then opens the form and applies layers, the base-class common items, positions and
 * bold. Each field is written by building the control name and the row column name from the same
 * prefix and index. The form is closed in finally. The layer field is the only state shared
 * between the constructor and OutputEdit.
 */
using GrapeCity.ActiveReports.Extensibility.Barcode;
using System;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// 消費税計算シート 令和元年10月付加税率引上げ後税額計算(経過措置対応)
    /// </summary>
    public class ZaiShZeigaku1After201910OutputEdit : Fw.Report.ZaiFwEditBase
    {
        /// <summary>簡易計算書式</summary>
        private const string FormKani = "ZaiShZeigaku1After201910OutputEditKani";

        /// <summary>本則計算書式</summary>
        private const string FormHonsoku = "ZaiShZeigaku1After201910OutputEditHonsoku";

        /// <summary>
        /// Comma-separated layer letters passed to LayerSet. The constructor seeds A,B and
        /// OutputEdit only appends, so letters from an earlier call on the same instance stay in
        /// the string.
        /// </summary>
        private string layer;

        /// <summary>
        /// ZaiShZeigaku1After201910OutputEditクラスのインスタンスを初期化する
        /// </summary>
        public ZaiShZeigaku1After201910OutputEdit() : base()
        {
            this.layer = "A,B";
        }

        /// <summary>
        /// 出力仕上げ
        /// </summary>
        public override void OutputEdit(EngineBase report, Framework.Report.Engine.OutputInfoItem info)
        {
            string form;
            bool formOpen = false;
            // Customize must hold a ZaiShZeigakuOutputData, or the cast throws
            // InvalidCastException. Only the first table row is used. With no rows, row stays
            // null: the form is still opened with layers A,B and common items, but no row field is
            // written.
            var data = (ZaiShZeigakuOutputData)info.Customize;
            CZaiShZeigakuOutput1After201910Data.C_ZaiShZeigakuOutput1After201910Row row = null;
            if (data.ShZeigakuOutput1After201910Ds.C_ZaiShZeigakuOutput1After201910.Rows.Count != 0)
            {
                row = data.ShZeigakuOutput1After201910Ds.C_ZaiShZeigakuOutput1After201910[0];
            }
            bool shosaiFugoFlg;
            // The first output-style row is read without a count check, so that table needs at
            // least one row. Only the exact string 0 clears the flag, and any other value sets it;
            // the flag goes to every RSetFormat call below.
            if (data.OutputStyleDs.M_ZaiOutputStyle[0].ShosaiFugoKbn.Equals("0"))
            {
                shosaiFugoFlg = false;
            }
            else
            {
                shosaiFugoFlg = true;
            }

            // 表示するレイヤを繰り返し
            if (row != null)
            {
                // 課税区分：（簡易課税計算有り、計算なし）
                if (row.KazeiKbn == 1)
                {
                    // [計算有り]
                    this.layer += ",D,F";
                }
                else
                {
                    // [計算なし]
                    this.layer += ",E";
                }
                //  Shutsu_Kbn_C = 1（「様式含む(5) 」の場合「-」付き）
                if (row.ShutsuKbnC == 1)
                {
                    // Example: KazeiKbn 1, ShutsuKbnC 1 and ShutsuKbnG 0 give A,B,D,F,C, while
                    // KazeiKbn 2 with both flags 1 gives A,B,E,C,G.
                    this.layer += ",C";
                }
                //  Shutsu_Kbn_G = 1（「様式含む(6)」 の場合「-」付き）
                if (row.ShutsuKbnG == 1)
                {
                    this.layer += ",G";
                }
            }

            // 本則か簡易か
            form = FormHonsoku;
            // The form is chosen from the string KazeiKbn on the data object, not from the integer
            // KazeiKbn on the row that chose the layers. Only the exact string 1 selects the Kani
            // form; any other value keeps Honsoku.
            if (data.KazeiKbn == "1") // 簡易課税
            {
                form = FormKani;
            }

            try
            {
                report.FormOpen(form, true);
                // The flag is set only after FormOpen returns, so if FormOpen throws, finally does
                // not call FormClose.
                formOpen = true;

                // 表示するレイヤを設定
                report.LayerSet(this.layer);

                // 共通項目を出力
                DrawInfo(report, info, info.ClassName, "", 0, false);

                // 印刷エリア、ラベル位置の設定
                PositionSetting(report, info, info.ClassName);

                // 太字設定
                SetBoldAll(report);

                // Everything above runs even when row is null. Everything inside this block reads
                // the row.
                if (row != null)
                {
                    report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID);
                    report.Text("KomonsakiName", UserContext.Komonsaki.Name);
                    report.Text("KazeiKbn", row.KazeiKbnName);

                    report.Text("FromKazeiKikanEra", row.FromKazeiKikanEra);
                    report.Text("FromKazeiKikanYY", ReplaceGannen(row.FromKazeiKikanYY));
                    report.Text("FromKazeiKikanMM", Strings.RSetFormat(row.FromKazeiKikanMM, "##", 2, shosaiFugoFlg));
                    report.Text("FromKazeiKikanDD", Strings.RSetFormat(row.FromKazeiKikanDD, "##", 2, shosaiFugoFlg));
                    report.Text("ToKazeiKikanEra", row.ToKazeiKikanEra);
                    report.Text("ToKazeiKikanYY", ReplaceGannen(row.ToKazeiKikanYY));
                    report.Text("ToKazeiKikanMM", Strings.RSetFormat(row.ToKazeiKikanMM, "##", 2, shosaiFugoFlg));
                    report.Text("ToKazeiKikanDD", Strings.RSetFormat(row.ToKazeiKikanDD, "##", 2, shosaiFugoFlg));

                    // 課税仕入れ等の税額(21) はフォーマットを変更
                    foreach (string line in new string[] { "Jisseki", "Yosoku", "ZenJisseki", "ZenZenJisseki" })
                    {
                        //21行目[課税仕入れ等の税額]
                        for (int i = 1; i <= 21; i++)
                        {
                            // Each of the four prefixes yields 21 controls, 84 in all. For
                            // example, Jisseki with i 21 reads column Jisseki21 and writes control
                            // Jisseki(21). Items 1 to 20 use the 19-wide grouped pattern, and item
                            // 21 uses a 9-wide two-decimal pattern.
                            if (i == 21)
                            {
                                // ゼロの場合はフォーマットを変更
                                if (NullReplace.NDec(row[string.Format("{0}{1}", line, i)]) == 0)
                                {
                                    // A zero value takes the pattern with no forced integer digit,
                                    // and nonzero values take #####0.00. Each continue skips the
                                    // grouped write at the bottom of the loop body.
                                    report.Text(string.Format("{0}({1})", line, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("{0}{1}", line, i)]), "######.##", 9, shosaiFugoFlg));
                                    continue;
                                }
                                // 小数点以下二桁
                                report.Text(string.Format("{0}({1})", line, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("{0}{1}", line, i)]), "#####0.00", 9, shosaiFugoFlg));
                                continue;
                            }
                            report.Text(string.Format("{0}({1})", line, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("{0}{1}", line, i)]), "###,###,###,###,###", 19, shosaiFugoFlg));
                        }
                    }

                    report.Text("KbnName1(3)", row.KbnName13);
                    report.Text("KbnName2(3)", row.KbnName23);
                    report.Text("KbnName3(3)", row.KbnName33);

                    // This is an exact string match on the row's KazeiKbnName. When it matches,
                    // the whole Kingaku block, KingakuF(10) included, is left unwritten.
                    if (row.KazeiKbnName != "【2 割 特 例】")
                    {
                        // 簡易課税
                        // 第一・二・三種事業、第四種～第六種一括法
                        foreach (string gyosyu in new string[] { "X", "D", "E", "F" })
                        {
                            for (int i = 1; i <= 9; i++)
                            {
                                report.Text(string.Format("Kingaku{0}({1})", gyosyu, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("Kingaku{0}{1}", gyosyu, i)]), "###,###,###,###,###", 19, shosaiFugoFlg));
                                // For i 1 and 5, an extra _1 column is written for every letter. A
                                // _2 column is also written for X, E and F but not for D, so X
                                // yields 9 + 2 + 2 = 13 controls and D yields 11.
                                if ((i == 1) || (i == 5))           // 課税売上高(1)、課税売上高(5)
                                {
                                    // 8%対象・10%対象
                                    report.Text(string.Format("Kingaku{0}({1})_1", gyosyu, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("Kingaku{0}{1}_1", gyosyu, i)]), "###,###,###,###,###", 19, shosaiFugoFlg));
                                    if (gyosyu != "D")              // 第四種～第六種以外
                                    {
                                        // 軽減税率対象
                                        report.Text(string.Format("Kingaku{0}({1})_2", gyosyu, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("Kingaku{0}{1}_2", gyosyu, i)]), "###,###,###,###,###", 19, shosaiFugoFlg));
                                    }
                                }
                            }
                        }
                        // 第六種事業から除外する事業
                        report.Text("KingakuF(10)", Strings.RSetFormat(row.KingakuF10, "###,###,###,###,###", 19, shosaiFugoFlg));
                    }

                    // 本則等
                    report.Text("JokenShori", row.JokenShori);
                    report.Text("JokenSanshutsu", row.JokenSanshutsu);
                    report.Text("JokenKazeiKbn", row.JokenKazeiKbn);
                    report.Text("JokenAnbunKbn(1)", row.JokenAnbunKbn1);
                    report.Text("JoKenWariai(1)", row.JoKenWariai1);
                    // The Joken amounts are formatted straight from typed row properties, without
                    // NDec. The other Joken fields are written as stored.
                    report.Text("JokenShohizei", Strings.RSetFormat(row.JokenShohizei, "###,###,###,###,###", 19, shosaiFugoFlg));
                    report.Text("JokenGyoshu", row.JokenGyoshu);
                    report.Text("JokenAnbunKbn(2)", row.JokenAnbunKbn2);
                    report.Text("JoKenWariai(2)", row.JoKenWariai2);
                    report.Text("JokenHonsokuShiireZeigaku", Strings.RSetFormat(row.JokenHonsokuShiireZeigaku, "###,###,###,###,###", 19, shosaiFugoFlg));
                    report.Text("JokenKanniShohizei", Strings.RSetFormat(row.JokenKanniShohizei, "###,###,###,###,###", 19, shosaiFugoFlg));
                    report.Text("JokenKanniShiireZeigaku", Strings.RSetFormat(row.JokenKanniShiireZeigaku, "###,###,###,###,###", 19, shosaiFugoFlg));

                    for (int i = 1; i <= 5; i++)
                    {
                        // There are five numbered reference entries with four text columns each,
                        // all passed through NStr. For example, i 3 reads SankoNo3 and writes
                        // SankoNo(3).
                        report.Text(string.Format("SankoNo({0})", i), NullReplace.NStr(row[string.Format("SankoNo{0}", i)]));
                        report.Text(string.Format("SankoShurui({0})", i), NullReplace.NStr(row[string.Format("SankoShurui{0}", i)]));
                        report.Text(string.Format("SankoTeishutsubi({0})", i), NullReplace.NStr(row[string.Format("SankoTeishutsubi{0}", i)]));
                        report.Text(string.Format("SankoKaishibi({0})", i), NullReplace.NStr(row[string.Format("SankoKaishibi{0}", i)]));
                    }
                }

                // This sits outside the row check, so six controls (LineSingleTax X, D and E for
                // items 8 and 9) are shown or hidden by isReiwa2NenNewTaxOnly even when the table
                // is empty.
                for (int i = 8; i <= 9; i++)
                {
                    // 令和２年１２月１４日改正に伴う経過措置に関する申告書作成専用版かどうか
                    foreach (string siki in new string[] { "X", "D", "E" })
                    {
                        report.Visible(string.Format("LineSingleTax{0}({1})", siki, i), data.isReiwa2NenNewTaxOnly);
                    }
                }
            }
            finally
            {
                // ※finallyは例外が起こっても必ず通るところ
                if (formOpen)
                {
                    // This runs whether the writes succeed or throw, and an exception still
                    // propagates after the close.
                    report.FormClose();
                    formOpen = false;
                }
            }
        }
    }
}
