namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    #region Purpose of the Report
    /*
     * 印刷帳簿　事業区分別集計表
     * <<リリース履歴>>
     * Ver1.0.07 作成
     * Ver1.0.17  2013/5/14
     *           気付き対応 [ZA-2770]：中小企業向け特例取引該当有無編集処理を追加
     */
    #endregion Purpose of the Report

    using Jalnorex.Ixvorio.Zai.Fw.Report;
    using GrapeCity.ActiveReports;
    using GrapeCity.ActiveReports.SectionReportModel;


    using Jalnorex.Ixvorio.Framework.Library.Attribute;

    /// <summary>
    /// ZaiShJigyokubunbetsuOutputEditSubSection の概要の説明です。
    /// </summary>
    public partial class ZaiShJigyokubunbetsuOutputEditSub : ZaiFwAREditBase
	{
        #region セクション・レポート デザイナで生成されたコード
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku6
        {
            get { return this._lblHenkanZeigaku6; }
            set { this._lblHenkanZeigaku6 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku5
        {
            get { return this._lblHenkanZeigaku5; }
            set { this._lblHenkanZeigaku5 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku4
        {
            get { return this._lblHenkanZeigaku4; }
            set { this._lblHenkanZeigaku4 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku3
        {
            get { return this._lblHenkanZeigaku3; }
            set { this._lblHenkanZeigaku3 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku2
        {
            get { return this._lblHenkanZeigaku2; }
            set { this._lblHenkanZeigaku2 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku1
        {
            get { return this._lblHenkanZeigaku1; }
            set { this._lblHenkanZeigaku1 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriage5
        {
            get { return this._lblKazeiUriage5; }
            set { this._lblKazeiUriage5 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriage4
        {
            get { return this._lblKazeiUriage4; }
            set { this._lblKazeiUriage4 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriage3
        {
            get { return this._lblKazeiUriage3; }
            set { this._lblKazeiUriage3 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriage2
        {
            get { return this._lblKazeiUriage2; }
            set { this._lblKazeiUriage2 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriage1
        {
            get { return this._lblKazeiUriage1; }
            set { this._lblKazeiUriage1 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizei4
        {
            get { return this._lblShohizei4; }
            set { this._lblShohizei4 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizei3
        {
            get { return this._lblShohizei3; }
            set { this._lblShohizei3 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizei2
        {
            get { return this._lblShohizei2; }
            set { this._lblShohizei2 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizei1
        {
            get { return this._lblShohizei1; }
            set { this._lblShohizei1 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageWariai4
        {
            get { return this._lblUriageWariai4; }
            set { this._lblUriageWariai4 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageWariai3
        {
            get { return this._lblUriageWariai3; }
            set { this._lblUriageWariai3 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageWariai2
        {
            get { return this._lblUriageWariai2; }
            set { this._lblUriageWariai2 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageWariai1
        {
            get { return this._lblUriageWariai1; }
            set { this._lblUriageWariai1 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire08
        {
            get { return this._lblKojoShiire08; }
            set { this._lblKojoShiire08 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire07
        {
            get { return this._lblKojoShiire07; }
            set { this._lblKojoShiire07 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire06
        {
            get { return this._lblKojoShiire06; }
            set { this._lblKojoShiire06 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire05
        {
            get { return this._lblKojoShiire05; }
            set { this._lblKojoShiire05 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire04
        {
            get { return this._lblKojoShiire04; }
            set { this._lblKojoShiire04 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire03
        {
            get { return this._lblKojoShiire03; }
            set { this._lblKojoShiire03 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire02
        {
            get { return this._lblKojoShiire02; }
            set { this._lblKojoShiire02 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire01
        {
            get { return this._lblKojoShiire01; }
            set { this._lblKojoShiire01 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line2
        {
            get { return this._Line2; }
            set { this._Line2 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line11
        {
            get { return this._Line11; }
            set { this._Line11 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line3
        {
            get { return this._Line3; }
            set { this._Line3 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line4
        {
            get { return this._Line4; }
            set { this._Line4 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line
        {
            get { return this._Line; }
            set { this._Line = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Line Line18
        {
            get { return this._Line18; }
            set { this._Line18 = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblVersion_1_0_17
        {
            get { return this._lblVersion_1_0_17; }
            set { this._lblVersion_1_0_17 = value; }
        }
        #endregion セクション・レポート デザイナで生成されたコード
	}
}
