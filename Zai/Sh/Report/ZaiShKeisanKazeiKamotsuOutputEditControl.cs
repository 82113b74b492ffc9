/*
 * Adds a ZaiShKeisanShiireOutputEdit document, rather than the Uriage one, for each split period
 * of the KazeiKamotsu breakdown that has data. Report start casts OutputInfo.Customize to
 * ZaiShKeisanOutputResultData, sets ShohizeiUchiwakeID to that breakdown and visits every period.
 * A period with rows in its first table sets bunkatsuKikan and is added. A null Customize adds
 * nothing. Report end clears the reference.
 */
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using System;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanKazeiKamotsuOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		public ZaiShKeisanKazeiKamotsuOutputEditControl()
		{
			base.ReportStart += new EventHandler(ZaiShKeisanKazeiKamotsuOutputEditControl_ReportStart);
			base.ReportEnd += new EventHandler(ZaiShKeisanKazeiKamotsuOutputEditControl_ReportEnd);
		}

		private void ZaiShKeisanKazeiKamotsuOutputEditControl_ReportStart(object sender, EventArgs e)
		{
			if (this.OutputInfo.Customize == null)
			{
				return;
			}
			customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;
			customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiKamotsu;
			int first = 0;
			// If the period list is empty, last is -1 and the loop adds nothing. Example: with
			// four periods that have rows in 1 and 2, two documents are added, with bunkatsuKikan
			// 1 and then 2.
			int last = customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1;
			int index = first;
			while (true)
			{
				if (index <= last)
				{
					if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][index].Tables[0].Rows.Count != 0)
					{
						customInfo.bunkatsuKikan = index;
						this.OutputInfo.Customize = customInfo;
						ZaiShKeisanShiireOutputEdit report = new ZaiShKeisanShiireOutputEdit();
						AddDocument(report, this.OutputInfo);
					}
					index++;
					continue;
				}
				break;
			}
		}

		private void ZaiShKeisanKazeiKamotsuOutputEditControl_ReportEnd(object sender, EventArgs e)
		{
			customInfo = null;
		}
	}
}
