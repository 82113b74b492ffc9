#pragma warning disable IDE1006 // 命名スタイル

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// 計算書出力（仕入明細）[ZaiShKeisanShiireMeisaiOutputEditSub2] 帳票編集クラス
    /// </summary>
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : Fw.Report.ZaiFwAREditBase
    {
        /// <summary>
        /// 罫線「Line77」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line77
        {
            get { return _Line77; }
            set { _Line77 = value; }
        }

        /// <summary>
        /// 罫線「Line14」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line14
        {
            get { return _Line14; }
            set { _Line14 = value; }
        }

        /// <summary>
        /// 罫線「Line28」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line28
        {
            get { return _Line28; }
            set { _Line28 = value; }
        }

        /// <summary>
        /// 罫線「Line15」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line15
        {
            get { return _Line15; }
            set { _Line15 = value; }
        }

        /// <summary>
        /// グループフッター「GroupFooter5」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter5
        {
            get { return _GroupFooter5; }
            set { _GroupFooter5 = value; }
        }

        /// <summary>
        /// グループヘッダ「GroupHeader6」
        /// </summary>
        internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader6
        {
            get { return _GroupHeader6; }
            set
            {
                System.EventHandler e = new System.EventHandler(GroupHeader6_Format);
                if (_GroupHeader6 != null)
                {
                    _GroupHeader6.Format -= e;
                }
                _GroupHeader6 = value;
                if (_GroupHeader6 != null)
                {
                    _GroupHeader6.Format += e;
                }
            }
        }

        /// <summary>
        /// 罫線「Line32」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line32
        {
            get { return _Line32; }
            set { _Line32 = value; }
        }

        /// <summary>
        /// ラベル「lblTanaoroshiGokei1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshiGokei1
        {
            get { return _lblTanaoroshiGokei1; }
            set { _lblTanaoroshiGokei1 = value; }
        }

        /// <summary>
        /// ラベル「lblTanaoroshiZeikomi1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshiZeikomi1
        {
            get { return _lblTanaoroshiZeikomi1; }
            set { _lblTanaoroshiZeikomi1 = value; }
        }

        /// <summary>
        /// ラベル「lblTanaoroshiShohizei1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshiShohizei1
        {
            get { return _lblTanaoroshiShohizei1; }
            set { _lblTanaoroshiShohizei1 = value; }
        }

        /// <summary>
        /// ラベル「lblTanaoroshi1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshi1
        {
            get { return _lblTanaoroshi1; }
            set { _lblTanaoroshi1 = value; }
        }

        /// <summary>
        /// ラベル「lblTanaoroshi2」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshi2
        {
            get { return _lblTanaoroshi2; }
            set { _lblTanaoroshi2 = value; }
        }

        /// <summary>
        /// ラベル「lblTanaoroshi3」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshi3
        {
            get { return _lblTanaoroshi3; }
            set { _lblTanaoroshi3 = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiZeiritsu1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeiritsu1
        {
            get { return _TanaoroshiZeiritsu1; }
            set { _TanaoroshiZeiritsu1 = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiZeiritsu2」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeiritsu2
        {
            get { return _TanaoroshiZeiritsu2; }
            set { _TanaoroshiZeiritsu2 = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiZeiritsu3」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeiritsu3
        {
            get { return _TanaoroshiZeiritsu3; }
            set { _TanaoroshiZeiritsu3 = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiKazeiZeinuki」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiZeinuki
        {
            get { return _TanaoroshiKazeiZeinuki; }
            set { _TanaoroshiKazeiZeinuki = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiKazeiZeikomi」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiZeikomi
        {
            get { return _TanaoroshiKazeiZeikomi; }
            set { _TanaoroshiKazeiZeikomi = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiKazeiShohizei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiShohizei
        {
            get { return _TanaoroshiKazeiShohizei; }
            set { _TanaoroshiKazeiShohizei = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiKazeiZeikomiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiZeikomiGokei
        {
            get { return _TanaoroshiKazeiZeikomiGokei; }
            set { _TanaoroshiKazeiZeikomiGokei = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiKazeiShohizeiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiShohizeiGokei
        {
            get { return _TanaoroshiKazeiShohizeiGokei; }
            set { _TanaoroshiKazeiShohizeiGokei = value; }
        }

        /// <summary>
        /// 罫線「Line22」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line22
        {
            get { return _Line22; }
            set { _Line22 = value; }
        }

        /// <summary>
        /// 罫線「Line23」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line23
        {
            get { return _Line23; }
            set { _Line23 = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiHikazeiZeinuki」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiZeinuki
        {
            get { return _TanaoroshiHikazeiZeinuki; }
            set { _TanaoroshiHikazeiZeinuki = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiHikazeiZeikomi」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiZeikomi
        {
            get { return _TanaoroshiHikazeiZeikomi; }
            set { _TanaoroshiHikazeiZeikomi = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiHikazeiShohizei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiShohizei
        {
            get { return _TanaoroshiHikazeiShohizei; }
            set { _TanaoroshiHikazeiShohizei = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiHikazeiZeikomiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiZeikomiGokei
        {
            get { return _TanaoroshiHikazeiZeikomiGokei; }
            set { _TanaoroshiHikazeiZeikomiGokei = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiHikazeiShohizeiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiShohizeiGokei
        {
            get { return _TanaoroshiHikazeiShohizeiGokei; }
            set { _TanaoroshiHikazeiShohizeiGokei = value; }
        }

        /// <summary>
        /// 罫線「Line24」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line24
        {
            get { return _Line24; }
            set { _Line24 = value; }
        }

        /// <summary>
        /// 罫線「Line25」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line25
        {
            get { return _Line25; }
            set { _Line25 = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiZeinuki」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeinuki
        {
            get { return _TanaoroshiZeinuki; }
            set { _TanaoroshiZeinuki = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiZeikomi」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeikomi
        {
            get { return _TanaoroshiZeikomi; }
            set { _TanaoroshiZeikomi = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiShohizei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiShohizei
        {
            get { return _TanaoroshiShohizei; }
            set { _TanaoroshiShohizei = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiZeikomiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeikomiGokei
        {
            get { return _TanaoroshiZeikomiGokei; }
            set { _TanaoroshiZeikomiGokei = value; }
        }

        /// <summary>
        /// テキストボックス「TanaoroshiShohizeiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiShohizeiGokei
        {
            get { return _TanaoroshiShohizeiGokei; }
            set { _TanaoroshiShohizeiGokei = value; }
        }

        /// <summary>
        /// 罫線「Line26」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line26
        {
            get { return _Line26; }
            set { _Line26 = value; }
        }

        /// <summary>
        /// 罫線「Line27」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line27
        {
            get { return _Line27; }
            set { _Line27 = value; }
        }

        /// <summary>
        /// 罫線「Line30」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line30
        {
            get { return _Line30; }
            set { _Line30 = value; }
        }

        /// <summary>
        /// 罫線「Line31」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line31
        {
            get { return _Line31; }
            set { _Line31 = value; }
        }

        /// <summary>
        /// 罫線「Line78」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line78
        {
            get { return _Line78; }
            set { _Line78 = value; }
        }

        /// <summary>
        /// 罫線「Line79」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line79
        {
            get { return _Line79; }
            set { _Line79 = value; }
        }

        /// <summary>
        /// 罫線「Line80」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line80
        {
            get { return _Line80; }
            set { _Line80 = value; }
        }

        /// <summary>
        /// 罫線「Line81」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line81
        {
            get { return _Line81; }
            set { _Line81 = value; }
        }

        /// <summary>
        /// 罫線「Line82」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line82
        {
            get { return _Line82; }
            set { _Line82 = value; }
        }

        /// <summary>
        /// 罫線「Line83」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line83
        {
            get { return _Line83; }
            set { _Line83 = value; }
        }

        /// <summary>
        /// グループフッター「GroupFooter6」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter6
        {
            get { return _GroupFooter6; }
            set { _GroupFooter6 = value; }
        }

        /// <summary>
        /// グループヘッダ「GroupHeader2_1」
        /// </summary>
        internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_1
        {
            get { return _GroupHeader2_1; }
            set
            {
                System.EventHandler e = new System.EventHandler(GroupHeader2_1_Format);
                if (_GroupHeader2_1 != null)
                {
                    _GroupHeader2_1.Format -= e;
                }
                _GroupHeader2_1 = value;
                if (_GroupHeader2_1 != null)
                {
                    _GroupHeader2_1.Format += e;
                }
            }
        }

        /// <summary>
        /// テキストボックス「Kojo80HikazeiZeinuki」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiZeinuki
        {
            get { return _Kojo80HikazeiZeinuki; }
            set { _Kojo80HikazeiZeinuki = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80HikazeiShohizeiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiShohizeiGokei
        {
            get { return _Kojo80HikazeiShohizeiGokei; }
            set { _Kojo80HikazeiShohizeiGokei = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80HikazeiZeikomiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiZeikomiGokei
        {
            get { return _Kojo80HikazeiZeikomiGokei; }
            set { _Kojo80HikazeiZeikomiGokei = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80HikazeiZeikomi」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiZeikomi
        {
            get { return _Kojo80HikazeiZeikomi; }
            set { _Kojo80HikazeiZeikomi = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80HikazeiShohizei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiShohizei
        {
            get { return _Kojo80HikazeiShohizei; }
            set { _Kojo80HikazeiShohizei = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80Zeinuki」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80Zeinuki
        {
            get { return _Kojo80Zeinuki; }
            set { _Kojo80Zeinuki = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80ShohizeiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80ShohizeiGokei
        {
            get { return _Kojo80ShohizeiGokei; }
            set { _Kojo80ShohizeiGokei = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80ZeikomiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80ZeikomiGokei
        {
            get { return _Kojo80ZeikomiGokei; }
            set { _Kojo80ZeikomiGokei = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80Zeikomi」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80Zeikomi
        {
            get { return _Kojo80Zeikomi; }
            set { _Kojo80Zeikomi = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80Shohizei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80Shohizei
        {
            get { return _Kojo80Shohizei; }
            set { _Kojo80Shohizei = value; }
        }

        /// <summary>
        /// ラベル「lblKojo80Gokei1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo80Gokei1
        {
            get { return _lblKojo80Gokei1; }
            set { _lblKojo80Gokei1 = value; }
        }

        /// <summary>
        /// ラベル「lblKojo80Zeikomi1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo80Zeikomi1
        {
            get { return _lblKojo80Zeikomi1; }
            set { _lblKojo80Zeikomi1 = value; }
        }

        /// <summary>
        /// ラベル「lblKojo80Shohizei1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo80Shohizei1
        {
            get { return _lblKojo80Shohizei1; }
            set { _lblKojo80Shohizei1 = value; }
        }

        /// <summary>
        /// ラベル「lblKojo801」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo801
        {
            get { return _lblKojo801; }
            set { _lblKojo801 = value; }
        }

        /// <summary>
        /// ラベル「lblKojo802」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo802
        {
            get { return _lblKojo802; }
            set { _lblKojo802 = value; }
        }

        /// <summary>
        /// ラベル「lblKojo803」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo803
        {
            get { return _lblKojo803; }
            set { _lblKojo803 = value; }
        }

        /// <summary>
        /// テキストボックス「lblKojo80Zeiritsu3」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo80Zeiritsu3
        {
            get { return _lblKojo80Zeiritsu3; }
            set { _lblKojo80Zeiritsu3 = value; }
        }

        /// <summary>
        /// テキストボックス「lblKojo80Zeiritsu2」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo80Zeiritsu2
        {
            get { return _lblKojo80Zeiritsu2; }
            set { _lblKojo80Zeiritsu2 = value; }
        }

        /// <summary>
        /// テキストボックス「lblKojo80Zeiritsu1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo80Zeiritsu1
        {
            get { return _lblKojo80Zeiritsu1; }
            set { _lblKojo80Zeiritsu1 = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80KazeiZeinuki」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiZeinuki
        {
            get { return _Kojo80KazeiZeinuki; }
            set { _Kojo80KazeiZeinuki = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80KazeiZeikomi」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiZeikomi
        {
            get { return _Kojo80KazeiZeikomi; }
            set { _Kojo80KazeiZeikomi = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80KazeiShohizei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiShohizei
        {
            get { return _Kojo80KazeiShohizei; }
            set { _Kojo80KazeiShohizei = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80KazeiZeikomiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiZeikomiGokei
        {
            get { return _Kojo80KazeiZeikomiGokei; }
            set { _Kojo80KazeiZeikomiGokei = value; }
        }

        /// <summary>
        /// 罫線「Line84」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line84
        {
            get { return _Line84; }
            set { _Line84 = value; }
        }

        /// <summary>
        /// テキストボックス「Kojo80KazeiShohizeiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiShohizeiGokei
        {
            get { return _Kojo80KazeiShohizeiGokei; }
            set { _Kojo80KazeiShohizeiGokei = value; }
        }

        /// <summary>
        /// 罫線「Line85」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line85
        {
            get { return _Line85; }
            set { _Line85 = value; }
        }

        /// <summary>
        /// 罫線「Line86」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line86
        {
            get { return _Line86; }
            set { _Line86 = value; }
        }

        /// <summary>
        /// 罫線「Line87」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line87
        {
            get { return _Line87; }
            set { _Line87 = value; }
        }

        /// <summary>
        /// 罫線「Line88」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line88
        {
            get { return _Line88; }
            set { _Line88 = value; }
        }

        /// <summary>
        /// 罫線「Line89」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line89
        {
            get { return _Line89; }
            set { _Line89 = value; }
        }

        /// <summary>
        /// 罫線「Line90」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line90
        {
            get { return _Line90; }
            set { _Line90 = value; }
        }

        /// <summary>
        /// 罫線「Line91」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line91
        {
            get { return _Line91; }
            set { _Line91 = value; }
        }

        /// <summary>
        /// 罫線「Line92」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line92
        {
            get { return _Line92; }
            set { _Line92 = value; }
        }

        /// <summary>
        /// 罫線「Line93」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line93
        {
            get { return _Line93; }
            set { _Line93 = value; }
        }

        /// <summary>
        /// 罫線「Line94」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line94
        {
            get { return _Line94; }
            set { _Line94 = value; }
        }

        /// <summary>
        /// 罫線「Line95」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line95
        {
            get { return _Line95; }
            set { _Line95 = value; }
        }

        /// <summary>
        /// 罫線「Line96」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line96
        {
            get { return _Line96; }
            set { _Line96 = value; }
        }

        /// <summary>
        /// 罫線「Line97」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line97
        {
            get { return _Line97; }
            set { _Line97 = value; }
        }

        /// <summary>
        /// 罫線「Line140」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line140
        {
            get { return _Line140; }
            set { _Line140 = value; }
        }

        /// <summary>
        /// グループフッター「GroupFooter2_1」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_1
        {
            get { return _GroupFooter2_1; }
            set { _GroupFooter2_1 = value; }
        }

        /// <summary>
        /// グループヘッダ「GroupHeader2_2」
        /// </summary>
        internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_2
        {
            get { return _GroupHeader2_2; }
            set
            {
                System.EventHandler e = new System.EventHandler(GroupHeader2_2_Format);
                if (_GroupHeader2_2 != null)
                {
                    _GroupHeader2_2.Format -= e;
                }
                _GroupHeader2_2 = value;
                if (_GroupHeader2_2 != null)
                {
                    _GroupHeader2_2.Format += e;
                }
            }
        }

        /// <summary>
        /// テキストボックス「Henkan80HikazeiZeinuki」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiZeinuki
        {
            get { return _Henkan80HikazeiZeinuki; }
            set { _Henkan80HikazeiZeinuki = value; }
        }

        /// <summary>
        /// テキストボックス「Henkan80HikazeiShohizeiGokei」
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiShohizeiGokei
        {
            get { return _Henkan80HikazeiShohizeiGokei; }
            set { _Henkan80HikazeiShohizeiGokei = value; }
        }
    }
}
#pragma warning restore IDE1006 // 命名スタイル
