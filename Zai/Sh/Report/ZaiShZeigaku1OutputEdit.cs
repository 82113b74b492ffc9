/*
 * Fills the general calculation sheet from the first row of the ShZeigakuOutput1 table. OutputEdit
 * picks layer letters from that row, then picks between the 8% form and the tokutei form from
 * YoshiKbn and KazeiKbn on the data object. It opens the form, applies layers, common items,
 * positions and bold, and writes fields by matching control names to row column names. The form is
 * closed in finally. The layer field carries state from the constructor into OutputEdit.
 */
using GrapeCity.ActiveReports.Extensibility.Barcode;
using System;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// 消費税計算シート 税額計算(一般用)
    /// </summary>
    public class ZaiShZeigaku1OutputEdit : Fw.Report.ZaiFwEditBase
    {
        /// <summary>一般用 8%段階計算書式</summary>
        private const string Form8Per = "ZaiShZeigaku1OutputEdit";

        /// <summary>特定収入用書式</summary>
        private const string FormTokutei = "ZaiShZeigaku4OutputEdit";

        /// <summary>
        /// Comma-separated layer letters for LayerSet. The constructor seeds A,B and OutputEdit
        /// only appends, so letters accumulate across calls on one instance.
        /// </summary>
        private string layer;

        /// <summary>
        /// ZaiShZeigaku1OutputEditクラスのインスタンスを初期化する
        /// </summary>
        public ZaiShZeigaku1OutputEdit() : base()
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
            // Customize must hold a ZaiShZeigakuOutputData, or the cast throws. With an empty
            // table, row stays null: the form is opened and given common items, but no row field
            // is written.
            var data = (ZaiShZeigakuOutputData)info.Customize;
            CZaiShZeigakuOutput1Data.C_ZaiShZeigakuOutput1Row row = null;
            if (data.ShZeigakuOutput1Ds.C_ZaiShZeigakuOutput1.Rows.Count != 0)
            {
                row = data.ShZeigakuOutput1Ds.C_ZaiShZeigakuOutput1[0];
            }
            bool shosaiFugoFlg;
            // The first output-style row must exist, since it is indexed without a check. Only the
            // exact string 0 clears the flag that every RSetFormat call receives.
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
                    // Example: KazeiKbn 1 and ShutsuKbnC 1 with ShutsuKbnG 0 give A,B,D,F,C.
                    // KazeiKbn 0 with ShutsuKbnG 1 only gives A,B,E,G.
                    this.layer += ",C";
                }
                //  Shutsu_Kbn_G = 1（「様式含む(6)」 の場合「-」付き）
                if (row.ShutsuKbnG == 1)
                {
                    this.layer += ",G";
                }
            }

            // 本則か簡易か
            form = FormTokutei;
            // CompareOrdinal compares strings character by character, so YoshiKbn 0 or 1 is below
            // 2 and selects Form8Per, while 2 or 3 keeps FormTokutei unless KazeiKbn is 1.
            // Example: YoshiKbn 3 with KazeiKbn 0 gives FormTokutei, and with KazeiKbn 1 gives
            // Form8Per. A null YoshiKbn compares below 2.
            if (string.CompareOrdinal(data.YoshiKbn, "2") < 0 || data.KazeiKbn == "1")  // ※YoshiKbn　「0:I（旧4条1～4項用）、1:II（旧4条5項用）、2:III(旧４条６項用)、3:その他」
                form = Form8Per;

            try
            {
                report.FormOpen(form, true);
                // The flag is set only after FormOpen returns, so finally calls FormClose only for
                // a form that was opened.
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
                            // There are four prefixes times 21 items, so 84 controls. For example,
                            // Yosoku with i 5 reads column Yosoku5 into control Yosoku(5). Item 21
                            // uses a 9-wide decimal pattern, and the others use the 19-wide
                            // grouped one.
                            if (i == 21)
                            {
                                // ゼロの場合はフォーマットを変更
                                if (NullReplace.NDec(row[string.Format("{0}{1}", line, i)]) == 0)
                                {
                                    // A zero value takes the pattern with no forced integer digit,
                                    // and nonzero values take #####0.00. Each continue skips the
                                    // grouped write below.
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

                    // 今回 8%対象
                    // 今回 10%対象
                    // 第一・二・三種事業 及び 第四種～第六種一括法
                    foreach (string gyosyu in new string[] { "A", "B", "C", "D" })
                    {
                        for (int i = 1; i <= 9; i++)
                        {
                            report.Text(string.Format("Kingaku{0}({1})", gyosyu, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("Kingaku{0}{1}", gyosyu, i)]), "###,###,###,###,###", 19, shosaiFugoFlg));
                            // For i 1 and 5, every letter also gets a _1 column, and only C and D
                            // get a _2 column. So A yields 9 + 2 = 11 controls and C yields 9 + 2
                            // + 2 = 13.
                            if ((i == 1) || (i == 5))       // 課税売上高(1)、課税売上高(5) のみ
                            {
                                report.Text(string.Format("Kingaku{0}({1})_1", gyosyu, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("Kingaku{0}{1}_1", gyosyu, i)]), "###,###,###,###,###", 19, shosaiFugoFlg));
                                // 軽減税率対象
                                if ((gyosyu != "A") && (gyosyu != "B")) // 今回 8%対象以外
                                {
                                    report.Text(string.Format("Kingaku{0}({1})_2", gyosyu, i), Strings.RSetFormat(NullReplace.NDec(row[string.Format("Kingaku{0}{1}_2", gyosyu, i)]), "###,###,###,###,###", 19, shosaiFugoFlg));
                                }
                            }
                        }
                    }
                    // 第六種事業から除外する事業
                    report.Text("KingakuD(10)", Strings.RSetFormat(row.KingakuD10, "###,###,###,###,###", 19, shosaiFugoFlg));

                    // 本則等
                    report.Text("JokenShori", row.JokenShori);
                    report.Text("JokenSanshutsu", row.JokenSanshutsu);
                    report.Text("JokenKazeiKbn", row.JokenKazeiKbn);
                    report.Text("JokenAnbunKbn(1)", row.JokenAnbunKbn1);
                    report.Text("JoKenWariai(1)", row.JoKenWariai1);
                    // The Joken amounts are formatted from typed row properties without NDec. The
                    // other Joken fields are written as stored.
                    report.Text("JokenShohizei", Strings.RSetFormat(row.JokenShohizei, "###,###,###,###,###", 19, shosaiFugoFlg));
                    report.Text("JokenGyoshu", row.JokenGyoshu);
                    report.Text("JokenAnbunKbn(2)", row.JokenAnbunKbn2);
                    report.Text("JoKenWariai(2)", row.JoKenWariai2);
                    report.Text("JokenHonsokuShiireZeigaku", Strings.RSetFormat(row.JokenHonsokuShiireZeigaku, "###,###,###,###,###", 19, shosaiFugoFlg));
                    report.Text("JokenKanniShohizei", Strings.RSetFormat(row.JokenKanniShohizei, "###,###,###,###,###", 19, shosaiFugoFlg));
                    report.Text("JokenKanniShiireZeigaku", Strings.RSetFormat(row.JokenKanniShiireZeigaku, "###,###,###,###,###", 19, shosaiFugoFlg));


                    for (int i = 1; i <= 5; i++)
                    {
                        // There are five reference entries with four NStr-converted columns each.
                        // For example, i 2 reads SankoShurui2 into SankoShurui(2).
                        report.Text(string.Format("SankoNo({0})", i), NullReplace.NStr(row[string.Format("SankoNo{0}", i)]));
                        report.Text(string.Format("SankoShurui({0})", i), NullReplace.NStr(row[string.Format("SankoShurui{0}", i)]));
                        report.Text(string.Format("SankoTeishutsubi({0})", i), NullReplace.NStr(row[string.Format("SankoTeishutsubi{0}", i)]));
                        report.Text(string.Format("SankoKaishibi({0})", i), NullReplace.NStr(row[string.Format("SankoKaishibi{0}", i)]));
                    }
                }
            }
            finally
            {
                // ※finallyは例外が起こっても必ず通るところ
                if (formOpen)
                {
                    // This runs whether the writes succeed or throw. An exception still propagates
                    // after the close.
                    report.FormClose();
                    formOpen = false;
                }
            }
        }
    }
}
