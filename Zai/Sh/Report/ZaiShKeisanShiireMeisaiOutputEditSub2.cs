/*
 * Declares, as private fields, the GrapeCity ActiveReports section-report objects of
 * ZaiShKeisanShiireMeisaiOutputEditSub2: a Detail section, pairs of GroupHeader and GroupFooter
 * sections, and the Label, TextBox and Line controls placed in them, plus a few working fields.
 * The control fields are declared in blocks. Each block opens with a GroupHeader field and closes
 * with a GroupFooter field, and the TextBoxes inside a block share one name prefix, such as
 * Shiire, Henkan, Tokushi, Tokuhen, Kamotsu, Tanaoroshi, or Kojo and Henkan with 80, 50, 70 or 30.
 * After the controls come customInfo, a line weight, a fixed count, two format strings and a row
 * field.
 */
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// ZaiShKeisanShiireMeisaiOutputEditSub2編集用クラス
    /// </summary>
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
    {
        /// <summary>
        /// The one Detail section field. It carries no number, unlike the group sections. The
        /// Kojo-named Labels, the KojoShohizeiGaku and Zeiritsu TextBoxes, lblKei and a run of Line
        /// fields declared after it all come before GroupHeader1, so they sit outside the prefixed
        /// header and footer blocks below.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Detail Detail;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShohizei2;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShohizei1;
        /// <summary>
        /// Declared as a TextBox, not a Label like the lblKojo fields around it. In ActiveReports a
        /// TextBox can be bound through its DataField or filled from code, while a Label shows a
        /// caption.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KojoShohizeiGaku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShohizeigaku1;
        /// <summary>
        /// A TextBox with no block prefix. The rate boxes inside the blocks are named with a prefix
        /// instead, such as ShiireZeiritsu1 or KamotsuZeiritsu4.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKei;
        /// <summary>
        /// Each Line field is a single drawn segment. The numbers in the Line names don't follow
        /// declaration order (Line39, Line40, Line50, Line44), so find a given line by its exact
        /// name.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line39;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line40;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line50;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line44;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line47;
        /// <summary>
        /// A Label whose name ends in digits separated by underscores. Use the name exactly as
        /// written, because C# field names must match character for character at every reference.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblVersion_11_1_3;
        /// <summary>
        /// Opens the Shiire block. It holds Zeinuki, Zeikomi and Shohizei TextBoxes in three forms:
        /// Kazei-prefixed, Hikazei-prefixed and unprefixed. Each form has ZeikomiGokei and
        /// ShohizeiGokei totals but no ZeinukiGokei. The block also has three rate boxes
        /// (ShiireZeiritsu1 to 3), the captions lblShiire1 to 3, and lblShiireGokei1,
        /// lblShiireZeikomi1 and lblShiireShohizei1. GroupFooter1 closes it.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShiireGokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShiireShohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShiireZeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireHikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireHikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireKazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireKazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireZeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShiire3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireZeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireZeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireHikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireHikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireHikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireKazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireKazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShiireKazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShiire1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShiire2;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line48;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line49;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line42;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line43;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line36;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line1;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line45;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line46;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line33;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line35;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line51;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line52;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line53;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line54;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line3;
        /// <summary>
        /// Closes the Shiire block. The field declared next, GroupHeader2, starts the Henkan block.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter1;
        /// <summary>
        /// Opens the Henkan block, which uses the same field pattern as the Shiire block with the
        /// Henkan prefix. It has HenkanZeiritsu1 to 3, lblHenkan1 to 3, the Kazei, Hikazei and
        /// unprefixed Zeinuki, Zeikomi and Shohizei boxes, and ZeikomiGokei and ShohizeiGokei
        /// totals for each form. A field added to one of these two blocks has no automatic
        /// counterpart in the other, so keep their name sets in step by hand if the layouts must
        /// match.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanGokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanShohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan2;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanKazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanKazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanKazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanHikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanKazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line10;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanKazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line17;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line16;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line11;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanHikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanHikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanHikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanHikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line18;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line19;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line20;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line21;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line55;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line56;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line57;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line58;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line59;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line60;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line12;
        /// <summary>
        /// Closes the Henkan block. GroupHeader3 follows.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2;
        /// <summary>
        /// Opens the Tokushi block, which has a smaller set than Shiire or Henkan. It has only two
        /// rate boxes (TokushiZeiritsu1 and 2) and no Zeinuki or Zeikomi boxes. Its totals are
        /// TokushiGokei, TokushiKazeiGokei and TokushiHikazeiGokei, each with a ShohizeiGokei
        /// counterpart. Its captions are lblTokushi1, lblTokushi2, lblTokushiShohizei1 and
        /// lblTokushiShiharaitaika1.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiZeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiKazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiHikazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushiShohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushi2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiZeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushi1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiHikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushiShiharaitaika1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line38;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line2;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line34;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line61;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line62;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line63;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line64;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line65;
        /// <summary>
        /// Closes the Tokushi block. The Tokuhen block opens right after it.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter3;
        /// <summary>
        /// Opens the Tokuhen block. Its TextBoxes mirror the Tokushi set name for name: two rate
        /// boxes, Gokei, KazeiGokei and HikazeiGokei, and the three matching ShohizeiGokei boxes.
        /// No lblTokuhen1 or lblTokuhen2 is declared. Besides lblTokuhenShohizei1 and
        /// lblTokuhenShiharaitaika1, its only Labels are Label20 and Label21, so search for those
        /// names when changing this block's captions.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader4;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenHikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenZeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTokuhenShohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTokuhenShiharaitaika1;
        private GrapeCity.ActiveReports.SectionReportModel.Label Label20;
        private GrapeCity.ActiveReports.SectionReportModel.Label Label21;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenZeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenKazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenHikazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line13;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line66;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line67;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line68;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line69;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line70;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line71;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line37;
        /// <summary>
        /// Closes the Tokuhen block. GroupHeader5 follows.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter4;
        /// <summary>
        /// Opens the Kamotsu block. It is the only block declaring four rate boxes
        /// (KamotsuZeiritsu1 to 4, declared in the order 3, 2, 4, 1). Its totals are ZeinukiGokei
        /// and ShohizeiGokei in the Kazei, Hikazei and unprefixed forms, with no ZeikomiGokei. It
        /// adds three Kokuzei TextBoxes and the lblKamotsuKokuzei1, lblKamotsuZeinuki1 and Label1
        /// captions.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader5;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeinukiGokei;
        /// <summary>
        /// The Kokuzei fields spell HiKazei with a capital K, while the other Kamotsu fields spell
        /// Hikazei. C# names are case-sensitive, so each reference must copy this exact spelling.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKokuzeiKazeiHiKazeiKamotsu;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiZeinukiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKokuzeiHiKazeiKamotsu;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu4;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.Label Label1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsu3;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsu2;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsu1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuShohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuZeinuki1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuKokuzei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuGokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line8;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line9;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line5;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line6;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line29;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line4;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line7;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiZeinukiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKokuzeiKazeiKamotsu;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line72;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line73;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line74;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line75;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line76;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line77;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line14;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line28;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line15;
        /// <summary>
        /// Closes the Kamotsu block. GroupHeader6 opens the last block numbered with a single
        /// digit.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter5;
        /// <summary>
        /// Opens the Tanaoroshi block, which uses the Shiire and Henkan pattern again. It has
        /// TanaoroshiZeiritsu1 to 3 and lblTanaoroshi1 to 3, Kazei, Hikazei and unprefixed Zeinuki,
        /// Zeikomi and Shohizei boxes, and ZeikomiGokei and ShohizeiGokei totals for each form.
        /// Line32 is declared ahead of the block's Labels rather than with the other Line fields.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader6;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line32;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshiGokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshiZeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshiShohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshi2;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTanaoroshi3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiKazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line22;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line23;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiHikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line24;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line25;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TanaoroshiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line26;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line27;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line30;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line31;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line78;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line79;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line80;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line81;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line82;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line83;
        /// <summary>
        /// Closes the Tanaoroshi block. The blocks after it use GroupHeader names with an
        /// underscore number, from 2_1 to 2_8.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter6;
        /// <summary>
        /// Opens the Kojo80 block. It repeats the Tanaoroshi field pattern with the Kojo80 prefix,
        /// plus Labels lblKojo801 to lblKojo803 and the lblKojo80Gokei1, Zeikomi1 and Shohizei1
        /// captions. Blocks 2_2 to 2_8 repeat the same pattern for Henkan80, Kojo50, Henkan50,
        /// Kojo70, Henkan70, Kojo30 and Henkan30. A layout change meant for all of them has to be
        /// repeated in each block.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo80Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo80Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo80Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo801;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo802;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo803;
        /// <summary>
        /// The lblKojo80Zeiritsu fields are declared as TextBox despite the lbl prefix, so they
        /// expose TextBox members such as DataField rather than Label members. The same holds for
        /// every lblKojo and lblHenkan Zeiritsu field in the blocks below.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo80Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo80Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo80Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line84;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo80KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line85;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line86;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line87;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line88;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line89;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line90;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line91;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line92;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line93;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line94;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line95;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line96;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line97;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line140;
        /// <summary>
        /// Closes the Kojo80 block. Its footer name matches its header number.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_1;
        /// <summary>
        /// Opens the Henkan80 block: the Kojo80 field set with the Henkan80 prefix, including
        /// TextBox-typed lblHenkan80Zeiritsu1 to 3.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan80Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan80Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan80Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan801;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan802;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan803;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan80Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan80Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan80Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line98;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan80KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line99;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line100;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line101;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line102;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line103;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line104;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line105;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line106;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line107;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line108;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line109;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line110;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line111;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line141;
        /// <summary>
        /// Closes the Henkan80 block.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_2;
        /// <summary>
        /// Opens the Kojo50 block, which has the same field set as Kojo80 with the 50 prefix.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo50Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo50Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo50Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo501;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo502;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo503;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo50Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo50Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo50Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line112;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo50KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line113;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line114;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line115;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line116;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line117;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line118;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line119;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line120;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line121;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line122;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line123;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line124;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line125;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line142;
        /// <summary>
        /// Closes the Kojo50 block.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_3;
        /// <summary>
        /// Opens the Henkan50 block, which has the same field set as Henkan80 with the 50 prefix.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_4;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan50Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan50Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan50Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan501;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan502;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan503;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan50Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan50Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan50Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line126;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line127;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line128;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line129;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line130;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line131;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line132;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line133;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line134;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line135;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line136;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line137;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line138;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line139;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line143;
        /// <summary>
        /// Closes the Henkan50 block. It is the last footer whose number matches its header.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_4;
        /// <summary>
        /// Opens the Kojo70 block, which has the same field set as Kojo80 with the 70 prefix.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_5;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo70Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo70Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo70Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo701;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo702;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo703;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo70Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo70Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo70Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line144;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line145;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line146;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line147;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line148;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line149;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line150;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line151;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line152;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line153;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line154;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line155;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line156;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line157;
        /// <summary>
        /// Closes the Kojo70 block, but its name is GroupFooter7 rather than GroupFooter2_5. From
        /// here on the footer numbers don't follow the header numbers, so find a block's footer by
        /// its position in this list rather than by its suffix. Because GroupFooter7 to
        /// GroupFooter10 already exist, any new footer needs a different name.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter7;
        /// <summary>
        /// Opens the Henkan70 block, which has the same field set as Henkan80 with the 70 prefix.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_6;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan70Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan70Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan70Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan701;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan702;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan703;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan70Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan70Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan70Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line158;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line159;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line160;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line161;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line162;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line163;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line164;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line165;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line166;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line167;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line168;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line169;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line170;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line171;
        /// <summary>
        /// Closes the Henkan70 block. It is named GroupFooter8 while its header is GroupHeader2_6.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter8;
        /// <summary>
        /// Opens the Kojo30 block, which has the same field set as Kojo80 with the 30 prefix.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_7;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo30Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo30Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo30Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo301;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo302;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo303;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo30Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo30Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo30Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line172;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo30KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line173;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line174;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line175;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line176;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line177;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line178;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line179;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line180;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line181;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line182;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line183;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line184;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line185;
        /// <summary>
        /// Closes the Kojo30 block. It is named GroupFooter9 while its header is GroupHeader2_7.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter9;
        /// <summary>
        /// Opens the Henkan30 block, the last block declared, with the same field set as Henkan80
        /// and the 30 prefix.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_8;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30HikazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30HikazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30HikazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30HikazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30HikazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30Zeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30ShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30ZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30Zeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30Shohizei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan30Gokei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan30Zeikomi1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan30Shohizei1;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan301;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan302;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan303;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan30Zeiritsu3;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan30Zeiritsu2;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan30Zeiritsu1;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30KazeiZeinuki;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30KazeiZeikomi;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30KazeiShohizei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30KazeiZeikomiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line186;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan30KazeiShohizeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line187;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line188;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line189;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line190;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line191;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line192;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line193;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line194;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line195;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line196;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line197;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line198;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line199;
        /// <summary>
        /// Closes the Henkan30 block. It is named GroupFooter10 while its header is GroupHeader2_8.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter10;
        /// <summary>
        /// These Line fields are declared after the last footer, outside every header and footer
        /// block in declaration order. Their names give no clue to which section holds them.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line200;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line201;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line202;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line203;
        private GrapeCity.ActiveReports.SectionReportModel.Line Line41;

        /// <summary>
        /// 集計結果格納データ
        /// </summary>
        private Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShKeisanOutputResultData customInfo;

        /// <summary>
        /// A string field with no initializer, so it holds null until something assigns it. Any
        /// code reading it earlier must allow for null.
        /// </summary>
        private string m_OutputZeiritsuKbn;

        /// <summary>
        /// 罫線の太さ
        /// </summary>
        private Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight m_LineWeight;

        /// <summary>
        /// Being a private const, this count is visible only inside this class, fixed at 18 and the
        /// same for every instance. Nothing in this declaration ties the value to a section or
        /// control. Changing it means editing this line.
        /// </summary>
        private const int m_DetailCount = 18;

        /// <summary>
        /// A string with no initializer, so it is null until assigned.
        /// </summary>
        private string outputFormat;

        /// <summary>
        /// Like outputFormat, this string is null until assigned. The two fields are independent,
        /// so setting one leaves the other unchanged.
        /// </summary>
        private string zeiritsuFormat;

        private Jalnorex.Ixvorio.Zai.Sh.Data.CZaiShKeisanShiireKamotsuOutputGokeiData.C_ZaiShKeisanShiireKamotsuOutputGokeiRow dr;
    }
}
