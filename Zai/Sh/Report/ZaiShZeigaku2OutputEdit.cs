/*
 * Fills a section-report form from row 0 of C_ZaiShZeigakuOutput2 in the output data carried by
 * info.Customize, choosing one of two forms by YoshiKbn2. OutputEdit derives a layer list from the
 * row's LineCount and a flag from the first output-style row. It then opens the chosen form and
 * sets layers, drawing info, positions and bold text. Next it writes the period, six business
 * kinds with A, B, C and D amounts, four totals, and three rows of deemed and selected amounts.
 * GetFormatValue leaves DBNull amounts blank, and the finally block calls FormClose only if
 * FormOpen returned.
 */
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	using System;
	using GrapeCity.ActiveReports.SectionReportModel;
	using Jalnorex.Ixvorio.Framework.Library;
	using Jalnorex.Ixvorio.Zai.Fw.Report;
	using Jalnorex.Ixvorio.Zai.Sh.Data;
	using Information = Microsoft.VisualBasic.Information;

	/// <summary>概要説明 の帳票クラスです。</summary>
	public class ZaiShZeigaku2OutputEdit : ZaiFwEditBase
	{
        #region 定数
        /// <summary>８％押印なしの場合使用する様式名を指定します。</summary>
        private const string Form8Per = "ZaiShZeigaku2OutputEdit";

        /// <summary>６％・４％押印なしの場合使用する様式名を指定します。</summary>
        private const string Form6Shu = "ZaiShZeigaku3OutputEdit";

        #endregion

        #region プロパティ
        /// <summary>レイヤ名称を取得、設定します。</summary>
        private string layer;

        #endregion

        #region コンストラクタ
        /// <summary>
		/// コンストラクタ
		/// </summary>
		public ZaiShZeigaku2OutputEdit()
		{
            // The field stays empty until OutputEdit finds a row. A reused instance called with no
            // row keeps the earlier call's list and passes it to LayerSet.
            this.layer = "";
        }
        #endregion

        #region プロテクトメソッド
        /// <summary>
        /// 独自編集帳票の出力要求
        /// </summary>
        /// <param name="report">レポートインスタンス。</param>
        /// <param name="info">出力情報。</param>
        public override void OutputEdit(Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase report, Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem info)
		{
            // This is set only after FormOpen returns, so the finally block skips FormClose when
            // anything before it, or FormOpen itself, throws.
            bool opened = false;
			try
			{
                // The cast throws InvalidCastException if Customize holds another type, and this
                // happens before any form is open.
                ZaiShZeigakuOutputData customize = (ZaiShZeigakuOutputData)info.Customize;
                CZaiShZeigakuOutput2Data.C_ZaiShZeigakuOutput2Row _R = null;
                // Only row 0 is used. With no rows _R stays null, and the form is opened, laid out
                // and closed with none of the field values below written.
                if (customize.ShZeigakuOutput2Ds.C_ZaiShZeigakuOutput2.Rows.Count != 0)
                {
                    _R = customize.ShZeigakuOutput2Ds.C_ZaiShZeigakuOutput2[0];
                }

                if (_R != null)
                {
                    // Only the exact counts 2 and 3 have their own layer lists; any other count,
                    // such as 1 or 5, falls through to the last list.
                    if (_R.LineCount == 2)
                    {
                        this.layer = "A,B,D,F,H";
                    }
                    else if (_R.LineCount == 3)
                    {
                        this.layer = "A,B,E,F,I";
                    }
                    else
                    {
                        this.layer = "A,C,F,G";
                    }
                }

                //消費税の詳細符号区分StringをBooleanに変換ツール
                bool _ShosaiFugoKbn;
                // Row 0 of M_ZaiOutputStyle must exist. Only the exact string "0" clears the flag,
                // so "1" or " 0" sets it, and the flag is passed to every RSetFormat call below.
                if (customize.OutputStyleDs.M_ZaiOutputStyle[0].ShosaiFugoKbn.Equals("0"))
                {
                    _ShosaiFugoKbn = false;
                }
                else
                {
                    _ShosaiFugoKbn = true;
                }

                // 押印様式の判断
                string _ReportName = Form6Shu;
                // The comparison uses ==, so a null YoshiKbn2 does not throw and keeps Form6Shu.
                if (customize.YoshiKbn2 == "0")
                {
                    // 押印様式８％の場合
                    _ReportName = Form8Per;
                }

                // The form is opened before LayerSet, DrawInfo, PositionSetting and SetBoldAll,
                // and the flag is set right after, so an exception in those calls still reaches
                // FormClose.
                report.FormOpen(_ReportName, true);
                opened = true;
                report.LayerSet(this.layer);
                DrawInfo(report, info, info.ClassName, "");
                PositionSetting(report, info, info.ClassName);

                //帳票内文字がボールドにしたいときは「SetBoldAll」
                SetBoldAll(report);

                //■■■  以下、帳票の内容を編集します  ■■■

                if (_R != null)
                {
                    // The client ID and name come from UserContext, not the row, yet they are
                    // written only when a row exists.
                    report.Text("KomonsakiID", this.UserContext.Komonsaki.KomonsakiID);
                    report.Text("KomonsakiName", this.UserContext.Komonsaki.Name);			//顧問先名

                    //税区分
                    report.Text("KazeiKbn", _R.KazeiKbnName);

                    //課税期間開始
                    report.Text("FromKazeiKikanEra", _R.FromKazeiKikanEra);
                    report.Text("FromKazeiKikanYY", ReplaceGannen(_R.FromKazeiKikanYY));	//年
                    // Month and day use the "##" pattern in a width of 2 and the same
                    // _ShosaiFugoKbn flag as the amounts.
                    report.Text("FromKazeiKikanMM", Strings.RSetFormat(_R.FromKazeiKikanMM, "##", 2, _ShosaiFugoKbn));	//月
                    report.Text("FromKazeiKikanDD", Strings.RSetFormat(_R.FromKazeiKikanDD, "##", 2, _ShosaiFugoKbn));	//日

                    //課税期間終了
                    report.Text("ToKazeiKikanEra", _R.ToKazeiKikanEra);
                    report.Text("ToKazeiKikanYY", ReplaceGannen(_R.ToKazeiKikanYY));		//年
                    report.Text("ToKazeiKikanMM", Strings.RSetFormat(_R.ToKazeiKikanMM, "##", 2, _ShosaiFugoKbn));	//月
                    report.Text("ToKazeiKikanDD", Strings.RSetFormat(_R.ToKazeiKikanDD, "##", 2, _ShosaiFugoKbn));	//日

                    // For each of the six kinds, control names put the kind code before the index
                    // and column names put the index first. For example, i = 4 and kind "B" write
                    // column "Uriage4B" into control "UriageB(4)".
                    for (int i = 1; i <= 6; i++)
                    {
                        //事業の種類
                        report.Text(String.Format("UriJigyoName{0}", i), NullReplace.NStr(_R[String.Format("JigyoName{0}", i)]));
                        // One JigyoName column fills both the sales and the tax sections.
                        report.Text(String.Format("ZeiJigyoName{0}", i), NullReplace.NStr(_R[String.Format("JigyoName{0}", i)]));

                        //事業の種類の売上割合
                        if (Information.IsDBNull(_R[String.Format("Uriage{0}D", i)]))
                        {
                            // This pattern is chosen when the kind's D sales column is DBNull. The
                            // ratio itself still comes from UriWariai{i}, with an all-# pattern.
                            report.Text(String.Format("UriWariai({0})", i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("UriWariai{0}", i)]), "######.#", 8, _ShosaiFugoKbn));
                        }
                        else
                        {
                            // When D sales are present, the ratio pattern has 0 placeholders
                            // around the point, in the same width of 8.
                            report.Text(String.Format("UriWariai({0})", i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("UriWariai{0}", i)]), "#####0.0", 8, _ShosaiFugoKbn));
                        }

                        //税計算方式ABC別
                        foreach (string _CalcKbn in new[] { "A", "B", "C" })
                        {
                            //売上
                            report.Text(String.Format("Uriage{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("Uriage{1}{0}", _CalcKbn, i)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));

                            //消費税
                            report.Text(String.Format("Shohizei{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("Shohizei{1}{0}", _CalcKbn, i)]),"###,###,###,###,###", 19, _ShosaiFugoKbn));
                            // The negative amount still goes into the main control; only the _Zero
                            // control gets "0" and _Kakko is shown. Nothing here hides them for
                            // non-negative amounts, so their state then comes from the form.
                            if (NullReplace.NDec(_R[String.Format("Shohizei{1}{0}", _CalcKbn, i)]) < 0)
                            {
                                //特令70の場合は、0円を表示し、金額をカッコでくくる
                                report.Text(String.Format("Shohizei{0}({1})_Zero", _CalcKbn, i), "0");
                                report.Visible(String.Format("Shohizei{0}({1})_Kakko", _CalcKbn, i), true);
                            }
                        }

                        //税計算方式D
                        report.Text(String.Format("UriageD({0})", i), GetFormatValue(_R[String.Format("Uriage{0}D", i)], _ShosaiFugoKbn));
                        // D amounts go through GetFormatValue, so a DBNull column leaves these
                        // controls empty.
                        report.Text(String.Format("ShohizeiD({0})", i), GetFormatValue(_R[String.Format("Shohizei{0}D", i)], _ShosaiFugoKbn));
                    }

                    //売上の計 消費税の計
                    foreach (string _CalcKbn in new[] { "A", "B", "C", "D" })
                    {
                        // All four totals, including D, go through GetFormatValue, so a DBNull
                        // total prints empty.
                        report.Text(String.Format("UriageGokei{0}", _CalcKbn), GetFormatValue(_R[String.Format("UriageGokei{0}", _CalcKbn)], _ShosaiFugoKbn));
                        report.Text(String.Format("ShohizeiGokei{0}", _CalcKbn), GetFormatValue(_R[String.Format("ShohizeiGokei{0}", _CalcKbn)], _ShosaiFugoKbn));
                    }

                    // Tokurei is written unformatted, as the row holds it.
                    report.Text("Tokurei", _R.Tokurei);

                    // Row 1 of the three never gets a JigyoKbn value, because that write needs an
                    // index above 1.
                    for (int i = 1; i <= 3; i++)
                    {
                        //事業区分（非通信取引の市町村順に記載する）        
                        if (i > 1)
                        {
                            // With i = 2 and 3, this reads JigyoKbn2D and JigyoKbn3D.
                            report.Text(String.Format("JigyoKbnD({0})", i), NullReplace.NStr(_R[String.Format("JigyoKbn{0}D", i)]));
                        }
                        // The same SelectCalcKbnD goes to all three rows. MinashiKingaku reads a
                        // column per row and kind, such as MinashiKingaku2C, while
                        // SelectZeigaku{kind} has no row index, so each kind shows one selected
                        // amount on all three rows.
                        report.Text(String.Format("SelectCalcKbnD({0})", i), _R.SelectCalcKbnD);

                        //税計算方式ABC別
                        foreach (string _CalcKbn in new[] { "A", "B", "C", "D" })
                        {
                            //見直し金額
                            report.Text(String.Format("MinashiKingaku{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("MinashiKingaku{1}{0}", _CalcKbn, i)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));

                            //選択金額
                            report.Text(String.Format("SelectZeigaku{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("SelectZeigaku{0}", _CalcKbn)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));
                        }
                    }
                }
            }
            finally
            {
                // This runs after an exception as well; with no catch, the exception propagates
                // once the form is closed.
                if (opened)
                {
				    report.FormClose();
                }
            }
        }

        /// <summary>
        /// DBNull becomes an empty string. Any other value goes through NullReplace.NDec and a
        /// width-19 pattern ending in a 0 placeholder, which is used for D amounts and for all
        /// totals.
        /// </summary>
        private string GetFormatValue(object val, bool shosaiFugoKbn)
        {
            if (Information.IsDBNull(val))
            {
                return string.Empty;
            }
            else
            {
                return Strings.RSetFormat(NullReplace.NDec(val), "###,###,###,###,##0", 19, shosaiFugoKbn);
            }
        }

        #endregion

    }
}
