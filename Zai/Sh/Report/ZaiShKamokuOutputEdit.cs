/*
 * Turns the account consumption tax data passed in Customize into printed pages. Detail rows and
 * each account's total rows are merged into one list. That list is written 40 lines per page into
 * items named after each column. The client ID and name, page number and from/to era dates are
 * repeated on every page. Each page is a FormOpen/FormClose pair around the base-class drawing
 * setup, and KomokuText turns every cell into its printed string.
 */
using System;
using System.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Zai.Sh.Data;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// 科目別消費税出力票クラス。画面が ZaiShKamokuOutputResultData を渡す。明細と、各科目の明細に続くその科目の合計行（税率ごと）を1頁 ChohyoMaxRow 行ずつ
    /// 「列名(行)」の項目へ出力する（金額は3桁区切り）。
    /// </summary>
    public class ZaiShKamokuOutputEdit : Fw.Report.ZaiFwEditBase
    {
        /// <summary>帳票ID</summary>
        private const string Form = "ZaiShKamokuOutputEdit";

        /// <summary>レイヤ</summary>
        private const string Layer = "A,B";

        /// <summary>1頁の明細行数</summary>
        private const int ChohyoMaxRow = 40;

        /// <summary>
        /// 出力仕上げ
        /// </summary>
        public override void OutputEdit(EngineBase report, Framework.Report.Engine.OutputInfoItem info)
        {
            // Without Customize data nothing is printed and no form is opened.
            if (info.Customize == null)
            {
                return;
            }
            // The cast throws InvalidCastException if Customize holds any other type.
            var data = (ZaiShKamokuOutputResultData)info.Customize;
            DataTable meisai = data.ShKamokuOutputMeisaiDs.C_ZaiKamokuOutputMeisai;
            DataTable header = data.ShKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei;
            // 明細の行、各科目の明細の後にその科目の合計行（科目・税率ごと）
            var lines = new System.Collections.Generic.List<DataRow>();
            // Grouping follows runs of consecutive equal KamokuCode values, so the detail table
            // needs to be ordered by code; otherwise a code's totals are added after each of its
            // runs. Example: codes A, A, B give A, A, totals of A, B, totals of B.
            for (int i = 0; i < meisai.Rows.Count; i++)
            {
                lines.Add(meisai.Rows[i]);
                object kamoku = meisai.Rows[i]["KamokuCode"];
                if (i + 1 == meisai.Rows.Count || !kamoku.Equals(meisai.Rows[i + 1]["KamokuCode"]))
                {
                    // Every total row with a matching KamokuCode is appended, using a filter built
                    // by concatenating the code value; a code with no total rows adds nothing.
                    lines.AddRange(header.Select("KamokuCode = " + kamoku));
                }
            }
            int rowIndex = 0;
            int pageNo = 0;
            // A do-while prints at least one page, so an empty list still yields one page that
            // carries only the heading.
            do
            {
                bool formOpen = false;
                try
                {
                    report.FormOpen(Form, true);
                    formOpen = true;
                    pageNo++;

                    report.LayerSet(Layer);
                    DrawInfo(report, info, info.ClassName, "", 0, false);
                    PositionSetting(report, info, info.ClassName);
                    SetBoldAll(report);

                    // 見出し
                    report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID);
                    report.Text("KomonsakiName", UserContext.Komonsaki.Name);
                    report.Text("Page", pageNo);
                    report.Text("FromGengo", data.FromGengo);
                    report.Text("FromYear", ReplaceGannen(data.FromYear));
                    report.Text("FromMonth", data.FromMonth);
                    report.Text("FromDay", data.FromDay);
                    report.Text("ToGengo", data.ToGengo);
                    report.Text("ToYear", ReplaceGannen(data.ToYear));
                    report.Text("ToMonth", data.ToMonth);
                    report.Text("ToDay", data.ToDay);

                    // 明細と合計（1頁 ChohyoMaxRow 行）
                    for (int lineNo = 1; lineNo <= ChohyoMaxRow && rowIndex < lines.Count; lineNo++)
                    {
                        foreach (DataColumn col in lines[rowIndex].Table.Columns)
                        {
                            report.Text(col.ColumnName + "(" + lineNo + ")", KomokuText(lines[rowIndex][col]));
                        }
                        rowIndex++;
                    }
                }
                finally
                {
                    // FormClose runs only after FormOpen succeeded, and it still runs when a later
                    // step throws.
                    if (formOpen)
                    {
                        report.FormClose();
                    }
                }
            } while (rowIndex < lines.Count);
        }

        /// <summary>
        /// 項目の出力文字（金額は3桁区切りで右寄せ、日付は年月日、空は空）
        /// </summary>
        private static string KomokuText(object value)
        {
            if (value == null || value is DBNull)
            {
                return string.Empty;
            }
            if (value is decimal)
            {
                // Only decimal values get the grouped format at width 19; integer or double
                // amounts fall through to Convert.ToString without separators.
                return Strings.RSetFormat((decimal)value, "###,###,###,###,###", 19, false);
            }
            if (value is DateTime)
            {
                // In a custom format the slash becomes the current culture's date separator.
                return ((DateTime)value).ToString("yyyy/MM/dd");
            }
            return Convert.ToString(value);
        }
    }
}
