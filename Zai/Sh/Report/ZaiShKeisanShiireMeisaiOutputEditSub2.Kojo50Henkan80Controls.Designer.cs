namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    using System;
    using fwData = Jalnorex.Ixvorio.Zai.Fw.Data;
    using fwParentForm = Jalnorex.Ixvorio.Zai.Fw.Report;
    using fwReport = Framework.Report.Engine;
    using System.Data.SqlClient;
    using GrapeCity.ActiveReports;
    using GrapeCity.ActiveReports.Document.Section;
    using Framework.Data;
    using Zai.Sh.Data;

    /// <summary>
    /// ZaiShKeisanShiireMeisaiOutputEditSub2 の概要の説明です。
    /// </summary>
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub2{

        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiZeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiShohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80Zeinuki { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80ShohizeiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80ZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80Zeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80Shohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan80Gokei1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan80Zeikomi1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan80Shohizei1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan801 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan802 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan803 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan80Zeiritsu3 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan80Zeiritsu2 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan80Zeiritsu1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiZeinuki { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiZeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiShohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line98 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiShohizeiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line99 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line100 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line101 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line102 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line103 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line104 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line105 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line106 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line107 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line108 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line109 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line110 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line111 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line141 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_2 { get; set; }

        internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_3 {
            get {
                return this._GroupHeader2_3;
            }
            set {
                System.EventHandler b = new System.EventHandler(this.GroupHeader2_3_Format);
                if ((this._GroupHeader2_3 != null)) {
                    this._GroupHeader2_3.Format -= b;
                }
                this._GroupHeader2_3 = value;
                if ((this._GroupHeader2_3 != null)) {
                    this._GroupHeader2_3.Format += b;
                }
            }
        }

        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiZeinuki { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiShohizeiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiZeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiShohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50Zeinuki { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50ShohizeiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50ZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50Zeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50Shohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo50Gokei1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo50Zeikomi1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo50Shohizei1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo501 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo502 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo503 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo50Zeiritsu3 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo50Zeiritsu2 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo50Zeiritsu1 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiZeinuki { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiZeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiShohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line112 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiShohizeiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line113 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line114 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line115 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line116 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line117 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line118 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line119 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line120 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line121 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line122 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line123 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line124 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line125 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line142 { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_3 { get; set; }

        internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_4 {
            get {
                return this._GroupHeader2_4;
            }
            set {
                System.EventHandler b = new System.EventHandler(this.GroupHeader2_4_Format);
                if ((this._GroupHeader2_4 != null)) {
                    this._GroupHeader2_4.Format -= b;
                }
                this._GroupHeader2_4 = value;
                if ((this._GroupHeader2_4 != null)) {
                    this._GroupHeader2_4.Format += b;
                }
            }
        }

        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiZeinuki { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiShohizeiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiZeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiShohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50Zeinuki { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50ShohizeiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50ZeikomiGokei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50Zeikomi { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50Shohizei { get; set; }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan50Gokei1 { get; set; }
    }
}
