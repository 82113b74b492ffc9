using System.Runtime.CompilerServices;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub2
    {
        private GrapeCity.ActiveReports.SectionReportModel.Line Line195
        {
            get { return _Line195; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line195 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line196
        {
            get { return _Line196; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line196 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line197
        {
            get { return _Line197; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line197 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line198
        {
            get { return _Line198; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line198 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line199
        {
            get { return _Line199; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line199 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter10
        {
            get { return _GroupFooter10; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _GroupFooter10 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line200
        {
            get { return _Line200; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line200 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line201
        {
            get { return _Line201; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line201 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line202
        {
            get { return _Line202; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line202 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line203
        {
            get { return _Line203; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line203 = value; }
        }

        private GrapeCity.ActiveReports.SectionReportModel.Line Line41
        {
            get { return _Line41; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line41 = value; }
        }
    }
}
