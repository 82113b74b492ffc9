/*
 * Fills a section-report form from row 0 of the C_ZaiShZeigakuOutput2After201910 table in the
 * output data carried by info.Customize. OutputEdit picks a layer list from the row's LineCount
 * and a flag from the first output-style row. It then opens the fixed form and applies layers,
 * drawing info, positions and bold text. Next it writes the period, six business kinds with their
 * X, D, E and F amounts, four totals, and three rows of deemed and selected amounts.
 * GetFormatValue formats the amounts that may be DBNull, and the finally block closes the form
 * only once FormOpen has returned.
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
	public class ZaiShZeigaku2After201910OutputEdit : ZaiFwEditBase
	{
        #region 定数
        /// <summary>
        /// This is the only form name this class passes to FormOpen.
        /// </summary>
        private const string Form = "ZaiShZeigaku2After201910OutputEdit";
        #endregion

        #region プロパティ
        /// <summary>レイヤ名称を取得、設定します。</summary>
        private string layer;

        #endregion

        #region コンストラクタ
        /// <summary>
		/// コンストラクタ
		/// </summary>
		public ZaiShZeigaku2After201910OutputEdit()
		{
            // The field stays empty until OutputEdit finds a row. If an instance is reused for a
            // call with no row, it keeps the list chosen by the earlier call and passes that to
            // LayerSet.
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
            // This is set only after FormOpen returns, so the finally block never calls FormClose
            // when the cast, an index or FormOpen itself throws first.
            bool opened = false;
			try
			{
                // The cast throws InvalidCastException if Customize holds another type, and this
                // happens before anything needs closing.
                ZaiShZeigakuOutputData customize = (ZaiShZeigakuOutputData)info.Customize;
                CZaiShZeigakuOutput2After201910Data.C_ZaiShZeigakuOutput2After201910Row _R = null;
                // Only row 0 is used. With an empty table _R stays null, and the form is still
                // opened, laid out and closed, but none of the field values below are written.
                if (customize.ShZeigakuOutput2After201910Ds.C_ZaiShZeigakuOutput2After201910.Rows.Count != 0)
                {
                    _R = customize.ShZeigakuOutput2After201910Ds.C_ZaiShZeigakuOutput2After201910[0];
                }

                if (_R != null)
                {
                    // Only the exact counts 2 and 3 get their own layer lists; every other count,
                    // such as 1 or 4, falls through to the last list.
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
                // so a value such as "1" or " 0" sets it. The flag is then passed to every
                // RSetFormat call below.
                if (customize.OutputStyleDs.M_ZaiOutputStyle[0].ShosaiFugoKbn.Equals("0"))
                {
                    _ShosaiFugoKbn = false;
                }
                else
                {
                    _ShosaiFugoKbn = true;
                }

                // Opening comes before LayerSet, DrawInfo, PositionSetting and SetBoldAll, and the
                // flag is set right after it, so an exception in any of those calls still reaches
                // FormClose.
                report.FormOpen(Form, true);
                opened = true;
                report.LayerSet(this.layer);
                DrawInfo(report, info, info.ClassName, "");
                PositionSetting(report, info, info.ClassName);

                //帳票内文字がボールドにしたいときは「SetBoldAll」
                SetBoldAll(report);

                //■■■  以下、帳票の内容を編集します  ■■■

                if (_R != null)
                {
                    // The client ID and name come from UserContext, not from the row, but they are
                    // written only when a row exists.
                    report.Text("KomonsakiID", this.UserContext.Komonsaki.KomonsakiID);
                    report.Text("KomonsakiName", this.UserContext.Komonsaki.Name);			//顧問先名

                    //税区分
                    report.Text("KazeiKbn", _R.KazeiKbnName);

                    //課税期間開始
                    report.Text("FromKazeiKikanEra", _R.FromKazeiKikanEra);
                    report.Text("FromKazeiKikanYY", ReplaceGannen(_R.FromKazeiKikanYY));	//年
                    // Month and day use the "##" pattern in a width of 2, with the same
                    // _ShosaiFugoKbn flag as every amount below.
                    report.Text("FromKazeiKikanMM", Strings.RSetFormat(_R.FromKazeiKikanMM, "##", 2, _ShosaiFugoKbn));	//月
                    report.Text("FromKazeiKikanDD", Strings.RSetFormat(_R.FromKazeiKikanDD, "##", 2, _ShosaiFugoKbn));	//日

                    //課税期間終了
                    report.Text("ToKazeiKikanEra", _R.ToKazeiKikanEra);
                    report.Text("ToKazeiKikanYY", ReplaceGannen(_R.ToKazeiKikanYY));		//年
                    report.Text("ToKazeiKikanMM", Strings.RSetFormat(_R.ToKazeiKikanMM, "##", 2, _ShosaiFugoKbn));	//月
                    report.Text("ToKazeiKikanDD", Strings.RSetFormat(_R.ToKazeiKikanDD, "##", 2, _ShosaiFugoKbn));	//日

                    // For each of the six kinds, the control name puts the kind code before the
                    // index while the column name puts the index first. For example, i = 2 and
                    // kind "D" write column "Uriage2D" into control "UriageD(2)".
                    for (int i = 1; i <= 6; i++)
                    {
                        //事業の種類
                        report.Text(String.Format("UriJigyoName{0}", i), NullReplace.NStr(_R[String.Format("JigyoName{0}", i)]));
                        // The same JigyoName column fills both the sales and the tax sections.
                        report.Text(String.Format("ZeiJigyoName{0}", i), NullReplace.NStr(_R[String.Format("JigyoName{0}", i)]));

                        //事業の種類の売上割合
                        if (Information.IsDBNull(_R[String.Format("Uriage{0}F", i)]))
                        {
                            // This pattern is chosen when the kind's F sales column is DBNull. The
                            // ratio still comes from UriWariai{i}, here with an all-# pattern.
                            report.Text(String.Format("UriWariai({0})", i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("UriWariai{0}", i)]), "######.#", 8, _ShosaiFugoKbn));
                        }
                        else
                        {
                            // When an F sales value is present, the ratio pattern has 0
                            // placeholders around the point, still in a width of 8.
                            report.Text(String.Format("UriWariai({0})", i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("UriWariai{0}", i)]), "#####0.0", 8, _ShosaiFugoKbn));
                        }

                        //税計算方式ABC別
                        foreach (string _CalcKbn in new[] { "X", "D", "E" })
                        {
                            //売上
                            report.Text(String.Format("Uriage{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("Uriage{1}{0}", _CalcKbn, i)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));

                            //消費税
                            report.Text(String.Format("Shohizei{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("Shohizei{1}{0}", _CalcKbn, i)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));
                            // The negative amount is still written to the main control; only the
                            // _Zero control gets "0" and the _Kakko control is shown. Nothing here
                            // hides them for non-negative amounts, so their state in that case
                            // comes from the form.
                            if (NullReplace.NDec(_R[String.Format("Shohizei{1}{0}", _CalcKbn, i)]) < 0)
                            {
                                //特令70の場合は、0円を表示し、金額をカッコでくくる
                                report.Text(String.Format("Shohizei{0}({1})_Zero", _CalcKbn, i), "0");
                                report.Visible(String.Format("Shohizei{0}({1})_Kakko", _CalcKbn, i), true);
                            }
                        }

                        //税計算方式F
                        report.Text(String.Format("UriageF({0})", i), GetFormatValue(_R[String.Format("Uriage{0}F", i)], _ShosaiFugoKbn));
                        // F amounts go through GetFormatValue, so a DBNull column leaves these two
                        // controls empty.
                        report.Text(String.Format("ShohizeiF({0})", i), GetFormatValue(_R[String.Format("Shohizei{0}F", i)], _ShosaiFugoKbn));
                    }

                    //売上の計 消費税の計
                    foreach (string _CalcKbn in new[] { "X", "D", "E", "F" })
                    {
                        // The totals for all four kinds, including F, go through GetFormatValue,
                        // so any DBNull total prints empty.
                        report.Text(String.Format("UriageGokei{0}", _CalcKbn), GetFormatValue(_R[String.Format("UriageGokei{0}", _CalcKbn)], _ShosaiFugoKbn));
                        report.Text(String.Format("ShohizeiGokei{0}",_CalcKbn), GetFormatValue(_R[String.Format("ShohizeiGokei{0}", _CalcKbn)], _ShosaiFugoKbn));
                    }

                    // Tokurei is written as the row holds it, without formatting.
                    report.Text("Tokurei", _R.Tokurei);

                    // Row 1 of the three never gets a JigyoKbn value, because that write needs an
                    // index above 1.
                    for (int i = 1; i <= 3; i++)
                    {
                        //事業区分（通信取引の市町村順に記載する）        
                        if (i > 1)
                        {
                            // With i = 2 and 3, this reads JigyoKbn2F and JigyoKbn3F.
                            report.Text(String.Format("JigyoKbnF({0})", i), NullReplace.NStr(_R[String.Format("JigyoKbn{0}F", i)]));
                        }
                        // The same SelectCalcKbnF is written to all three rows. MinashiKingaku
                        // reads a column per row and kind, such as MinashiKingaku3D, but
                        // SelectZeigaku{kind} has no row index, so all three rows show the same
                        // selected amount for a kind.
                        report.Text(String.Format("SelectCalcKbnF({0})", i), _R.SelectCalcKbnF);

                        //税計算方式ABC別
                        foreach (string _CalcKbn in new[] { "X", "D", "E", "F" })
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
                // This also runs when an exception is thrown after opening; there is no catch, so
                // the exception still propagates after the close.
                if (opened)
                {
				    report.FormClose();
                }
            }
        }

        /// <summary>
        /// 空白出力
        /// </summary>
        private string GetFormatValue(object val, bool shosaiFugoKbn)
        {
            // DBNull gives an empty string. Any other value is converted by NullReplace.NDec and
            // formatted in a width of 19 with a pattern that, unlike the all-# amount pattern,
            // ends in a 0 placeholder.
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
