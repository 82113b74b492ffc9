/*
 * Prints the account summary passed in Customize. The first header row's columns go to items of
 * the same name on every page. The detail rows are written 40 per page into items named by column
 * name plus line number. Each page is opened, set up through the base-class drawing calls, filled
 * and then closed, and KomokuText formats every cell.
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
    /// 科目別集計表出力票クラス。画面が ZaiShKamokuShukeiResultData を渡す。見出しの各項目は列名の項目へ、明細は1頁 ChohyoMaxRow 行ずつ
    /// 「列名(行)」の項目へ出力する（金額は3桁区切り）。
    /// </summary>
    public class ZaiShKamokuShukeihyoOutputEdit : Fw.Report.ZaiFwEditBase
    {
        /// <summary>帳票ID</summary>
        private const string Form = "ZaiShKamokuShukeihyoOutputEdit";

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
            var data = (ZaiShKamokuShukeiResultData)info.Customize;
            DataTable meisai = data.KamokuShukeiDs.C_ZaiShKamokuShukei;
            DataTable header = data.KamokuShukeiHeaderDs.C_ZaiShKamokuShukeiHeader;
            int rowIndex = 0;
            int pageNo = 0;
            // The do-while always prints at least one page, so an empty detail table still gives a
            // page carrying only the heading.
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
                    // Only row 0 of the header table is used; when the table has no rows, the
                    // header items stay unwritten.
                    if (header.Rows.Count != 0)
                    {
                        foreach (DataColumn col in header.Columns)
                        {
                            report.Text(col.ColumnName, KomokuText(header.Rows[0][col]));
                        }
                    }

                    // 明細（1頁 ChohyoMaxRow 行）
                    for (int lineNo = 1; lineNo <= ChohyoMaxRow && rowIndex < meisai.Rows.Count; lineNo++)
                    {
                        // Item names are the column name plus the line number within the page. For
                        // example, row index 45 is written to ColumnName(6) on page 2, because
                        // page 2 starts at index 40.
                        foreach (DataColumn col in meisai.Columns)
                        {
                            report.Text(col.ColumnName + "(" + lineNo + ")", KomokuText(meisai.Rows[rowIndex][col]));
                        }
                        rowIndex++;
                    }
                }
                finally
                {
                    // FormClose runs only after FormOpen succeeded, even when a later step throws.
                    if (formOpen)
                    {
                        report.FormClose();
                    }
                }
            } while (rowIndex < meisai.Rows.Count);
        }

        /// <summary>
        /// 項目の出力文字（金額は3桁区切りで右寄せ、空は空）
        /// </summary>
        private static string KomokuText(object value)
        {
            if (value == null || value is DBNull)
            {
                return string.Empty;
            }
            if (value is decimal)
            {
                return Strings.RSetFormat((decimal)value, "###,###,###,###,###", 19, false);
            }
            // DateTime has no branch of its own here, so it reaches Convert.ToString, which uses
            // the current culture and includes the time.
            return Convert.ToString(value);
        }
    }
}
