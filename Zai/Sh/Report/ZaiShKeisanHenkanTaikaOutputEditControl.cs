/*
 * Turns one report request into a separate ZaiShKeisanUriageOutputEdit document for each split
 * period of the HenkantoTaika breakdown. On report start it reads the shared
 * ZaiShKeisanOutputResultData from OutputInfo.Customize and selects that breakdown. It then adds a
 * document for every period whose first table has rows. Report end drops the stored reference. A
 * null Customize adds no documents.
 */
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using System;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanHenkanTaikaOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		public ZaiShKeisanHenkanTaikaOutputEditControl()
		{
			base.ReportEnd += new EventHandler(ZaiShKeisanHenkanTaikaOutputEditControl_ReportEnd);
			base.ReportStart += new EventHandler(ZaiShKeisanHenkanTaikaOutputEditControl_ReportStart);
		}

		private void ZaiShKeisanHenkanTaikaOutputEditControl_ReportStart(object sender, EventArgs e)
		{
			if (this.OutputInfo.Customize == null)
			{
				return;
			}
			customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;
			customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.HenkantoTaika;
			int first = 0;
			// If the period list is empty, last is -1 and the loop never runs. Example: with three
			// periods that have rows only at 0 and 2, two documents are added, with bunkatsuKikan
			// set to 0 and then to 2.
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
						ZaiShKeisanUriageOutputEdit report = new ZaiShKeisanUriageOutputEdit();
						AddDocument(report, this.OutputInfo);
					}
					index++;
					continue;
				}
				break;
			}
		}

		private void ZaiShKeisanHenkanTaikaOutputEditControl_ReportEnd(object sender, EventArgs e)
		{
			customInfo = null;
		}
	}
}
