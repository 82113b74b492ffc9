/*
 * Prints a voucher ledger on A4 portrait. Each page header shows the client, era year, month and
 * page number. Each detail band shows one voucher: its number, date, debit and credit accounts,
 * amount, optional tax amount, description and a payee block. ReportStart reads the result data,
 * binds its first table and fixes the month, start page and tax setting; the engine then calls
 * PageHeader_Format once per page and Detail_Format once per row. The two handlers share
 * dataRowCount, the month fields and the page counter, so Detail_Format must advance dataRowCount
 * exactly once per row for the header to find the row that opened its page. DetailNumber chooses
 * one, two or three entries per page, and a change of month starts a new page and restarts the
 * page numbering.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using GrapeCity.ActiveReports.Document;
using GrapeCity.ActiveReports.Document.Section;
using GrapeCity.ActiveReports.SectionReportModel;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    public partial class ZaiShShohyoHozonchoOutputEdit : ZaiFwAREditBase
    {
        #region "部品の宣言"
        /// <summary>
        /// Assigning a section through this property moves the Format handler: it is detached from
        /// the old section and attached to the new one. InitializeComponent's assignment is what
        /// wires PageHeader_Format, and a reassignment never subscribes it twice.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.PageHeader _PageHeader;
        private GrapeCity.ActiveReports.SectionReportModel.PageHeader PageHeader {
            get { return _PageHeader; }
            set {
                if ((_PageHeader != null))
                    _PageHeader.Format -= PageHeader_Format;
                _PageHeader = value;
                if ((_PageHeader != null))
                    _PageHeader.Format += PageHeader_Format;
            }
        }
        /// <summary>
        /// Same wiring for Detail_Format. The band assigned in InitializeComponent is the one whose
        /// Format event runs for every data row.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Detail _Detail;
        private GrapeCity.ActiveReports.SectionReportModel.Detail Detail {
            get { return _Detail; }
            set {
                if ((_Detail != null))
                    _Detail.Format -= Detail_Format;
                _Detail = value;
                if ((_Detail != null))
                    _Detail.Format += Detail_Format;
            }
        }
        /// <summary>
        /// Unlike the header and detail, no handler is attached here. The footer takes part only
        /// through its height in the half-page calculation in ReportStart.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.PageFooter _PageFooter;
        private GrapeCity.ActiveReports.SectionReportModel.PageFooter PageFooter {
            get { return _PageFooter; }
            set { _PageFooter = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTitle1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KomonsakiID;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KomonsakiName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Page;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblPage;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblDenpyouCode;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKariKamoku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKingaku;
        /// <summary>
        /// Designed hidden at the top-left corner with placeholder text, and no handler here
        /// changes it.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblVersion_1_0_20;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line2;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line3;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKasiKamoku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTekiyou;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHi;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblNen;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TeishutsuGengo;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TeishutsuTsuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TeishutsuNen;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTuki;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line1;
        /// <summary>
        /// Narrower twin of KariKamokuName at the same position. Detail_Format fills exactly one of
        /// the two on each row, and KashiKamokuName1 pairs with KashiKamokuName the same way.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KariKamokuName1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox DenpyoNumber;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Tekiyo;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KariKamokuCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KashiKamokuCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox DenpyoDate;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kingaku;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KashiKamokuName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KariKamokuName;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblSiharaiMeisyou;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblSiharaiJyusyo;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line4;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line5;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line7;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line8;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line9;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblRiyuu;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTel;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line6;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblFumei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KariHojoCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KashiHojoCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KashiHojoName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KariHojoName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KariBumonCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KashiKamokuName1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox _Shohizeigaku;
        /// <summary>
        /// Sits below Kingaku and shares its right edge (3.554 + 1.118 = 3.648 + 1.024 ≈ 4.672), so
        /// the two right-aligned amounts line up.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Shohizeigaku {
            get { return _Shohizeigaku; }
            set { _Shohizeigaku = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox _InvoceAddName;
        /// <summary>
        /// Right-aligned and ending at the band's right edge (3.922 + 3.078 = 7.0, the print
        /// width).
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox InvoceAddName {
            get { return _InvoceAddName; }
            set { _InvoceAddName = value; }
        }
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KashiBumonCode;
        #endregion
        /// <summary>
        /// さまざまな帳票情報を格納するオブジェクト
        /// </summary>
        public ZaiShShohyoHozonchoOutputResultData customInfo;

        /// <summary>
        /// データの行数
        /// </summary>
        private int dataRowCount = 0;

        /// <summary>
        /// 月ごとのデータの行数
        /// </summary>
        private int dataRowCountMonth = 0;

        /// <summary>
        /// PageHeaderに列するDataの行指定
        /// </summary>
        private int headRowNo = 0;

        /// <summary>
        /// 月の指定
        /// </summary>
        private int tsuki = 0;

        /// <summary>
        /// 稟議書指定ページ番号
        /// </summary>
        private int pageNo = 0;

        /// <summary>
        /// 記憶用月
        /// </summary>
        private int tsukiMemory = 0;

        /// <summary>
        /// ページ開始番号格納用
        /// </summary>
        private int startNumber = 0;

        /// <summary>
        /// Decided once in ReportStart from the output style or the base setting. Detail_Format
        /// then reads it on every row to show or suppress the tax amount.
        /// </summary>
        private bool isZeigakuOutput;

        #region " ActiveReportsデザイナで生成されたコード "

        /// <summary>
        /// InitializeComponent runs first, so the section properties already carry their Format
        /// handlers before the report-level handlers are attached below.
        /// </summary>
        public ZaiShShohyoHozonchoOutputEdit()
        {
            //    この呼び出しは、Active Reports デザイナで必要です。
            //
            InitializeComponent();

            //    ReportStart 及び ReportEnd はユーザが作成したイベントです。
            //    ここへイベントの初期化コードを追加します。
            ReportEnd += ZaiShShohyoHozonchoOutputEdit_ReportEnd;
            ReportStart += ZaiShShohyoHozonchoOutputEdit_ReportStart;
        }

        /// <summary>
        /// Lays out the three sections in inches on A4 portrait with a 7-inch print width. The
        /// placeholder texts of the text boxes are overwritten by the format handlers at run time.
        /// Detail and PageHeader are assigned through their properties and so subscribe the Format
        /// handlers. Sections are added in the order header, detail, footer.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(ZaiShShohyoHozonchoOutputEdit));
            this.Detail = new GrapeCity.ActiveReports.SectionReportModel.Detail();
            this.KariKamokuName1 = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.DenpyoNumber = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Tekiyo = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KariKamokuCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KashiKamokuCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.DenpyoDate = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Kingaku = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KashiKamokuName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KariKamokuName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblSiharaiMeisyou = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblSiharaiJyusyo = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.Line4 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.Line5 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.Line7 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.Line8 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.Line9 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.lblRiyuu = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblTel = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.Line6 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.lblFumei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.KariHojoCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KashiHojoCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KashiHojoName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KariHojoName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KariBumonCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KashiKamokuName1 = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KashiBumonCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Shohizeigaku = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.InvoceAddName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.PageHeader = new GrapeCity.ActiveReports.SectionReportModel.PageHeader();
            this.lblTitle1 = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.KomonsakiID = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KomonsakiName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Page = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblPage = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.Line = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.lblDenpyouCode = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblKariKamoku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblKingaku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblVersion_1_0_20 = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.Line2 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.Line3 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.lblKasiKamoku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblTekiyou = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblHi = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblNen = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.TeishutsuGengo = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.TeishutsuTsuki = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.TeishutsuNen = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblTuki = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.Line1 = new GrapeCity.ActiveReports.SectionReportModel.Line();
            this.PageFooter = new GrapeCity.ActiveReports.SectionReportModel.PageFooter();
            ((System.ComponentModel.ISupportInitialize)(this.KariKamokuName1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DenpyoNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Tekiyo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariKamokuCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiKamokuCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DenpyoDate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Kingaku)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiKamokuName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariKamokuName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblSiharaiMeisyou)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblSiharaiJyusyo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblRiyuu)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTel)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblFumei)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariHojoCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiHojoCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiHojoName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariHojoName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariBumonCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiKamokuName1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiBumonCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Shohizeigaku)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.InvoceAddName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTitle1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KomonsakiID)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.KomonsakiName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Page)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblPage)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblDenpyouCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblKariKamoku)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblKingaku)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblVersion_1_0_20)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblKasiKamoku)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTekiyou)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblHi)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblNen)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.TeishutsuGengo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.TeishutsuTsuki)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.TeishutsuNen)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTuki)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] {
            this.KariKamokuName1,
            this.DenpyoNumber,
            this.Tekiyo,
            this.KariKamokuCode,
            this.KashiKamokuCode,
            this.DenpyoDate,
            this.Kingaku,
            this.KashiKamokuName,
            this.KariKamokuName,
            this.lblSiharaiMeisyou,
            this.lblSiharaiJyusyo,
            this.Line4,
            this.Line5,
            this.Line7,
            this.Line8,
            this.Line9,
            this.lblRiyuu,
            this.lblTel,
            this.Line6,
            this.lblFumei,
            this.KariHojoCode,
            this.KashiHojoCode,
            this.KashiHojoName,
            this.KariHojoName,
            this.KariBumonCode,
            this.KashiKamokuName1,
            this.KashiBumonCode,
            this.Shohizeigaku,
            this.InvoceAddName});
            this.Detail.Height = 2.923611F;
            this.Detail.Name = "Detail";
            // 
            // KariKamokuName1
            // 
            this.KariKamokuName1.CanGrow = false;
            this.KariKamokuName1.Height = 0.16F;
            this.KariKamokuName1.Left = 1.134F;
            this.KariKamokuName1.Name = "KariKamokuName1";
            this.KariKamokuName1.Style = "font-size: 9pt; text-align: left; vertical-align: middle";
            this.KariKamokuName1.Text = "ＸＸＸＸＸＸ";
            this.KariKamokuName1.Top = 0.036F;
            this.KariKamokuName1.Width = 0.7879347F;
            // 
            // DenpyoNumber
            // 
            this.DenpyoNumber.CanGrow = false;
            this.DenpyoNumber.Height = 0.16F;
            this.DenpyoNumber.Left = -0.0007868605F;
            this.DenpyoNumber.Name = "DenpyoNumber";
            this.DenpyoNumber.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; vertical-align: middle" +
    "; ddo-char-set: 1";
            this.DenpyoNumber.Text = "XXXXXX";
            this.DenpyoNumber.Top = 0.0363878F;
            this.DenpyoNumber.Width = 0.4133858F;
            // 
            // Tekiyo
            // 
            this.Tekiyo.CanGrow = false;
            this.Tekiyo.Height = 0.295F;
            this.Tekiyo.Left = 4.691732F;
            this.Tekiyo.Name = "Tekiyo";
            this.Tekiyo.Style = "font-size: 9pt; text-align: left; vertical-align: top; white-space: nowrap";
            this.Tekiyo.Text = "摘要３４５６７８９０１２３４５６７８\r\n摘要３４５６７８９０１２３４５６７８";
            this.Tekiyo.Top = 0.05F;
            this.Tekiyo.Width = 2.308268F;
            // 
            // KariKamokuCode
            // 
            this.KariKamokuCode.CanGrow = false;
            this.KariKamokuCode.Height = 0.16F;
            this.KariKamokuCode.Left = 0.8233263F;
            this.KariKamokuCode.Name = "KariKamokuCode";
            this.KariKamokuCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" +
    " ddo-char-set: 1";
            this.KariKamokuCode.Text = "XXXX";
            this.KariKamokuCode.Top = 0.0363878F;
            this.KariKamokuCode.Width = 0.2952756F;
            // 
            // KashiKamokuCode
            // 
            this.KashiKamokuCode.CanGrow = false;
            this.KashiKamokuCode.Height = 0.16F;
            this.KashiKamokuCode.Left = 2.20534F;
            this.KashiKamokuCode.Name = "KashiKamokuCode";
            this.KashiKamokuCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" +
    " ddo-char-set: 1";
            this.KashiKamokuCode.Text = "XXXX";
            this.KashiKamokuCode.Top = 0.0363878F;
            this.KashiKamokuCode.Width = 0.2952756F;
            // 
            // DenpyoDate
            // 
            this.DenpyoDate.CanGrow = false;
            this.DenpyoDate.Height = 0.16F;
            this.DenpyoDate.Left = 0.4407974F;
            this.DenpyoDate.Name = "DenpyoDate";
            this.DenpyoDate.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: center; vertical-align: middl" +
    "e; ddo-char-set: 1";
            this.DenpyoDate.Text = "XX/XX";
            this.DenpyoDate.Top = 0.0363878F;
            this.DenpyoDate.Width = 0.3543307F;
            // 
            // Kingaku
            // 
            this.Kingaku.CanGrow = false;
            this.Kingaku.Height = 0.16F;
            this.Kingaku.Left = 3.647638F;
            this.Kingaku.Name = "Kingaku";
            this.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat");
            this.Kingaku.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" +
    "do-char-set: 1";
            this.Kingaku.Text = "△12,345,678,901";
            this.Kingaku.Top = 0.03622048F;
            this.Kingaku.Width = 1.024F;
            // 
            // KashiKamokuName
            // 
            this.KashiKamokuName.CanGrow = false;
            this.KashiKamokuName.Height = 0.16F;
            this.KashiKamokuName.Left = 2.515953F;
            this.KashiKamokuName.Name = "KashiKamokuName";
            this.KashiKamokuName.Style = "font-size: 9pt; text-align: left; vertical-align: middle";
            this.KashiKamokuName.Text = "ＸＸＸＸＸＸＸＸ";
            this.KashiKamokuName.Top = 0.0363878F;
            this.KashiKamokuName.Width = 1.037935F;
            // 
            // KariKamokuName
            // 
            this.KariKamokuName.CanGrow = false;
            this.KariKamokuName.Height = 0.16F;
            this.KariKamokuName.Left = 1.134F;
            this.KariKamokuName.Name = "KariKamokuName";
            this.KariKamokuName.Style = "font-size: 9pt; text-align: left; vertical-align: middle";
            this.KariKamokuName.Text = "ＸＸＸＸＸＸＸＸ";
            this.KariKamokuName.Top = 0.0363878F;
            this.KariKamokuName.Width = 1.037935F;
            // 
            // lblSiharaiMeisyou
            // 
            this.lblSiharaiMeisyou.Height = 0.1968504F;
            this.lblSiharaiMeisyou.HyperLink = null;
            this.lblSiharaiMeisyou.Left = 0.8545763F;
            this.lblSiharaiMeisyou.Name = "lblSiharaiMeisyou";
            this.lblSiharaiMeisyou.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle";
            this.lblSiharaiMeisyou.Text = "支払先　名称";
            this.lblSiharaiMeisyou.Top = 0.5593011F;
            this.lblSiharaiMeisyou.Width = 0.8267722F;
            // 
            // lblSiharaiJyusyo
            // 
            this.lblSiharaiJyusyo.Height = 0.1968504F;
            this.lblSiharaiJyusyo.HyperLink = null;
            this.lblSiharaiJyusyo.Left = 0.8545763F;
            this.lblSiharaiJyusyo.Name = "lblSiharaiJyusyo";
            this.lblSiharaiJyusyo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle";
            this.lblSiharaiJyusyo.Text = "　　　　住所";
            this.lblSiharaiJyusyo.Top = 0.8724507F;
            this.lblSiharaiJyusyo.Width = 0.8267722F;
            // 
            // Line4
            // 
            this.Line4.Height = 0F;
            this.Line4.Left = 1.671F;
            this.Line4.LineWeight = 1F;
            this.Line4.Name = "Line4";
            this.Line4.Top = 0.7561514F;
            this.Line4.Width = 5.329F;
            this.Line4.X1 = 1.671F;
            this.Line4.X2 = 7F;
            this.Line4.Y1 = 0.7561514F;
            this.Line4.Y2 = 0.7561514F;
            // 
            // Line5
            // 
            this.Line5.Height = 0F;
            this.Line5.Left = 1.671F;
            this.Line5.LineWeight = 1F;
            this.Line5.Name = "Line5";
            this.Line5.Top = 1.069301F;
            this.Line5.Width = 5.329F;
            this.Line5.X1 = 1.671F;
            this.Line5.X2 = 7F;
            this.Line5.Y1 = 1.069301F;
            this.Line5.Y2 = 1.069301F;
            // 
            // Line7
            // 
            this.Line7.Height = 0F;
            this.Line7.Left = 3F;
            this.Line7.LineWeight = 1F;
            this.Line7.Name = "Line7";
            this.Line7.Top = 1.695601F;
            this.Line7.Width = 4F;
            this.Line7.X1 = 3F;
            this.Line7.X2 = 7F;
            this.Line7.Y1 = 1.695601F;
            this.Line7.Y2 = 1.695601F;
            // 
            // Line8
            // 
            this.Line8.Height = 0F;
            this.Line8.Left = 3F;
            this.Line8.LineWeight = 1F;
            this.Line8.Name = "Line8";
            this.Line8.Top = 2.008751F;
            this.Line8.Width = 4F;
            this.Line8.X1 = 3F;
            this.Line8.X2 = 7F;
            this.Line8.Y1 = 2.008751F;
            this.Line8.Y2 = 2.008751F;
            // 
            // Line9
            // 
            this.Line9.Height = 0F;
            this.Line9.Left = 3F;
            this.Line9.LineWeight = 1F;
            this.Line9.Name = "Line9";
            this.Line9.Top = 2.321901F;
            this.Line9.Width = 4F;
            this.Line9.X1 = 3F;
            this.Line9.X2 = 7F;
            this.Line9.Y1 = 2.321901F;
            this.Line9.Y2 = 2.321901F;
            // 
            // lblRiyuu
            // 
            this.lblRiyuu.Height = 0.1968504F;
            this.lblRiyuu.HyperLink = null;
            this.lblRiyuu.Left = 2.311271F;
            this.lblRiyuu.Name = "lblRiyuu";
            this.lblRiyuu.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle";
            this.lblRiyuu.Text = "支払の理由";
            this.lblRiyuu.Top = 1.49875F;
            this.lblRiyuu.Width = 0.688977F;
            // 
            // lblTel
            // 
            this.lblTel.Height = 0.1968504F;
            this.lblTel.HyperLink = null;
            this.lblTel.Left = 4.736591F;
            this.lblTel.Name = "lblTel";
            this.lblTel.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle";
            this.lblTel.Text = "TEL";
            this.lblTel.Top = 1.185601F;
            this.lblTel.Width = 0.2362205F;
            // 
            // Line6
            // 
            this.Line6.Height = 0F;
            this.Line6.Left = 1.671F;
            this.Line6.LineWeight = 1F;
            this.Line6.Name = "Line6";
            this.Line6.Top = 1.382451F;
            this.Line6.Width = 5.329F;
            this.Line6.X1 = 1.671F;
            this.Line6.X2 = 7F;
            this.Line6.Y1 = 1.382451F;
            this.Line6.Y2 = 1.382451F;
            // 
            // lblFumei
            // 
            this.lblFumei.Height = 0.2755906F;
            this.lblFumei.HyperLink = null;
            this.lblFumei.Left = 3.132874F;
            this.lblFumei.Name = "lblFumei";
            this.lblFumei.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; text-align: center; vertical-align: mi" +
    "ddle";
            this.lblFumei.Text = "不　   明";
            this.lblFumei.Top = 0.7758368F;
            this.lblFumei.Width = 0.9842521F;
            // 
            // KariHojoCode
            // 
            this.KariHojoCode.CanGrow = false;
            this.KariHojoCode.Height = 0.16F;
            this.KariHojoCode.Left = 0.8233263F;
            this.KariHojoCode.Name = "KariHojoCode";
            this.KariHojoCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" +
    " ddo-char-set: 1";
            this.KariHojoCode.Text = "XXXX";
            this.KariHojoCode.Top = 0.1580955F;
            this.KariHojoCode.Width = 0.2952756F;
            // 
            // KashiHojoCode
            // 
            this.KashiHojoCode.CanGrow = false;
            this.KashiHojoCode.Height = 0.16F;
            this.KashiHojoCode.Left = 2.20534F;
            this.KashiHojoCode.Name = "KashiHojoCode";
            this.KashiHojoCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" +
    " ddo-char-set: 1";
            this.KashiHojoCode.Text = "XXXX";
            this.KashiHojoCode.Top = 0.1580955F;
            this.KashiHojoCode.Width = 0.2952756F;
            // 
            // KashiHojoName
            // 
            this.KashiHojoName.CanGrow = false;
            this.KashiHojoName.Height = 0.16F;
            this.KashiHojoName.Left = 2.515953F;
            this.KashiHojoName.Name = "KashiHojoName";
            this.KashiHojoName.Style = "font-size: 9pt; text-align: left; vertical-align: middle";
            this.KashiHojoName.Text = "ＸＸＸＸＸＸＸＸ";
            this.KashiHojoName.Top = 0.1580955F;
            this.KashiHojoName.Width = 1.037935F;
            // 
            // KariHojoName
            // 
            this.KariHojoName.CanGrow = false;
            this.KariHojoName.Height = 0.16F;
            this.KariHojoName.Left = 1.134F;
            this.KariHojoName.Name = "KariHojoName";
            this.KariHojoName.Style = "font-size: 9pt; text-align: left; vertical-align: middle";
            this.KariHojoName.Text = "ＸＸＸＸＸＸＸＸ";
            this.KariHojoName.Top = 0.1580955F;
            this.KariHojoName.Width = 1.037935F;
            // 
            // KariBumonCode
            // 
            this.KariBumonCode.CanGrow = false;
            this.KariBumonCode.Height = 0.16F;
            this.KariBumonCode.Left = 1.939159F;
            this.KariBumonCode.Name = "KariBumonCode";
            this.KariBumonCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" +
    " ddo-char-set: 1";
            this.KariBumonCode.Text = "XXXX";
            this.KariBumonCode.Top = 0.0363878F;
            this.KariBumonCode.Width = 0.2952756F;
            // 
            // KashiKamokuName1
            // 
            this.KashiKamokuName1.CanGrow = false;
            this.KashiKamokuName1.Height = 0.16F;
            this.KashiKamokuName1.Left = 2.515953F;
            this.KashiKamokuName1.Name = "KashiKamokuName1";
            this.KashiKamokuName1.Style = "font-size: 9pt; text-align: left; vertical-align: middle";
            this.KashiKamokuName1.Text = "ＸＸＸＸＸＸ";
            this.KashiKamokuName1.Top = 0.0363878F;
            this.KashiKamokuName1.Width = 0.7879347F;
            // 
            // KashiBumonCode
            // 
            this.KashiBumonCode.CanGrow = false;
            this.KashiBumonCode.Height = 0.16F;
            this.KashiBumonCode.Left = 3.352362F;
            this.KashiBumonCode.Name = "KashiBumonCode";
            this.KashiBumonCode.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: left; vertical-align: middle;" +
    " ddo-char-set: 1";
            this.KashiBumonCode.Text = "XXXX";
            this.KashiBumonCode.Top = 0.0363878F;
            this.KashiBumonCode.Width = 0.2952756F;
            // 
            // Shohizeigaku
            // 
            this.Shohizeigaku.CanGrow = false;
            this.Shohizeigaku.Height = 0.16F;
            this.Shohizeigaku.Left = 3.553937F;
            this.Shohizeigaku.Name = "Shohizeigaku";
            this.Shohizeigaku.OutputFormat = resources.GetString("Shohizeigaku.OutputFormat");
            this.Shohizeigaku.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; " +
    "ddo-char-set: 1";
            this.Shohizeigaku.Text = "△12,345,678,901";
            this.Shohizeigaku.Top = 0.1964567F;
            this.Shohizeigaku.Width = 1.117701F;
            // 
            // InvoceAddName
            // 
            this.InvoceAddName.CanGrow = false;
            this.InvoceAddName.Height = 0.1594489F;
            this.InvoceAddName.Left = 3.922048F;
            this.InvoceAddName.Name = "InvoceAddName";
            this.InvoceAddName.Style = "font-size: 9pt; text-align: right; vertical-align: top; white-space: nowrap";
            this.InvoceAddName.Text = "帳簿のみ保存の特例";
            this.InvoceAddName.Top = 0.4F;
            this.InvoceAddName.Width = 3.077952F;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] {
            this.lblTitle1,
            this.KomonsakiID,
            this.KomonsakiName,
            this.Page,
            this.lblPage,
            this.Line,
            this.lblDenpyouCode,
            this.lblKariKamoku,
            this.lblKingaku,
            this.lblVersion_1_0_20,
            this.Line2,
            this.Line3,
            this.lblKasiKamoku,
            this.lblTekiyou,
            this.lblHi,
            this.lblNen,
            this.TeishutsuGengo,
            this.TeishutsuTsuki,
            this.TeishutsuNen,
            this.lblTuki,
            this.Line1});
            this.PageHeader.Height = 1.377778F;
            this.PageHeader.Name = "PageHeader";
            // 
            // lblTitle1
            // 
            this.lblTitle1.Height = 0.2519685F;
            this.lblTitle1.HyperLink = null;
            this.lblTitle1.Left = 2.318897F;
            this.lblTitle1.Name = "lblTitle1";
            this.lblTitle1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle";
            this.lblTitle1.Text = "証　憑　保　存　帳";
            this.lblTitle1.Top = 0.1968504F;
            this.lblTitle1.Width = 2.362205F;
            // 
            // KomonsakiID
            // 
            this.KomonsakiID.CanGrow = false;
            this.KomonsakiID.Height = 0.1968504F;
            this.KomonsakiID.Left = 0F;
            this.KomonsakiID.Name = "KomonsakiID";
            this.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middle" +
    "; ddo-char-set: 1";
            this.KomonsakiID.Text = "XXXXX";
            this.KomonsakiID.Top = 0.7480313F;
            this.KomonsakiID.Width = 0.472441F;
            // 
            // KomonsakiName
            // 
            this.KomonsakiName.CanGrow = false;
            this.KomonsakiName.Height = 0.1968504F;
            this.KomonsakiName.Left = 0.5905511F;
            this.KomonsakiName.Name = "KomonsakiName";
            this.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle";
            this.KomonsakiName.Text = "サンプル株式会社ＸＸＸＸＸＸＸＸＸＸＸＸ";
            this.KomonsakiName.Top = 0.7480313F;
            this.KomonsakiName.Width = 3.542077F;
            // 
            // Page
            // 
            this.Page.CanGrow = false;
            this.Page.Height = 0.1574803F;
            this.Page.Left = 6.310326F;
            this.Page.MultiLine = false;
            this.Page.Name = "Page";
            this.Page.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set: 1" +
    "";
            this.Page.Text = "XXXXXXX";
            this.Page.Top = 0.7874014F;
            this.Page.Width = 0.5122621F;
            // 
            // lblPage
            // 
            this.lblPage.Height = 0.1574803F;
            this.lblPage.HyperLink = null;
            this.lblPage.Left = 6.82259F;
            this.lblPage.Name = "lblPage";
            this.lblPage.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle";
            this.lblPage.Text = "頁";
            this.lblPage.Top = 0.7874014F;
            this.lblPage.Width = 0.1574803F;
            // 
            // Line
            // 
            this.Line.Height = 0F;
            this.Line.Left = 0F;
            this.Line.LineWeight = 2F;
            this.Line.Name = "Line";
            this.Line.Top = 1.299212F;
            this.Line.Width = 7F;
            this.Line.X1 = 0F;
            this.Line.X2 = 7F;
            this.Line.Y1 = 1.299212F;
            this.Line.Y2 = 1.299212F;
            // 
            // lblDenpyouCode
            // 
            this.lblDenpyouCode.Height = 0.3149606F;
            this.lblDenpyouCode.HyperLink = null;
            this.lblDenpyouCode.Left = 0.04842574F;
            this.lblDenpyouCode.Name = "lblDenpyouCode";
            this.lblDenpyouCode.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" +
    "e";
            this.lblDenpyouCode.Text = "伝票番号";
            this.lblDenpyouCode.Top = 0.9629917F;
            this.lblDenpyouCode.Width = 0.3149606F;
            // 
            // lblKariKamoku
            // 
            this.lblKariKamoku.Height = 0.1968504F;
            this.lblKariKamoku.HyperLink = null;
            this.lblKariKamoku.Left = 1.024565F;
            this.lblKariKamoku.Name = "lblKariKamoku";
            this.lblKariKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mi" +
    "ddle";
            this.lblKariKamoku.Text = "借  方  科  目";
            this.lblKariKamoku.Top = 1.022047F;
            this.lblKariKamoku.Width = 0.9842521F;
            // 
            // lblKingaku
            // 
            this.lblKingaku.Height = 0.2007874F;
            this.lblKingaku.HyperLink = null;
            this.lblKingaku.Left = 3.812974F;
            this.lblKingaku.Name = "lblKingaku";
            this.lblKingaku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" +
    "dle";
            this.lblKingaku.Text = "金  　額";
            this.lblKingaku.Top = 1.022047F;
            this.lblKingaku.Width = 0.5905511F;
            // 
            // lblVersion_1_0_20
            // 
            this.lblVersion_1_0_20.Height = 0.2F;
            this.lblVersion_1_0_20.HyperLink = null;
            this.lblVersion_1_0_20.Left = 0F;
            this.lblVersion_1_0_20.Name = "lblVersion_1_0_20";
            this.lblVersion_1_0_20.Style = "";
            this.lblVersion_1_0_20.Text = "Label";
            this.lblVersion_1_0_20.Top = 0F;
            this.lblVersion_1_0_20.Visible = false;
            this.lblVersion_1_0_20.Width = 0.2F;
            // 
            // Line2
            // 
            this.Line2.Height = 0F;
            this.Line2.Left = 2.161417F;
            this.Line2.LineWeight = 1F;
            this.Line2.Name = "Line2";
            this.Line2.Top = 0.492126F;
            this.Line2.Width = 2.677166F;
            this.Line2.X1 = 2.161417F;
            this.Line2.X2 = 4.838583F;
            this.Line2.Y1 = 0.492126F;
            this.Line2.Y2 = 0.492126F;
            // 
            // Line3
            // 
            this.Line3.Height = 0F;
            this.Line3.Left = 2.161417F;
            this.Line3.LineWeight = 1F;
            this.Line3.Name = "Line3";
            this.Line3.Top = 0.52F;
            this.Line3.Width = 2.677166F;
            this.Line3.X1 = 2.161417F;
            this.Line3.X2 = 4.838583F;
            this.Line3.Y1 = 0.52F;
            this.Line3.Y2 = 0.52F;
            // 
            // lblKasiKamoku
            // 
            this.lblKasiKamoku.Height = 0.1968504F;
            this.lblKasiKamoku.HyperLink = null;
            this.lblKasiKamoku.Left = 2.406578F;
            this.lblKasiKamoku.Name = "lblKasiKamoku";
            this.lblKasiKamoku.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" +
    "dle";
            this.lblKasiKamoku.Text = "貸  方  科  目";
            this.lblKasiKamoku.Top = 1.022047F;
            this.lblKasiKamoku.Width = 0.9842521F;
            // 
            // lblTekiyou
            // 
            this.lblTekiyou.Height = 0.2007874F;
            this.lblTekiyou.HyperLink = null;
            this.lblTekiyou.Left = 5.536884F;
            this.lblTekiyou.Name = "lblTekiyou";
            this.lblTekiyou.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" +
    "dle";
            this.lblTekiyou.Text = "摘  　要";
            this.lblTekiyou.Top = 1.023622F;
            this.lblTekiyou.Width = 0.5905511F;
            // 
            // lblHi
            // 
            this.lblHi.Height = 0.1968504F;
            this.lblHi.HyperLink = null;
            this.lblHi.Left = 0.4604825F;
            this.lblHi.Name = "lblHi";
            this.lblHi.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: middl" +
    "e";
            this.lblHi.Text = "日付";
            this.lblHi.Top = 1.023622F;
            this.lblHi.Width = 0.3149606F;
            // 
            // lblNen
            // 
            this.lblNen.Height = 0.1574803F;
            this.lblNen.HyperLink = null;
            this.lblNen.Left = 5.679702F;
            this.lblNen.Name = "lblNen";
            this.lblNen.Style = "font-size: 9pt";
            this.lblNen.Text = "年";
            this.lblNen.Top = 0.7874014F;
            this.lblNen.Width = 0.1574803F;
            // 
            // TeishutsuGengo
            // 
            this.TeishutsuGengo.CanGrow = false;
            this.TeishutsuGengo.Height = 0.1574803F;
            this.TeishutsuGengo.Left = 5.213706F;
            this.TeishutsuGengo.Name = "TeishutsuGengo";
            this.TeishutsuGengo.Style = "font-size: 9pt; text-align: center";
            this.TeishutsuGengo.Text = "平成";
            this.TeishutsuGengo.Top = 0.7874014F;
            this.TeishutsuGengo.Width = 0.2948819F;
            // 
            // TeishutsuTsuki
            // 
            this.TeishutsuTsuki.CanGrow = false;
            this.TeishutsuTsuki.Height = 0.1574803F;
            this.TeishutsuTsuki.Left = 5.844F;
            this.TeishutsuTsuki.Name = "TeishutsuTsuki";
            this.TeishutsuTsuki.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; ddo-char-set: 1";
            this.TeishutsuTsuki.Text = "XX";
            this.TeishutsuTsuki.Top = 0.7874014F;
            this.TeishutsuTsuki.Width = 0.1574803F;
            // 
            // TeishutsuNen
            // 
            this.TeishutsuNen.CanGrow = false;
            this.TeishutsuNen.Height = 0.1574803F;
            this.TeishutsuNen.Left = 5.515406F;
            this.TeishutsuNen.Name = "TeishutsuNen";
            this.TeishutsuNen.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; ddo-char-set: 1";
            this.TeishutsuNen.Text = "XX";
            this.TeishutsuNen.Top = 0.7874014F;
            this.TeishutsuNen.Width = 0.1574803F;
            // 
            // lblTuki
            // 
            this.lblTuki.Height = 0.1574803F;
            this.lblTuki.HyperLink = null;
            this.lblTuki.Left = 6.008297F;
            this.lblTuki.Name = "lblTuki";
            this.lblTuki.Style = "font-size: 9pt";
            this.lblTuki.Text = "月分";
            this.lblTuki.Top = 0.7874014F;
            this.lblTuki.Width = 0.3149606F;
            // 
            // Line1
            // 
            this.Line1.Height = 0F;
            this.Line1.Left = 0F;
            this.Line1.LineWeight = 2F;
            this.Line1.Name = "Line1";
            this.Line1.Top = 0.944882F;
            this.Line1.Width = 7F;
            this.Line1.X1 = 0F;
            this.Line1.X2 = 7F;
            this.Line1.Y1 = 0.944882F;
            this.Line1.Y2 = 0.944882F;
            // 
            // PageFooter
            // 
            this.PageFooter.Height = 0.2F;
            this.PageFooter.Name = "PageFooter";
            // 
            // ZaiShShohyoHozonchoOutputEdit
            // 
            this.MasterReport = false;
            this.PageSettings.DefaultPaperSize = false;
            this.PageSettings.Margins.Bottom = 0.6F;
            this.PageSettings.Margins.Left = 0.7208334F;
            this.PageSettings.Margins.Right = 0.3F;
            this.PageSettings.Margins.Top = 0.6F;
            this.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait;
            this.PageSettings.PaperHeight = 11.69291F;
            this.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4;
            this.PageSettings.PaperWidth = 8.268056F;
            this.PrintWidth = 7F;
            this.Script = resources.GetString("$this.Script");
            this.Sections.Add(this.PageHeader);
            this.Sections.Add(this.Detail);
            this.Sections.Add(this.PageFooter);
            this.StyleSheet.Add(new DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"));
            this.StyleSheet.Add(new DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " +
                        "bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"));
            this.StyleSheet.Add(new DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt;" +
                        " font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"));
            this.StyleSheet.Add(new DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " +
                        "bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"));
            ((System.ComponentModel.ISupportInitialize)(this.KariKamokuName1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DenpyoNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Tekiyo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariKamokuCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiKamokuCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DenpyoDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Kingaku)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiKamokuName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariKamokuName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblSiharaiMeisyou)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblSiharaiJyusyo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblRiyuu)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTel)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblFumei)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariHojoCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiHojoCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiHojoName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariHojoName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KariBumonCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiKamokuName1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KashiBumonCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Shohizeigaku)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.InvoceAddName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTitle1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KomonsakiID)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.KomonsakiName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Page)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblPage)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblDenpyouCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblKariKamoku)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblKingaku)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblVersion_1_0_20)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblKasiKamoku)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTekiyou)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblHi)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblNen)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.TeishutsuGengo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.TeishutsuTsuki)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.TeishutsuNen)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblTuki)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }

        /// <summary>
        /// Reads everything it needs from OutputInfo.Customize before any section formats. Table 0
        /// of ShohyoHozonchoOutputDs must have at least one row, because row 0 is read here
        /// unconditionally.
        /// </summary>
        private void ZaiShShohyoHozonchoOutputEdit_ReportStart(object sender, EventArgs e)
        {
            // The cast throws if Customize holds another type. Every later handler reads its data
            // through this field.
            customInfo = (ZaiShShohyoHozonchoOutputResultData)OutputInfo.Customize;
            // Detail_Format does not use bound fields. It reads this same table by its own
            // dataRowCount index, one row per band.
            this.DataSource = customInfo.ShohyoHozonchoOutputDs.Tables[0];
            // This check compares the string exactly, while Detail_Format converts DetailNumber to
            // an integer to choose its branch.
            if (customInfo.DetailNumber.Equals("1")) {
                // DetailNumber "1" puts two entries on a page, so the detail band is set to half
                // the printable height. Printable height is paper minus top and bottom margins
                // minus header and footer: 11.69 - 0.6 - 0.6 - 1.378 - 0.2 = 8.915, halved to 4.46
                // and rounded down to 4. The value is in inches and replaces the designed 2.92.
                this.Detail.Height = System.Convert.ToInt32(Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(decimal.Divide(new decimal(PageSettings.PaperHeight - PageSettings.Margins.Top - PageSettings.Margins.Bottom - PageHeader.Height - PageFooter.Height), new decimal(2F)), 0));
            }
            // If row 0 has no month, tsuki and tsukiMemory stay 0. The first header then sees a
            // month change and starts at page 1 instead of StartNumber.
            if (customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[0]["OutputTsuki"] != System.DBNull.Value) {
                // ToInteger also accepts numeric strings, so a stored "04" becomes 4.
                tsuki = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[0]["OutputTsuki"]);
                // Starting tsukiMemory at row 0's month lets the first header keep startNumber
                // instead of treating its month as new.
                tsukiMemory = tsuki;
            }
            // startNumber is used only until the first month change. The header then overwrites it
            // with 1.
            startNumber = customInfo.StartNumber;
            // Example: StartNumber 5 with row 0 in month 4 gives tsuki 4, tsukiMemory 4 and pageNo
            // 5. The first header then prints 5 and leaves pageNo at 6.
            pageNo = startNumber;

            //JustifyFieldの初期化
            if ((this.JustifyFieldCount == 0))
            {
                // These values set up justification of the six name fields set through JustifyFull
                // at the end of Detail_Format. The guard keeps a second ReportStart from
                // re-initialising them.
                this.JustifyFieldCount = 6;
                this.JustifyLength = 16;
                // Called after the count and length are set. It passes the Detail band, whose name
                // boxes JustifyFull adjusts on each row.
                this.JustifyFieldInit(Detail);
            }
            // An output style of "2" forces tax amounts on and "1" forces them off. Any other
            // value falls back to the base class setting.
            if ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(customInfo.OutputStyleDs.M_ZaiOutputStyle[0].HozonchoZeigakuGedanOutputKbn, "2", false) == 0))
                isZeigakuOutput = true;
            else if ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(customInfo.OutputStyleDs.M_ZaiOutputStyle[0].HozonchoZeigakuGedanOutputKbn, "1", false) == 0))
                isZeigakuOutput = false;
            else
                isZeigakuOutput = base.IsShohizeigakuOutput;
        }

        /// <summary>
        /// Runs once per page, after at least one Detail row has been formatted. dataRowCount
        /// already points past the last formatted row, so the header reads the row before it
        /// (dataRowCount - 1); on the very first page nothing has been formatted yet and row 0 is
        /// used. Page numbering and the year/month shown therefore follow the row that triggered
        /// this page.
        /// </summary>
        private void PageHeader_Format(object sender, EventArgs e)
        {
            // headRowNo is recomputed on every page and must stay a valid row index. With an empty
            // table, Rows[0] throws here and also in ReportStart.
            headRowNo = dataRowCount;
            // Example: after rows 0 to 2 are formatted, dataRowCount is 3 and headRowNo becomes 2,
            // the row that started the new page.
            if (!(dataRowCount == 0))
            {
                headRowNo -= 1;
            }

            // The client ID and name come from the session context, not from the data, so they are
            // the same on every page.
            KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID;
            KomonsakiName.Value = UserContext.Komonsaki.Name;
            // The era name is shown as stored; the year passes through NInt and ReplaceGannen, and
            // the month is shown raw.
            TeishutsuGengo.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[headRowNo]["OutputGengo"]);
            TeishutsuNen.Value = ReplaceGannen(NullReplace.NInt(RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[headRowNo]["OutputNen"])));
            TeishutsuTsuki.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[headRowNo]["OutputTsuki"]);

            // A change of OutputTsuki restarts numbering at 1 for the new month, not at
            // customInfo.StartNumber. Example: StartNumber 5 gives pages 5, 6, 7 for the first
            // month, then 1, 2, ... for the next month.
            object outputTsuki = customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[headRowNo]["OutputTsuki"];
            // An empty month counts as -1 here, so the first header of one is a month change and its next pages are not.
            int outputTsukiNo = outputTsuki == System.DBNull.Value ? -1 : Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(outputTsuki);
            // This compares against the previous header's month, not against tsuki, which
            // Detail_Format keeps for its own page breaks.
            if (tsukiMemory != outputTsukiNo)
            {
                // startNumber itself is overwritten, so later resets of pageNo in Detail_Format
                // also use 1.
                startNumber = 1;
                Page.Value = startNumber;
                pageNo = startNumber;
                // Remembered so that later pages of the same month take the else branch.
                tsukiMemory = outputTsukiNo;
            }
            else
            {
                // Same month, so the running counter is printed. Continuing the example, the
                // second page of month 4 prints 6 and leaves pageNo at 7.
                Page.Value = pageNo;
            }
            // pageNo always holds the number the next header will print. Detail_Format resets it
            // to startNumber on a month change; by then startNumber is 1 after the first month
            // change.
            pageNo += 1;
        }
        #endregion

        // 明細
        private void Detail_Format(object sender, EventArgs e)
        {
            // The base-class handling runs before any field of this row is set.
            base.DetailFormat(RuntimeHelpers.GetObjectValue(sender), e);

            // DetailNumber 0 puts one entry per page. Every row forces a new page, so only the
            // month counter and page number need resetting.
            if (Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(customInfo.DetailNumber) == 0)
            {
                //P無し印刷
                if ((((NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]) != tsuki)))) {
                    //月が変わった場合
                    tsuki = NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]);
                    //カウンタを戻す
                    pageNo = startNumber;
                }
                // Set on every row. The first row gets a page break before it too, which the
                // engine normally ignores at the start of a report.
                Detail.NewPage = NewPage.Before;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(customInfo.DetailNumber) == 1)
            {
                //P有
                if (((dataRowCountMonth % 2 == 0) && !(dataRowCountMonth == 0)) || ((NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]) != tsuki)))
                {
                    //カウント数が偶数かつ初回でなかったら改ページする
                    //月が変わったときも改ページ
                    Detail.NewPage = NewPage.Before;
                    // dataRowCountMonth is reset here, before the increment at the end of this
                    // method, so the first row of a month counts as 1.
                    if ((NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]) != tsuki))
                    {
                        //月が変われば月の値を更新する
                        dataRowCountMonth = 0;
                        // Example with DetailNumber 1 and months 4, 4, 4, 5: rows 0 and 1 get no
                        // break, row 2 breaks because its count is 2, and row 3 breaks on the
                        // month change and restarts the count. Each page therefore holds at most
                        // two rows, all of one month.
                        tsuki = NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]);
                        //カウンタを戻す
                        pageNo = startNumber;
                    }
                }
                else
                {
                    // The break must be cleared explicitly, because NewPage keeps the value set
                    // for the previous row.
                    Detail.NewPage = NewPage.None;
                }
            }
            else if (Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(customInfo.DetailNumber) == 2)
            {
                //P有(３つ記入欄を設けている)
                if (((dataRowCountMonth % 3 == 0) && !(dataRowCountMonth == 0)) || ((NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]) != tsuki)))
                {
                    //カウント数が3の倍数かつ初回でなかったら改ページする
                    //月が変わったときも改ページ
                    Detail.NewPage = NewPage.Before;
                    // The same rule with groups of three: counts 3, 6 and so on break, and a new
                    // month breaks and restarts the count.
                    if ((NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]) != tsuki))
                    {
                        //月が変われば月の値を更新する
                        tsuki = NullReplace.NInt(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["OutputTsuki"]);
                        //カウンタを戻す
                        dataRowCountMonth = 0;
                        // pageNo is reset here as well, but the printed number is decided by
                        // PageHeader_Format's own month check. That check sets pageNo again when
                        // it sees the new month.
                        pageNo = startNumber;
                    }
                }
                else
                {
                    // Cleared for rows that neither complete a group of three nor change the
                    // month.
                    Detail.NewPage = NewPage.None;
                }
            }

            DenpyoNumber.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["DenpyoNumber"]);
            DenpyoDate.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["DenpyoDate"]);
            KariKamokuCode.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KariKamokuCode"]);
            // When a debit department code is present, the name moves to the narrower
            // KariKamokuName1 (0.79 wide) so it does not overlap KariBumonCode. The other box is
            // blanked so no text from the previous row remains.
            if (customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KariBumonCode"].ToString().Equals(""))
            {
                // DBNull.ToString() returns an empty string, so a null department code also takes
                // this wide-box path.
                KariKamokuName.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KariHyojiName"]);
                KariKamokuName1.Value = "";
            }
            else
            {
                KariKamokuName.Value = "";
                // The narrow box ends at 1.134 + 0.788 = 1.922, just before KariBumonCode starts
                // at 1.939.
                KariKamokuName1.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KariHyojiName"]);
            }
            KariBumonCode.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KariBumonCode"]);
            KashiKamokuCode.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KashiKamokuCode"]);
            // Same split for the credit side around KashiBumonCode.
            if (customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KashiBumonCode"].ToString().Equals(""))
            {
                KashiKamokuName.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KashiHyojiName"]);
                KashiKamokuName1.Value = "";
            }
            else
            {
                KashiKamokuName.Value = "";
                // On the credit side, the narrow box ends at 2.516 + 0.788 = 3.304, before
                // KashiBumonCode at 3.352.
                KashiKamokuName1.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KashiHyojiName"]);
            }
            KashiBumonCode.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KashiBumonCode"]);
            // The sub-account code and name sit on the band's second line (top 0.158), under the
            // account code and name. They are filled whatever the department codes hold.
            KariHojoCode.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KariHojoCode"]);
            KariHojoName.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KariHojoHyojiName"]);
            KashiHojoCode.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KashiHojoCode"]);
            KashiHojoName.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["KashiHojoHyojiName"]);
            // The format is set again on every row, before the value, using "#,##0" passed through
            // GetOutputFormat.
            this.Kingaku.OutputFormat = this.GetOutputFormat("#,##0");
            this.Kingaku.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["Kingaku"]);

            // The tax amount is shown in parentheses only when present and enabled. Otherwise the
            // value is set to null, so no amount from the previous row is left in the box.
            if (customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["Shohizeigaku"] != System.DBNull.Value && isZeigakuOutput)
            {
                // The format is set only when a value is shown. In the else branch an earlier
                // row's format stays, but the value is null.
                this.Shohizeigaku.OutputFormat = this.GetOutputFormat("(#,##0)");
                this.Shohizeigaku.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["Shohizeigaku"]);
            }
            else
            {
                this.Shohizeigaku.Value = null;
            }

            //'摘要
            string[] Tekiyo2 = Strings.StringDivide(NullReplace.NStr(RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["Tekiyo"])), 2, 36);
            // The description is split into at most two lines of width 36. A line break is added
            // only when there is a second part, so a short description stays one line.
            if ((Tekiyo2[1].Equals(System.String.Empty)))
            {
                // StringDivide must return at least two elements, because element [1] is read
                // before either branch.
                this.Tekiyo.Text = Tekiyo2[0];
            }
            else
            {
                // Tekiyo has CanGrow false, so the band keeps its designed height whatever the
                // joined text holds.
                this.Tekiyo.Text = Tekiyo2[0] + "\r\n" + Tekiyo2[1];
            }

            //'摘要にある全角スペースを半角スペースに変換する
            this.Tekiyo.Text = ConvertSpaceFullToHalf(this.Tekiyo.Text);

            //'支払先及び支払の理由を表示するか判断
            if (customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["SeikyuKbn"].ToString().Equals("0") || customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["ControlKbn"].ToString().Equals("1"))
            {
                // These ten controls form the payee and reason block. Each is switched in both
                // branches, so a state left by the previous row never persists. The block shows
                // when SeikyuKbn is "0" or ControlKbn is "1".
                this.lblSiharaiMeisyou.Visible = true;
                this.Line4.Visible = true;
                this.lblSiharaiJyusyo.Visible = true;
                this.Line5.Visible = true;
                this.Line6.Visible = true;
                this.lblTel.Visible = true;
                this.lblRiyuu.Visible = true;
                this.Line7.Visible = true;
                this.Line8.Visible = true;
                this.Line9.Visible = true;
            }
            else
            {
                this.lblSiharaiMeisyou.Visible = false;
                this.Line4.Visible = false;
                this.lblSiharaiJyusyo.Visible = false;
                this.Line5.Visible = false;
                this.Line6.Visible = false;
                this.lblTel.Visible = false;
                this.lblRiyuu.Visible = false;
                this.Line7.Visible = false;
                this.Line8.Visible = false;
                this.Line9.Visible = false;
            }

            // SeikyuKbn "9" shows the large "不明" label over the payee area.
            if (customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["SeikyuKbn"].ToString().Equals("9"))
            {
                // lblFumei is decided separately from the payee block, so a SeikyuKbn "9" row with
                // ControlKbn "1" shows both.
                this.lblFumei.Visible = true;
            }
            else
            {
                this.lblFumei.Visible = false;
            }

            // Assigned on every row so the previous row's text never carries over.
            this.InvoceAddName.Value = RuntimeHelpers.GetObjectValue(customInfo.ShohyoHozonchoOutputDs.Tables[0].Rows[dataRowCount]["InvoceAddName"]);

            // Both counters advance only after all fields of the current row are read, because
            // every read above uses dataRowCount as the current row index. The header relies on
            // dataRowCount pointing one past the last row.
            dataRowCountMonth += 1;
            dataRowCount += 1;

            //JustifyFieldの設定
            this.JustifyFull(KariKamokuName, true, 5, 0, 0);
            // The justification calls run after the values are assigned, so they act on this row's
            // text.
            this.JustifyFull(KariKamokuName1, true, 5, 0, 0);
            // The six JustifyFull calls match the JustifyFieldCount of 6 set in ReportStart, and
            // each takes the same arguments.
            this.JustifyFull(KashiKamokuName, true, 5, 0, 0);
            this.JustifyFull(KashiKamokuName1, true, 5, 0, 0);
            this.JustifyFull(KariHojoName, true, 5, 0, 0);
            this.JustifyFull(KashiHojoName, true, 5, 0, 0);
        }

        /// <summary>
        /// The next ReportStart reads customInfo again from OutputInfo.Customize.
        /// </summary>
        private void ZaiShShohyoHozonchoOutputEdit_ReportEnd(object sender, EventArgs e)
        {
            // The result data is released when the report ends. A later format event would fail on
            // customInfo.
            customInfo = null;
        }
    }
}
