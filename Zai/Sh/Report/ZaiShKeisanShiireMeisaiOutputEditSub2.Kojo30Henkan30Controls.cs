/*
 * Wraps the controls of an ActiveReports section report in properties that each read and write a
 * backing field. The controls are text boxes, labels, drawn lines, and the group header and footer
 * sections that hold them. Every setter carries MethodImplOptions.Synchronized, so assigning any
 * of these properties takes the lock on this report instance, while the getters read their field
 * without locking. Only the two GroupHeader properties do more than store the value: their setters
 * move the Format event subscription from the previously assigned section to the new one. The
 * controls form parallel sets under the Kojo30 and Henkan30 prefixes, preceded by a few Henkan70
 * members.
 */
using System;
using System.Runtime.CompilerServices;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.Document.Section;
using GrapeCity.ActiveReports.SectionReportModel;
using Microsoft.VisualBasic.CompilerServices;
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : ZaiFwAREditBase
    {
        /// <summary>
        /// A private accessor for a report text box. The setter only stores the reference; it
        /// attaches no events and changes no property of the control, so the layout and values come
        /// from the code that assigns and reads it.
        /// </summary>
        private TextBox Henkan70KazeiShohizei
        {
            get
            {
                return _Henkan70KazeiShohizei;
            }
            // MethodImplOptions.Synchronized on an instance accessor locks this report object for
            // the duration of the assignment. Concurrent assignments to any property in this class
            // therefore run one at a time, and also wait on any other code that locks the same
            // instance.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan70KazeiShohizei = value;
            }
        }

        /// <summary>
        /// Same store-only pattern as the text box above. Reading goes straight to the field with
        /// no lock, so a reader on another thread is not ordered against a setter by this accessor.
        /// </summary>
        private TextBox Henkan70KazeiZeikomiGokei
        {
            get
            {
                return _Henkan70KazeiZeikomiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan70KazeiZeikomiGokei = value;
            }
        }

        /// <summary>
        /// Line158 through Line171 are Line shapes with the same store-only accessor. Because no
        /// setter in this run touches events, replacing one of these lines leaves no subscription
        /// behind on the old object.
        /// </summary>
        private Line Line158
        {
            get
            {
                return _Line158;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line158 = value;
            }
        }

        /// <summary>
        /// Another Henkan70 text box with an unsynchronized getter and a locked setter. Assigning
        /// null simply stores null; later reads then return null with no error raised here.
        /// </summary>
        private TextBox Henkan70KazeiShohizeiGokei
        {
            get
            {
                return _Henkan70KazeiShohizeiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan70KazeiShohizeiGokei = value;
            }
        }

        private Line Line159
        {
            get
            {
                return _Line159;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line159 = value;
            }
        }

        /// <summary>
        /// One of the consecutive line accessors; it follows the same rules as Line158.
        /// </summary>
        private Line Line160
        {
            get
            {
                return _Line160;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line160 = value;
            }
        }

        private Line Line161
        {
            get
            {
                return _Line161;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line161 = value;
            }
        }

        private Line Line162
        {
            get
            {
                return _Line162;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line162 = value;
            }
        }

        private Line Line163
        {
            get
            {
                return _Line163;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line163 = value;
            }
        }

        /// <summary>
        /// The lock is taken per assignment only. Setting several of these lines in sequence does
        /// not hold the lock across the group, so another thread can assign in between.
        /// </summary>
        private Line Line164
        {
            get
            {
                return _Line164;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line164 = value;
            }
        }

        private Line Line165
        {
            get
            {
                return _Line165;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line165 = value;
            }
        }

        private Line Line166
        {
            get
            {
                return _Line166;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line166 = value;
            }
        }

        private Line Line167
        {
            get
            {
                return _Line167;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line167 = value;
            }
        }

        /// <summary>
        /// Continues the Line run, which ends at Line171.
        /// </summary>
        private Line Line168
        {
            get
            {
                return _Line168;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line168 = value;
            }
        }

        private Line Line169
        {
            get
            {
                return _Line169;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line169 = value;
            }
        }

        private Line Line170
        {
            get
            {
                return _Line170;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line170 = value;
            }
        }

        private Line Line171
        {
            get
            {
                return _Line171;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line171 = value;
            }
        }

        /// <summary>
        /// The footer section is stored without wiring any event handler. This is unlike
        /// GroupHeader2_7 below, so swapping the footer object changes no event behavior in this
        /// class.
        /// </summary>
        private GroupFooter GroupFooter8
        {
            get
            {
                return _GroupFooter8;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _GroupFooter8 = value;
            }
        }

        /// <summary>
        /// Internal and virtual, so a derived type in the same assembly can override it. The base
        /// setter shown here keeps exactly one Format subscription on whichever section is
        /// currently assigned, as long as every assignment goes through this property rather than
        /// the field.
        /// </summary>
        internal virtual GroupHeader GroupHeader2_7
        {
            get
            {
                return _GroupHeader2_7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The handler is captured once in obj and used for both removal and addition.
                // Event removal matches delegates by target and method, so unsubscribing succeeds
                // for the subscription made by an earlier assignment.
                EventHandler obj = GroupHeader2_7_Format;
                // On the first assignment the field is still null, so there is nothing to
                // unsubscribe and the removal is skipped.
                if (_GroupHeader2_7 != null)
                {
                    _GroupHeader2_7.Format -= obj;
                }

                // The field is replaced before subscribing so that the handler attaches to the
                // incoming section. For example, assigning section A and then section B leaves A
                // with no handler and B with one. Assigning A twice removes and then re-adds the
                // handler, so A still has only one.
                _GroupHeader2_7 = value;
                // When null is assigned, the old section has already been detached and nothing new
                // is attached. After that, no Format event reaches GroupHeader2_7_Format through
                // this property.
                if (_GroupHeader2_7 != null)
                {
                    _GroupHeader2_7.Format += obj;
                }
            }
        }

        /// <summary>
        /// The Kojo30Hikazei group of text boxes starts here. Each is a plain stored reference with
        /// the same locking setter as the others.
        /// </summary>
        private TextBox Kojo30HikazeiZeinuki
        {
            get
            {
                return _Kojo30HikazeiZeinuki;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30HikazeiZeinuki = value;
            }
        }

        private TextBox Kojo30HikazeiShohizeiGokei
        {
            get
            {
                return _Kojo30HikazeiShohizeiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30HikazeiShohizeiGokei = value;
            }
        }

        /// <summary>
        /// Part of the Kojo30Hikazei set. Like its neighbors, it has no event wiring, so the report
        /// engine's rendering of it is not influenced by this accessor.
        /// </summary>
        private TextBox Kojo30HikazeiZeikomiGokei
        {
            get
            {
                return _Kojo30HikazeiZeikomiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30HikazeiZeikomiGokei = value;
            }
        }

        private TextBox Kojo30HikazeiZeikomi
        {
            get
            {
                return _Kojo30HikazeiZeikomi;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30HikazeiZeikomi = value;
            }
        }

        private TextBox Kojo30HikazeiShohizei
        {
            get
            {
                return _Kojo30HikazeiShohizei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30HikazeiShohizei = value;
            }
        }

        /// <summary>
        /// The Kojo30 text boxes without the Hikazei or Kazei infix follow the same store-only
        /// pattern.
        /// </summary>
        private TextBox Kojo30Zeinuki
        {
            get
            {
                return _Kojo30Zeinuki;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30Zeinuki = value;
            }
        }

        private TextBox Kojo30ShohizeiGokei
        {
            get
            {
                return _Kojo30ShohizeiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30ShohizeiGokei = value;
            }
        }

        /// <summary>
        /// Reads return whatever reference was last stored, including null if it was never
        /// assigned.
        /// </summary>
        private TextBox Kojo30ZeikomiGokei
        {
            get
            {
                return _Kojo30ZeikomiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30ZeikomiGokei = value;
            }
        }

        private TextBox Kojo30Zeikomi
        {
            get
            {
                return _Kojo30Zeikomi;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30Zeikomi = value;
            }
        }

        private TextBox Kojo30Shohizei
        {
            get
            {
                return _Kojo30Shohizei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30Shohizei = value;
            }
        }

        /// <summary>
        /// The Kojo30 labels are typed Label and stored without event wiring. Setting one replaces
        /// only the reference held by this class.
        /// </summary>
        private Label lblKojo30Gokei1
        {
            get
            {
                return _lblKojo30Gokei1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo30Gokei1 = value;
            }
        }

        private Label lblKojo30Zeikomi1
        {
            get
            {
                return _lblKojo30Zeikomi1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo30Zeikomi1 = value;
            }
        }

        private Label lblKojo30Shohizei1
        {
            get
            {
                return _lblKojo30Shohizei1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo30Shohizei1 = value;
            }
        }

        /// <summary>
        /// Labels lblKojo301 to lblKojo303 are three separate stored references with identical
        /// accessors.
        /// </summary>
        private Label lblKojo301
        {
            get
            {
                return _lblKojo301;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo301 = value;
            }
        }

        private Label lblKojo302
        {
            get
            {
                return _lblKojo302;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo302 = value;
            }
        }

        private Label lblKojo303
        {
            get
            {
                return _lblKojo303;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo303 = value;
            }
        }

        /// <summary>
        /// Despite the lbl prefix, these three Zeiritsu members are typed TextBox, unlike the Label
        /// members just above. Code that assigns or reads them must use a TextBox.
        /// </summary>
        private TextBox lblKojo30Zeiritsu3
        {
            get
            {
                return _lblKojo30Zeiritsu3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo30Zeiritsu3 = value;
            }
        }

        private TextBox lblKojo30Zeiritsu2
        {
            get
            {
                return _lblKojo30Zeiritsu2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo30Zeiritsu2 = value;
            }
        }

        /// <summary>
        /// The last of the three Kojo30 Zeiritsu text boxes; it uses the same accessor shape as the
        /// other two.
        /// </summary>
        private TextBox lblKojo30Zeiritsu1
        {
            get
            {
                return _lblKojo30Zeiritsu1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblKojo30Zeiritsu1 = value;
            }
        }

        /// <summary>
        /// The Kojo30Kazei text boxes come next, using the same store-only pattern as the Hikazei
        /// set.
        /// </summary>
        private TextBox Kojo30KazeiZeinuki
        {
            get
            {
                return _Kojo30KazeiZeinuki;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30KazeiZeinuki = value;
            }
        }

        private TextBox Kojo30KazeiZeikomi
        {
            get
            {
                return _Kojo30KazeiZeikomi;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30KazeiZeikomi = value;
            }
        }

        private TextBox Kojo30KazeiShohizei
        {
            get
            {
                return _Kojo30KazeiShohizei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30KazeiShohizei = value;
            }
        }

        /// <summary>
        /// Like every setter here, this one locks the report instance only while the field is
        /// written.
        /// </summary>
        private TextBox Kojo30KazeiZeikomiGokei
        {
            get
            {
                return _Kojo30KazeiZeikomiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30KazeiZeikomiGokei = value;
            }
        }

        /// <summary>
        /// Line172 sits between the Kojo30Kazei text boxes and is stored with no event handling.
        /// </summary>
        private Line Line172
        {
            get
            {
                return _Line172;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line172 = value;
            }
        }

        private TextBox Kojo30KazeiShohizeiGokei
        {
            get
            {
                return _Kojo30KazeiShohizeiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Kojo30KazeiShohizeiGokei = value;
            }
        }

        /// <summary>
        /// Line173 through Line185 form another run of store-only line accessors, continuing until
        /// GroupFooter9.
        /// </summary>
        private Line Line173
        {
            get
            {
                return _Line173;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line173 = value;
            }
        }

        private Line Line174
        {
            get
            {
                return _Line174;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line174 = value;
            }
        }

        private Line Line175
        {
            get
            {
                return _Line175;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line175 = value;
            }
        }

        private Line Line176
        {
            get
            {
                return _Line176;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line176 = value;
            }
        }

        /// <summary>
        /// Same accessor shape as Line173; replacing it affects only this reference.
        /// </summary>
        private Line Line177
        {
            get
            {
                return _Line177;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line177 = value;
            }
        }

        private Line Line178
        {
            get
            {
                return _Line178;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line178 = value;
            }
        }

        private Line Line179
        {
            get
            {
                return _Line179;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line179 = value;
            }
        }

        private Line Line180
        {
            get
            {
                return _Line180;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line180 = value;
            }
        }

        private Line Line181
        {
            get
            {
                return _Line181;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line181 = value;
            }
        }

        /// <summary>
        /// The line run goes on through Line185; none of these setters subscribes to anything.
        /// </summary>
        private Line Line182
        {
            get
            {
                return _Line182;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line182 = value;
            }
        }

        private Line Line183
        {
            get
            {
                return _Line183;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line183 = value;
            }
        }

        private Line Line184
        {
            get
            {
                return _Line184;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line184 = value;
            }
        }

        private Line Line185
        {
            get
            {
                return _Line185;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line185 = value;
            }
        }

        /// <summary>
        /// Like GroupFooter8, this footer is stored without wiring any event, so replacing it
        /// changes no handler attachment in this class.
        /// </summary>
        private GroupFooter GroupFooter9
        {
            get
            {
                return _GroupFooter9;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _GroupFooter9 = value;
            }
        }

        /// <summary>
        /// Mirrors GroupHeader2_7 but drives GroupHeader2_8_Format. The setter keeps exactly one
        /// Format subscription on the current section, provided every assignment goes through this
        /// property.
        /// </summary>
        internal virtual GroupHeader GroupHeader2_8
        {
            get
            {
                return _GroupHeader2_8;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The delegate is built once so that the same handler is removed from the old
                // section and added to the new one.
                EventHandler obj = GroupHeader2_8_Format;
                // This is skipped on the first assignment, when no section has been stored yet.
                if (_GroupHeader2_8 != null)
                {
                    _GroupHeader2_8.Format -= obj;
                }

                // The field is swapped before subscribing, so the handler lands on the new
                // section. For example, replacing section C with section D unsubscribes C and
                // subscribes D.
                _GroupHeader2_8 = value;
                // Passing null leaves no subscription at all, so GroupHeader2_8_Format stops
                // receiving Format events through this property.
                if (_GroupHeader2_8 != null)
                {
                    _GroupHeader2_8.Format += obj;
                }
            }
        }

        /// <summary>
        /// The Henkan30Hikazei text boxes begin here and parallel the Kojo30Hikazei set in shape
        /// and accessor behavior.
        /// </summary>
        private TextBox Henkan30HikazeiZeinuki
        {
            get
            {
                return _Henkan30HikazeiZeinuki;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30HikazeiZeinuki = value;
            }
        }

        private TextBox Henkan30HikazeiShohizeiGokei
        {
            get
            {
                return _Henkan30HikazeiShohizeiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30HikazeiShohizeiGokei = value;
            }
        }

        private TextBox Henkan30HikazeiZeikomiGokei
        {
            get
            {
                return _Henkan30HikazeiZeikomiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30HikazeiZeikomiGokei = value;
            }
        }

        /// <summary>
        /// A store-only text box within the Henkan30Hikazei set.
        /// </summary>
        private TextBox Henkan30HikazeiZeikomi
        {
            get
            {
                return _Henkan30HikazeiZeikomi;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30HikazeiZeikomi = value;
            }
        }

        private TextBox Henkan30HikazeiShohizei
        {
            get
            {
                return _Henkan30HikazeiShohizei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30HikazeiShohizei = value;
            }
        }

        /// <summary>
        /// The Henkan30 text boxes without an infix parallel Kojo30Zeinuki and its neighbors.
        /// </summary>
        private TextBox Henkan30Zeinuki
        {
            get
            {
                return _Henkan30Zeinuki;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30Zeinuki = value;
            }
        }

        private TextBox Henkan30ShohizeiGokei
        {
            get
            {
                return _Henkan30ShohizeiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30ShohizeiGokei = value;
            }
        }

        private TextBox Henkan30ZeikomiGokei
        {
            get
            {
                return _Henkan30ZeikomiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30ZeikomiGokei = value;
            }
        }

        /// <summary>
        /// Plain stored reference; the getter takes no lock.
        /// </summary>
        private TextBox Henkan30Zeikomi
        {
            get
            {
                return _Henkan30Zeikomi;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30Zeikomi = value;
            }
        }

        private TextBox Henkan30Shohizei
        {
            get
            {
                return _Henkan30Shohizei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30Shohizei = value;
            }
        }

        /// <summary>
        /// The Henkan30 labels are typed Label, matching the Kojo30 label set.
        /// </summary>
        private Label lblHenkan30Gokei1
        {
            get
            {
                return _lblHenkan30Gokei1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan30Gokei1 = value;
            }
        }

        private Label lblHenkan30Zeikomi1
        {
            get
            {
                return _lblHenkan30Zeikomi1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan30Zeikomi1 = value;
            }
        }

        private Label lblHenkan30Shohizei1
        {
            get
            {
                return _lblHenkan30Shohizei1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan30Shohizei1 = value;
            }
        }

        /// <summary>
        /// lblHenkan301 to lblHenkan303 are three independent label references with identical
        /// accessors.
        /// </summary>
        private Label lblHenkan301
        {
            get
            {
                return _lblHenkan301;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan301 = value;
            }
        }

        private Label lblHenkan302
        {
            get
            {
                return _lblHenkan302;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan302 = value;
            }
        }

        private Label lblHenkan303
        {
            get
            {
                return _lblHenkan303;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan303 = value;
            }
        }

        /// <summary>
        /// As with the Kojo30 counterparts, these lbl-prefixed Zeiritsu members are typed TextBox,
        /// not Label.
        /// </summary>
        private TextBox lblHenkan30Zeiritsu3
        {
            get
            {
                return _lblHenkan30Zeiritsu3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan30Zeiritsu3 = value;
            }
        }

        private TextBox lblHenkan30Zeiritsu2
        {
            get
            {
                return _lblHenkan30Zeiritsu2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan30Zeiritsu2 = value;
            }
        }

        private TextBox lblHenkan30Zeiritsu1
        {
            get
            {
                return _lblHenkan30Zeiritsu1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblHenkan30Zeiritsu1 = value;
            }
        }

        /// <summary>
        /// The Henkan30Kazei text boxes begin here, parallel to the Kojo30Kazei set.
        /// </summary>
        private TextBox Henkan30KazeiZeinuki
        {
            get
            {
                return _Henkan30KazeiZeinuki;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30KazeiZeinuki = value;
            }
        }

        private TextBox Henkan30KazeiZeikomi
        {
            get
            {
                return _Henkan30KazeiZeikomi;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30KazeiZeikomi = value;
            }
        }

        private TextBox Henkan30KazeiShohizei
        {
            get
            {
                return _Henkan30KazeiShohizei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30KazeiShohizei = value;
            }
        }

        /// <summary>
        /// This setter follows the same per-assignment instance lock as the rest.
        /// </summary>
        private TextBox Henkan30KazeiZeikomiGokei
        {
            get
            {
                return _Henkan30KazeiZeikomiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30KazeiZeikomiGokei = value;
            }
        }

        /// <summary>
        /// Line186 sits among the Henkan30Kazei text boxes, as Line172 does in the Kojo30 set.
        /// </summary>
        private Line Line186
        {
            get
            {
                return _Line186;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line186 = value;
            }
        }

        /// <summary>
        /// A store-only text box; reads return the last assigned reference or null.
        /// </summary>
        private TextBox Henkan30KazeiShohizeiGokei
        {
            get
            {
                return _Henkan30KazeiShohizeiGokei;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Henkan30KazeiShohizeiGokei = value;
            }
        }

        /// <summary>
        /// Line187 through Line194 are the final run of line accessors, each storing its reference
        /// under the instance lock.
        /// </summary>
        private Line Line187
        {
            get
            {
                return _Line187;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line187 = value;
            }
        }

        private Line Line188
        {
            get
            {
                return _Line188;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line188 = value;
            }
        }

        private Line Line189
        {
            get
            {
                return _Line189;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line189 = value;
            }
        }

        /// <summary>
        /// Same shape as Line187; it has no events and no side effects beyond the field write.
        /// </summary>
        private Line Line190
        {
            get
            {
                return _Line190;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line190 = value;
            }
        }

        private Line Line191
        {
            get
            {
                return _Line191;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line191 = value;
            }
        }

        private Line Line192
        {
            get
            {
                return _Line192;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line192 = value;
            }
        }

        private Line Line193
        {
            get
            {
                return _Line193;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line193 = value;
            }
        }

        /// <summary>
        /// The last accessor in the run, with the same store-only setter as the other lines.
        /// </summary>
        private Line Line194
        {
            get
            {
                return _Line194;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Line194 = value;
            }
        }
    }
}
