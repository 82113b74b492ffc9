/*
 * Builds one ActiveReports section report derived from ZaiFwAREditBase and exposes its sections
 * and controls as properties over private backing fields. The constructor subscribes the report's
 * ReportStart and ReportEnd handlers, resets zeiritsuFormat, runs InitializeComponent and then
 * sets Category. Detail, GroupHeader1 and GroupHeader2 keep their Format handlers attached to
 * whichever section object is currently stored, moving the subscription on every assignment.
 * GroupFooter1 and the label, text box and line properties only store and return their fields.
 * Every setter here is marked Synchronized, so setters on one instance run one at a time, while
 * getters take no lock.
 */
using System;
using System.Runtime.CompilerServices;

using GrapeCity.ActiveReports.SectionReportModel;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    #region | ZaiShKeisanShiireMeisaiOutputEditSub2.cs |

    //------------------------------------------------------------
    // 機能　　　　 ： 仕入明細_帳票編集種別切換サブ２
    // 名前空間　　 ： Jalnorex.Ixvorio.Zai.Sh.Report
    // ファイル名　 ： ZaiShKeisanShiireMeisaiOutputEditSub2.cs
    //------------------------------------------------------------
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : ZaiFwAREditBase
    {
        #region | コンストラクタ |

        /// <summary>
        /// 仕入明細_帳票編集種別切換サブ２ コンストラクタ
        /// </summary>
        public ZaiShKeisanShiireMeisaiOutputEditSub2()
        {
            // 帳票開始
            this.ReportStart += new EventHandler(ZaiShKeisanShiireMeisaiOutputEditSub2_ReportStart);
            // 帳票終了
            this.ReportEnd += new EventHandler(ZaiShKeisanShiireMeisaiOutputEditSub2_ReportEnd);

            // zeiritsuFormat gets an empty string before InitializeComponent runs, so anything
            // reading it during or after initialization sees a non-null string until other code of
            // the class assigns a format.
            zeiritsuFormat = string.Empty;

            // InitializeComponent runs after the report-level handlers are subscribed; those
            // subscriptions target the report itself and do not depend on any section object,
            // whereas section Format handlers are attached only by the section property setters
            // below, whenever a section is assigned through them.
            InitializeComponent();

            // 帳票種別を設定
            Category = ZaiFwConst.Category.zai_sh;
        }
        #endregion

        #region | セクション |

        /// <summary>
        /// Detail is internal virtual, so a derived class can override it; an override that does
        /// not go through this setter also skips the Format wiring here and leaves Detail_Format
        /// unattached.
        /// </summary>
        internal virtual Detail Detail
        {
            // The getter takes no lock, so a read running alongside a Synchronized set may see
            // either the old or the new section.
            get { return _Detail; }
            // Synchronized locks on the report instance for the whole setter, so the detach, store
            // and attach steps of one assignment cannot interleave with another synchronized
            // setter on the same report.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A fresh delegate is built on each call; delegate equality compares target and
                // method, so removing this new instance still detaches the one added by an earlier
                // assignment.
                EventHandler handler = new EventHandler(Detail_Format);
                // The null check covers the first assignment, when no section is stored yet, and
                // any earlier assignment of null.
                if (_Detail != null)
                {
                    // Detaching before the swap keeps the old section from raising Detail_Format
                    // after it is replaced; reassigning the same section removes and then re-adds,
                    // so that section still ends with one subscription from this setter.
                    _Detail.Format -= handler;
                }
                // Trace: assigning section A first skips the removal, stores A and attaches to A;
                // assigning B then detaches from A, stores B and attaches to B; assigning null
                // detaches from B and stores null.
                _Detail = value;
                // After a null assignment no section raises Detail_Format through this wiring
                // until a section is assigned again.
                if (_Detail != null)
                {
                    _Detail.Format += handler;
                }
            }
        }

        /// <summary>
        /// GroupHeader1 follows the same detach, store and attach sequence as Detail, with
        /// GroupHeader1_Format as the handler; it is likewise internal virtual and its getter is
        /// unlocked.
        /// </summary>
        internal virtual GroupHeader GroupHeader1
        {
            get { return _GroupHeader1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The handler delegate is recreated on each call and matched by target and method
                // on removal, so the subscription on the previously stored group header is
                // cleared.
                EventHandler handler = new EventHandler(GroupHeader1_Format);
                if (_GroupHeader1 != null)
                {
                    _GroupHeader1.Format -= handler;
                }
                _GroupHeader1 = value;
                if (_GroupHeader1 != null)
                {
                    _GroupHeader1.Format += handler;
                }
            }
        }

        /// <summary>
        /// GroupFooter1 is private and non-virtual, and unlike the other section properties its
        /// setter attaches no Format handler, so assigning a footer wires no event through this
        /// class.
        /// </summary>
        private GroupFooter GroupFooter1
        {
            get { return _GroupFooter1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _GroupFooter1 = value; }
        }

        /// <summary>
        /// GroupHeader2 repeats the GroupHeader1 pattern with GroupHeader2_Format; each header
        /// property keeps its own field and handler, so replacing one header leaves the other
        /// header's subscription untouched.
        /// </summary>
        internal virtual GroupHeader GroupHeader2
        {
            get { return _GroupHeader2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(GroupHeader2_Format);
                if (_GroupHeader2 != null)
                {
                    _GroupHeader2.Format -= handler;
                }
                _GroupHeader2 = value;
                if (_GroupHeader2 != null)
                {
                    _GroupHeader2.Format += handler;
                }
            }
        }

        #endregion

        #region | コントロール |

        /// <summary>
        /// The control properties from here to the end are private wrappers: each getter returns
        /// its backing field and each setter stores the value under the instance lock, with no
        /// event wiring, validation or null check, so a null assignment is stored as it is.
        /// </summary>
        private Label lblKojoShohizei2
        {
            get { return _lblKojoShohizei2; }
            // As with the sections, only the setter is Synchronized; reads of the control fields
            // are not locked.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblKojoShohizei2 = value; }
        }

        private Label lblKojoShohizei1
        {
            get { return _lblKojoShohizei1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblKojoShohizei1 = value; }
        }

        private TextBox KojoShohizeiGaku
        {
            get { return _KojoShohizeiGaku; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _KojoShohizeiGaku = value; }
        }

        private Label lblKojoShohizeigaku1
        {
            get { return _lblKojoShohizeigaku1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblKojoShohizeigaku1 = value; }
        }

        /// <summary>
        /// Zeiritsu is a plain wrapper; nothing in this property applies zeiritsuFormat, which the
        /// constructor only initializes.
        /// </summary>
        private TextBox Zeiritsu
        {
            get { return _Zeiritsu; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Zeiritsu = value; }
        }

        private Label lblKei
        {
            get { return _lblKei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblKei = value; }
        }

        /// <summary>
        /// The Line properties store line controls in the same shape as the labels and text boxes
        /// and attach no handlers.
        /// </summary>
        private Line Line39
        {
            get { return _Line39; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line39 = value; }
        }

        private Line Line40
        {
            get { return _Line40; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line40 = value; }
        }

        private Line Line50
        {
            get { return _Line50; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line50 = value; }
        }

        private Line Line44
        {
            get { return _Line44; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line44 = value; }
        }

        private Line Line47
        {
            get { return _Line47; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line47 = value; }
        }

        /// <summary>
        /// lblVersion_11_1_3 stores a Label exactly like the other label wrappers and has no
        /// behaviour of its own.
        /// </summary>
        private Label lblVersion_11_1_3
        {
            get { return _lblVersion_11_1_3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblVersion_11_1_3 = value; }
        }

        /// <summary>
        /// The Shiire text boxes that follow are separate fields; setting one never changes
        /// another, so no value flows between them through these properties.
        /// </summary>
        private TextBox ShiireShohizei
        {
            get { return _ShiireShohizei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireShohizei = value; }
        }

        private TextBox ShiireShohizeiGokei
        {
            get { return _ShiireShohizeiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireShohizeiGokei = value; }
        }

        private TextBox ShiireZeikomiGokei
        {
            get { return _ShiireZeikomiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireZeikomiGokei = value; }
        }

        private TextBox ShiireZeikomi
        {
            get { return _ShiireZeikomi; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireZeikomi = value; }
        }

        private Label lblShiireGokei1
        {
            get { return _lblShiireGokei1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblShiireGokei1 = value; }
        }

        private Label lblShiireShohizei1
        {
            get { return _lblShiireShohizei1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblShiireShohizei1 = value; }
        }

        private Label lblShiireZeikomi1
        {
            get { return _lblShiireZeikomi1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblShiireZeikomi1 = value; }
        }

        /// <summary>
        /// Each Hikazei and Kazei total has its own field, distinct from the matching non-total
        /// text box, so assigning one leaves the other as it was.
        /// </summary>
        private TextBox ShiireHikazeiShohizeiGokei
        {
            get { return _ShiireHikazeiShohizeiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireHikazeiShohizeiGokei = value; }
        }

        private TextBox ShiireHikazeiZeikomiGokei
        {
            get { return _ShiireHikazeiZeikomiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireHikazeiZeikomiGokei = value; }
        }

        private TextBox ShiireKazeiShohizeiGokei
        {
            get { return _ShiireKazeiShohizeiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireKazeiShohizeiGokei = value; }
        }

        private TextBox ShiireKazeiZeikomiGokei
        {
            get { return _ShiireKazeiZeikomiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireKazeiZeikomiGokei = value; }
        }

        /// <summary>
        /// ShiireZeiritsu3, ShiireZeiritsu2 and ShiireZeiritsu1 are declared out of numeric order;
        /// the declaration order of these properties carries no behaviour.
        /// </summary>
        private TextBox ShiireZeiritsu3
        {
            get { return _ShiireZeiritsu3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireZeiritsu3 = value; }
        }

        private Label lblShiire3
        {
            get { return _lblShiire3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblShiire3 = value; }
        }

        private TextBox ShiireZeiritsu2
        {
            get { return _ShiireZeiritsu2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireZeiritsu2 = value; }
        }

        private TextBox ShiireZeiritsu1
        {
            get { return _ShiireZeiritsu1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireZeiritsu1 = value; }
        }

        private TextBox ShiireHikazeiZeikomi
        {
            get { return _ShiireHikazeiZeikomi; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireHikazeiZeikomi = value; }
        }

        private TextBox ShiireHikazeiShohizei
        {
            get { return _ShiireHikazeiShohizei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireHikazeiShohizei = value; }
        }

        private TextBox ShiireZeinuki
        {
            get { return _ShiireZeinuki; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireZeinuki = value; }
        }

        private TextBox ShiireHikazeiZeinuki
        {
            get { return _ShiireHikazeiZeinuki; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireHikazeiZeinuki = value; }
        }

        private TextBox ShiireKazeiShohizei
        {
            get { return _ShiireKazeiShohizei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireKazeiShohizei = value; }
        }

        private TextBox ShiireKazeiZeikomi
        {
            get { return _ShiireKazeiZeikomi; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireKazeiZeikomi = value; }
        }

        private TextBox ShiireKazeiZeinuki
        {
            get { return _ShiireKazeiZeinuki; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _ShiireKazeiZeinuki = value; }
        }

        private Label lblShiire1
        {
            get { return _lblShiire1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblShiire1 = value; }
        }

        private Label lblShiire2
        {
            get { return _lblShiire2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblShiire2 = value; }
        }

        private Line Line48
        {
            get { return _Line48; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line48 = value; }
        }

        private Line Line49
        {
            get { return _Line49; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line49 = value; }
        }

        private Line Line42
        {
            get { return _Line42; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line42 = value; }
        }

        private Line Line43
        {
            get { return _Line43; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line43 = value; }
        }

        private Line Line36
        {
            get { return _Line36; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line36 = value; }
        }

        private Line Line1
        {
            get { return _Line1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line1 = value; }
        }

        private Line Line45
        {
            get { return _Line45; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line45 = value; }
        }

        private Line Line46
        {
            get { return _Line46; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line46 = value; }
        }

        private Line Line33
        {
            get { return _Line33; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line33 = value; }
        }

        private Line Line35
        {
            get { return _Line35; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line35 = value; }
        }

        private Line Line51
        {
            get { return _Line51; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line51 = value; }
        }

        private Line Line52
        {
            get { return _Line52; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line52 = value; }
        }

        private Line Line53
        {
            get { return _Line53; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line53 = value; }
        }

        private Line Line54
        {
            get { return _Line54; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line54 = value; }
        }

        private Line Line3
        {
            get { return _Line3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line3 = value; }
        }

        /// <summary>
        /// The Henkan labels and text boxes parallel the Shiire set, each with its own backing
        /// field, so changing a Shiire control property does not touch its Henkan counterpart.
        /// </summary>
        private Label lblHenkanGokei1
        {
            get { return _lblHenkanGokei1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblHenkanGokei1 = value; }
        }

        private Label lblHenkanZeikomi1
        {
            get { return _lblHenkanZeikomi1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblHenkanZeikomi1 = value; }
        }

        private Label lblHenkanShohizei1
        {
            get { return _lblHenkanShohizei1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblHenkanShohizei1 = value; }
        }

        private Label lblHenkan1
        {
            get { return _lblHenkan1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblHenkan1 = value; }
        }

        private Label lblHenkan2
        {
            get { return _lblHenkan2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblHenkan2 = value; }
        }

        private Label lblHenkan3
        {
            get { return _lblHenkan3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _lblHenkan3 = value; }
        }

        private TextBox HenkanZeiritsu3
        {
            get { return _HenkanZeiritsu3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanZeiritsu3 = value; }
        }

        private TextBox HenkanZeiritsu2
        {
            get { return _HenkanZeiritsu2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanZeiritsu2 = value; }
        }

        private TextBox HenkanZeiritsu1
        {
            get { return _HenkanZeiritsu1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanZeiritsu1 = value; }
        }

        private TextBox HenkanKazeiZeinuki
        {
            get { return _HenkanKazeiZeinuki; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanKazeiZeinuki = value; }
        }

        private TextBox HenkanKazeiZeikomi
        {
            get { return _HenkanKazeiZeikomi; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanKazeiZeikomi = value; }
        }

        private TextBox HenkanKazeiShohizei
        {
            get { return _HenkanKazeiShohizei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanKazeiShohizei = value; }
        }

        private TextBox HenkanHikazeiZeinuki
        {
            get { return _HenkanHikazeiZeinuki; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanHikazeiZeinuki = value; }
        }

        private TextBox HenkanKazeiZeikomiGokei
        {
            get { return _HenkanKazeiZeikomiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanKazeiZeikomiGokei = value; }
        }

        /// <summary>
        /// Line controls are interleaved with the Henkan text boxes; they are independent fields
        /// with the same plain accessor pattern.
        /// </summary>
        private Line Line10
        {
            get { return _Line10; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line10 = value; }
        }

        private TextBox HenkanKazeiShohizeiGokei
        {
            get { return _HenkanKazeiShohizeiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanKazeiShohizeiGokei = value; }
        }

        private Line Line17
        {
            get { return _Line17; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line17 = value; }
        }

        private Line Line16
        {
            get { return _Line16; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line16 = value; }
        }

        private Line Line11
        {
            get { return _Line11; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line11 = value; }
        }

        private TextBox HenkanHikazeiZeikomi
        {
            get { return _HenkanHikazeiZeikomi; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanHikazeiZeikomi = value; }
        }

        private TextBox HenkanHikazeiShohizei
        {
            get { return _HenkanHikazeiShohizei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanHikazeiShohizei = value; }
        }

        private TextBox HenkanZeinuki
        {
            get { return _HenkanZeinuki; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanZeinuki = value; }
        }

        private TextBox HenkanZeikomi
        {
            get { return _HenkanZeikomi; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanZeikomi = value; }
        }

        private TextBox HenkanShohizei
        {
            get { return _HenkanShohizei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanShohizei = value; }
        }

        private TextBox HenkanHikazeiZeikomiGokei
        {
            get { return _HenkanHikazeiZeikomiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanHikazeiZeikomiGokei = value; }
        }

        private TextBox HenkanZeikomiGokei
        {
            get { return _HenkanZeikomiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanZeikomiGokei = value; }
        }

        private TextBox HenkanHikazeiShohizeiGokei
        {
            get { return _HenkanHikazeiShohizeiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanHikazeiShohizeiGokei = value; }
        }

        private Line Line18
        {
            get { return _Line18; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line18 = value; }
        }

        private Line Line19
        {
            get { return _Line19; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line19 = value; }
        }

        private Line Line20
        {
            get { return _Line20; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line20 = value; }
        }

        private Line Line21
        {
            get { return _Line21; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line21 = value; }
        }

        /// <summary>
        /// HenkanShohizeiGokei is stored independently of HenkanShohizei and the other Henkan
        /// fields; no total is computed in these accessors.
        /// </summary>
        private TextBox HenkanShohizeiGokei
        {
            get { return _HenkanShohizeiGokei; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _HenkanShohizeiGokei = value; }
        }

        private Line Line55
        {
            get { return _Line55; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line55 = value; }
        }

        private Line Line56
        {
            get { return _Line56; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line56 = value; }
        }

        private Line Line57
        {
            get { return _Line57; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line57 = value; }
        }

        /// <summary>
        /// Line58 is the last wrapper; a control added here follows the same shape, a backing field
        /// plus a private property with a Synchronized setter, and a section that needs a Format
        /// handler instead uses the detach, store and attach setter shown for Detail.
        /// </summary>
        private Line Line58
        {
            get { return _Line58; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Line58 = value; }
        }

        #endregion
    }

    #endregion
}
