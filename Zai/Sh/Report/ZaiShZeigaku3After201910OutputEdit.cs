/*
 * Fills the fixed section-report form from row 0 of C_ZaiShZeigakuOutput3After201910 in the output
 * data carried by info.Customize. OutputEdit picks a layer list from LineCount and a flag from the
 * first output-style row. It then opens the form and applies layers, drawing info, positions and
 * bold text. Next it writes the period, six business kinds with A, B, C and X amounts, four
 * totals, and three rows of deemed and selected amounts. GetFormatValue blanks DBNull values for X
 * sales and all totals, and the finally block calls FormClose only after FormOpen has returned.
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
	public class ZaiShZeigaku3After201910OutputEdit : ZaiFwEditBase
	{
        #region 定数
        /// <summary>
        /// This is the only form name this class passes to FormOpen.
        /// </summary>
        private const string Form = "ZaiShZeigaku3After201910OutputEdit";
        #endregion

        #region プロパティ
        /// <summary>レイヤ名称を取得、設定します。</summary>
        private string layer;

        #endregion

        #region コンストラクタ
        /// <summary>
		/// コンストラクタ
		/// </summary>
		public ZaiShZeigaku3After201910OutputEdit()
		{
            // The field stays empty until OutputEdit finds a row. A reused instance called with no
            // row keeps the earlier call's list for LayerSet.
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
            // This is set only after FormOpen returns, so the finally block skips FormClose if the
            // cast, an index or FormOpen throws.
            bool opened = false;
			try
			{
                // The cast throws InvalidCastException if Customize holds another type, and this
                // happens before anything is opened.
                ZaiShZeigakuOutputData customize = (ZaiShZeigakuOutputData)info.Customize;
                CZaiShZeigakuOutput3After201910Data.C_ZaiShZeigakuOutput3After201910Row _R = null;
                // Only row 0 is read. An empty table leaves _R null, so the form is opened, laid
                // out and closed without any field values.
                if (customize.ShZeigakuOutput3After201910Ds.C_ZaiShZeigakuOutput3After201910.Rows.Count != 0)
                {
                    _R = customize.ShZeigakuOutput3After201910Ds.C_ZaiShZeigakuOutput3After201910[0];
                }

                if (_R != null)
                {
                    // Only the exact counts 2 and 3 get their own lists; any other count falls
                    // through to the last list.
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
                // and any other value, such as "1", sets it for every RSetFormat call below.
                if (customize.OutputStyleDs.M_ZaiOutputStyle[0].ShosaiFugoKbn.Equals("0"))
                {
                    _ShosaiFugoKbn = false;
                }
                else
                {
                    _ShosaiFugoKbn = true;
                }

                // The form is opened before the layout calls, and the flag is set right after, so
                // an exception in those calls still reaches FormClose.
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
                    // The client ID and name come from UserContext but are written only when a row
                    // exists.
                    report.Text("KomonsakiID", this.UserContext.Komonsaki.KomonsakiID);
                    report.Text("KomonsakiName", this.UserContext.Komonsaki.Name);			//顧問先名

                    //税区分
                    report.Text("KazeiKbn", _R.KazeiKbnName);

                    //課税期間開始
                    report.Text("FromKazeiKikanEra", _R.FromKazeiKikanEra);
                    report.Text("FromKazeiKikanYY", ReplaceGannen(_R.FromKazeiKikanYY));	//年
                    // Month and day use the "##" pattern in a width of 2 with the _ShosaiFugoKbn
                    // flag.
                    report.Text("FromKazeiKikanMM", Strings.RSetFormat(_R.FromKazeiKikanMM, "##", 2, _ShosaiFugoKbn));	//月
                    report.Text("FromKazeiKikanDD", Strings.RSetFormat(_R.FromKazeiKikanDD, "##", 2, _ShosaiFugoKbn));	//日

                    //課税期間終了
                    report.Text("ToKazeiKikanEra", _R.ToKazeiKikanEra);
                    report.Text("ToKazeiKikanYY", ReplaceGannen(_R.ToKazeiKikanYY));		//年
                    report.Text("ToKazeiKikanMM", Strings.RSetFormat(_R.ToKazeiKikanMM, "##", 2, _ShosaiFugoKbn));	//月
                    report.Text("ToKazeiKikanDD", Strings.RSetFormat(_R.ToKazeiKikanDD, "##", 2, _ShosaiFugoKbn));	//日

                    // The control name puts the kind before the index and the column puts the
                    // index first: i = 3 and kind "A" write column "Uriage3A" into "UriageA(3)".
                    // No sales ratio is written in this loop.
                    for (int i = 1; i <= 6; i++)
                    {
                        //事業の種類
                        report.Text(String.Format("UriJigyoName{0}", i), NullReplace.NStr(_R[String.Format("JigyoName{0}", i)]));
                        // One JigyoName column fills both the sales and the tax sections.
                        report.Text(String.Format("ZeiJigyoName{0}", i), NullReplace.NStr(_R[String.Format("JigyoName{0}", i)]));

                        //税計算方式ABC別
                        foreach (string _CalcKbn in new[] { "A", "B", "C" })
                        {
                            //売上
                            report.Text(String.Format("Uriage{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("Uriage{1}{0}", _CalcKbn, i)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));

                            //消費税
                            report.Text(String.Format("Shohizei{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("Shohizei{1}{0}", _CalcKbn, i)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));
                            // A negative amount stays in the main control, while the _Zero control
                            // gets "0" and _Kakko is shown. Nothing here hides them for other
                            // amounts, so the form decides their state then.
                            if (NullReplace.NDec(_R[String.Format("Shohizei{1}{0}", _CalcKbn, i)]) < 0)
                            {
                                report.Text(String.Format("Shohizei{0}({1})_Zero", _CalcKbn, i), "0");
                                report.Visible(String.Format("Shohizei{0}({1})_Kakko", _CalcKbn, i), true);
                            }
                        }

                        //税計算方式X
                        report.Text(String.Format("UriageX({0})", i), GetFormatValue(_R[String.Format("Uriage{0}X", i)], _ShosaiFugoKbn));
                        // The X tax does not go through GetFormatValue, so it is not blanked on
                        // DBNull and uses the all-# pattern, unlike the X sales on the line
                        // before.
                        decimal varShohizeiX = NullReplace.NDec(_R[String.Format("Shohizei{0}X", i)]);
                        string kuriage_control = String.Format("ShohizeiX({0})", i);
                        report.Text(kuriage_control, Strings.RSetFormat(varShohizeiX, "###,###,###,###,###", 19, _ShosaiFugoKbn));
                        if (varShohizeiX < 0)
                        {
                            // This passes the integer 0, where the A, B and C _Zero controls get
                            // the string "0".
                            report.Text(kuriage_control + "_Zero", 0);
                            report.Visible(kuriage_control + "_Kakko", true);
                        }
                    }

                    //売上の計 消費税の計
                    foreach (string _CalcKbn in new[] { "A", "B", "C", "X" })
                    {
                        // All four totals, including X, go through GetFormatValue, so a DBNull
                        // total prints empty.
                        report.Text(String.Format("UriageGokei{0}", _CalcKbn), GetFormatValue(_R[String.Format("UriageGokei{0}", _CalcKbn)], _ShosaiFugoKbn));
                        report.Text(String.Format("ShohizeiGokei{0}", _CalcKbn), GetFormatValue(_R[String.Format("ShohizeiGokei{0}", _CalcKbn)], _ShosaiFugoKbn));
                    }

                    // Tokurei is written unformatted.
                    report.Text("Tokurei", _R.Tokurei);

                    // Row 1 of the three never gets a JigyoKbn value, because that write needs an
                    // index above 1.
                    for (int i = 1; i <= 3; i++)
                    {
                        //事業区分（通信取引の市町村順に記載する）        
                        if (i > 1)
                        {
                            // With i = 2 and 3, this reads JigyoKbn2X and JigyoKbn3X.
                            report.Text(String.Format("JigyoKbnX({0})", i), NullReplace.NStr(_R[String.Format("JigyoKbn{0}X", i)]));
                        }
                        // The same SelectCalcKbnX goes to all three rows. MinashiKingaku reads a
                        // column per row and kind, such as MinashiKingaku1X, but
                        // SelectZeigaku{kind} has no row index, so the three rows repeat one
                        // selected amount per kind.
                        report.Text(String.Format("SelectCalcKbnX({0})", i), _R.SelectCalcKbnX);

                        //税計算方式ABC別
                        foreach (string _CalcKbn in new[] { "A", "B", "C", "X" })
                        {
                            //見直し金額
                            report.Text(String.Format("MinashiKingaku{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("MinashiKingaku{1}{0}", _CalcKbn, i)]),"###,###,###,###,###", 19, _ShosaiFugoKbn));

                            //選択金額
                            report.Text(String.Format("SelectZeigaku{0}({1})", _CalcKbn, i), Strings.RSetFormat(NullReplace.NDec(_R[String.Format("SelectZeigaku{0}", _CalcKbn)]), "###,###,###,###,###", 19, _ShosaiFugoKbn));
                        }
                    }
                }
            }
            finally
            {
                // This runs after an exception too; with no catch, the exception propagates once
                // the form is closed.
                if (opened)
                {
				    report.FormClose();
                }
            }
        }

        /// <summary>
        /// DBNull becomes an empty string. Other values go through NullReplace.NDec and a width-19
        /// pattern ending in a 0 placeholder, which is used for X sales and all totals.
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
