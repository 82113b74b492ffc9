/*
 * Gives the report class named, typed access to its layout controls: text boxes, labels and one
 * line, all from the ActiveReports section report model. Each property is a private wrapper. Its
 * getter returns, and its setter stores, the field with the same name plus a leading underscore,
 * so the rest of the class reaches every control through these names. Every setter carries
 * MethodImplOptions.Synchronized, which locks the report instance while the field is written; no
 * getter takes a lock. The text boxes come in parallel sets numbered 1 to 5 and the labels in
 * numbered series, so the suffix alone tells members of one kind apart.
 */
using System.Runtime.CompilerServices;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using GrapeCity.ActiveReports.Document.Section;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.SectionReportModel;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    public partial class ZaiShJigyokubunbetsuOutputEditSub : ZaiFwAREditBase
    {
        /// <summary>
        /// Synchronized on an instance setter makes the runtime hold the monitor of this report
        /// object for the whole call, the same as wrapping the assignment in lock (this). Another
        /// thread setting any property in this list on the same instance waits until this call
        /// returns. The getter has no attribute, so a read never waits on that monitor and can run
        /// while a set is in progress on another thread.
        /// </summary>
        private TextBox UriageZeigakuKakko41 { get { return _UriageZeigakuKakko41; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuKakko41 = value; } }
        private TextBox UriageZeigakuKakko42 { get { return _UriageZeigakuKakko42; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuKakko42 = value; } }
        /// <summary>
        /// The underscore field is the only storage behind the property. Setting null makes the
        /// getter return null from then on. Assigning one control object to two properties makes
        /// both names refer to that same object.
        /// </summary>
        private TextBox HenkanZeigakuKakko42 { get { return _HenkanZeigakuKakko42; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuKakko42 = value; } }
        private TextBox HenkanTaikaKomi5 { get { return _HenkanTaikaKomi5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaKomi5 = value; } }
        private TextBox UriageZeigakuKomi5 { get { return _UriageZeigakuKomi5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuKomi5 = value; } }
        /// <summary>
        /// Assigning a property only changes the reference held in its field. It does not add the
        /// control to, or remove it from, any report section, so replacing a control through a
        /// setter leaves every section's own control list as it was.
        /// </summary>
        private TextBox UriageZeigakuKakko51 { get { return _UriageZeigakuKakko51; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuKakko51 = value; } }
        private TextBox UriageZeigakuKakko52 { get { return _UriageZeigakuKakko52; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuKakko52 = value; } }
        private TextBox HenkanZeigakuKomi5 { get { return _HenkanZeigakuKomi5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuKomi5 = value; } }
        private TextBox HenkanZeigakuKakko52 { get { return _HenkanZeigakuKakko52; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuKakko52 = value; } }
        /// <summary>
        /// The numbered sets list their kinds in the same order each time: HenkanTaikaNuki,
        /// KazeiUriageZeinuki, HenkanTaikaZeinuki, UriageZeigakuNuki, HenkanZeigakuNuki,
        /// KazeiUriage, Shohizei, then UriageWariai. Keeping that order makes a missing or
        /// mismatched member easy to spot when a set is edited.
        /// </summary>
        private TextBox HenkanTaikaNuki1 { get { return _HenkanTaikaNuki1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaNuki1 = value; } }
        private TextBox KazeiUriageZeinuki1 { get { return _KazeiUriageZeinuki1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriageZeinuki1 = value; } }
        private TextBox HenkanTaikaZeinuki1 { get { return _HenkanTaikaZeinuki1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaZeinuki1 = value; } }
        private TextBox UriageZeigakuNuki1 { get { return _UriageZeigakuNuki1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuNuki1 = value; } }
        private TextBox HenkanZeigakuNuki1 { get { return _HenkanZeigakuNuki1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuNuki1 = value; } }
        private TextBox KazeiUriage1 { get { return _KazeiUriage1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriage1 = value; } }
        private TextBox Shohizei1 { get { return _Shohizei1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Shohizei1 = value; } }
        private TextBox UriageWariai1 { get { return _UriageWariai1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageWariai1 = value; } }
        /// <summary>
        /// Set 1 holds nine text boxes, one more than each of the sets numbered 2 to 5. The extra
        /// one is KojoShiire1, which has no counterpart numbered 2 to 5 here.
        /// </summary>
        private TextBox KojoShiire1 { get { return _KojoShiire1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KojoShiire1 = value; } }
        /// <summary>
        /// Sets 2 to 5 each hold eight text boxes, the same eight kinds as set 1 without
        /// KojoShiire. That gives 33 text boxes in the numbered sets: 9 + 8 × 3 = 33 after set 4,
        /// and 41 after set 5.
        /// </summary>
        private TextBox HenkanTaikaNuki2 { get { return _HenkanTaikaNuki2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaNuki2 = value; } }
        private TextBox KazeiUriageZeinuki2 { get { return _KazeiUriageZeinuki2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriageZeinuki2 = value; } }
        private TextBox HenkanTaikaZeinuki2 { get { return _HenkanTaikaZeinuki2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaZeinuki2 = value; } }
        private TextBox UriageZeigakuNuki2 { get { return _UriageZeigakuNuki2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuNuki2 = value; } }
        private TextBox HenkanZeigakuNuki2 { get { return _HenkanZeigakuNuki2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuNuki2 = value; } }
        private TextBox KazeiUriage2 { get { return _KazeiUriage2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriage2 = value; } }
        private TextBox Shohizei2 { get { return _Shohizei2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Shohizei2 = value; } }
        private TextBox UriageWariai2 { get { return _UriageWariai2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageWariai2 = value; } }
        /// <summary>
        /// To rename a control, change the property, its underscore field and every use together.
        /// Nothing links them except the names written in each getter and setter body, so renaming
        /// only the property leaves it still reading and writing the old field.
        /// </summary>
        private TextBox HenkanTaikaNuki3 { get { return _HenkanTaikaNuki3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaNuki3 = value; } }
        private TextBox KazeiUriageZeinuki3 { get { return _KazeiUriageZeinuki3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriageZeinuki3 = value; } }
        private TextBox HenkanTaikaZeinuki3 { get { return _HenkanTaikaZeinuki3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaZeinuki3 = value; } }
        private TextBox UriageZeigakuNuki3 { get { return _UriageZeigakuNuki3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuNuki3 = value; } }
        private TextBox HenkanZeigakuNuki3 { get { return _HenkanZeigakuNuki3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuNuki3 = value; } }
        private TextBox KazeiUriage3 { get { return _KazeiUriage3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriage3 = value; } }
        private TextBox Shohizei3 { get { return _Shohizei3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Shohizei3 = value; } }
        private TextBox UriageWariai3 { get { return _UriageWariai3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageWariai3 = value; } }
        /// <summary>
        /// These properties are private, so only code inside this class can read or replace these
        /// controls. Code outside the class never reaches them through these names.
        /// </summary>
        private TextBox HenkanTaikaNuki4 { get { return _HenkanTaikaNuki4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaNuki4 = value; } }
        private TextBox KazeiUriageZeinuki4 { get { return _KazeiUriageZeinuki4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriageZeinuki4 = value; } }
        private TextBox HenkanTaikaZeinuki4 { get { return _HenkanTaikaZeinuki4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaZeinuki4 = value; } }
        private TextBox UriageZeigakuNuki4 { get { return _UriageZeigakuNuki4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuNuki4 = value; } }
        private TextBox HenkanZeigakuNuki4 { get { return _HenkanZeigakuNuki4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuNuki4 = value; } }
        private TextBox KazeiUriage4 { get { return _KazeiUriage4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriage4 = value; } }
        private TextBox Shohizei4 { get { return _Shohizei4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Shohizei4 = value; } }
        private TextBox UriageWariai4 { get { return _UriageWariai4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageWariai4 = value; } }
        /// <summary>
        /// Each set is reached only by explicit property name. C# gives no index over separate
        /// properties, so code that treats the five sets alike has to name each member of each set
        /// or turn to reflection.
        /// </summary>
        private TextBox HenkanTaikaNuki5 { get { return _HenkanTaikaNuki5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaNuki5 = value; } }
        private TextBox KazeiUriageZeinuki5 { get { return _KazeiUriageZeinuki5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriageZeinuki5 = value; } }
        private TextBox HenkanTaikaZeinuki5 { get { return _HenkanTaikaZeinuki5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanTaikaZeinuki5 = value; } }
        private TextBox UriageZeigakuNuki5 { get { return _UriageZeigakuNuki5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageZeigakuNuki5 = value; } }
        private TextBox HenkanZeigakuNuki5 { get { return _HenkanZeigakuNuki5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _HenkanZeigakuNuki5 = value; } }
        private TextBox KazeiUriage5 { get { return _KazeiUriage5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _KazeiUriage5 = value; } }
        private TextBox Shohizei5 { get { return _Shohizei5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Shohizei5 = value; } }
        private TextBox UriageWariai5 { get { return _UriageWariai5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _UriageWariai5 = value; } }
        /// <summary>
        /// Line1 is the only Line control in this list. In the section report model a Line is drawn
        /// between the two end points it carries. The fully qualified type name fixes the reference
        /// to that class, whatever else the imported namespaces hold.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line1 { get { return _Line1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Line1 = value; } }
        /// <summary>
        /// ZeiritsuKikan stands apart from the numbered sets. It has no suffix and is the only text
        /// box declared among the line and the labels.
        /// </summary>
        private TextBox ZeiritsuKikan { get { return _ZeiritsuKikan; } [MethodImpl(MethodImplOptions.Synchronized)] set { _ZeiritsuKikan = value; } }
        /// <summary>
        /// From here to the end, every member is a Label from the section report model and every
        /// name starts with lbl. lblKazeiUriageDaka has four labels, numbered 2 to 5.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageDaka2 { get { return _lblKazeiUriageDaka2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageDaka2 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageDaka3 { get { return _lblKazeiUriageDaka3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageDaka3 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageDaka4 { get { return _lblKazeiUriageDaka4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageDaka4 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageDaka5 { get { return _lblKazeiUriageDaka5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageDaka5 = value; } }
        /// <summary>
        /// lblHenkanTaika has six labels, numbered 2 to 7. Label suffixes here run higher than the
        /// text-box set numbers 1 to 5, and the code gives no mapping from a label number to a
        /// text-box set.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaika2 { get { return _lblHenkanTaika2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaika2 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaika3 { get { return _lblHenkanTaika3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaika3 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaika4 { get { return _lblHenkanTaika4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaika4 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaika5 { get { return _lblHenkanTaika5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaika5 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaika6 { get { return _lblHenkanTaika6; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaika6 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaika7 { get { return _lblHenkanTaika7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaika7 = value; } }
        /// <summary>
        /// lblKazeiUriageZeinuki is declared 2 through 8 and then 1, eight labels in all. C# gives
        /// member order no meaning, so the late 1 behaves exactly like the others.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki2 { get { return _lblKazeiUriageZeinuki2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki2 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki3 { get { return _lblKazeiUriageZeinuki3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki3 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki4 { get { return _lblKazeiUriageZeinuki4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki4 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki5 { get { return _lblKazeiUriageZeinuki5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki5 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki6 { get { return _lblKazeiUriageZeinuki6; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki6 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki7 { get { return _lblKazeiUriageZeinuki7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki7 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki8 { get { return _lblKazeiUriageZeinuki8; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki8 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageZeinuki1 { get { return _lblKazeiUriageZeinuki1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblKazeiUriageZeinuki1 = value; } }
        /// <summary>
        /// lblHenkanTaikaZeinuki follows the same pattern: 2 through 8, then 1 at the end, eight
        /// labels.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki2 { get { return _lblHenkanTaikaZeinuki2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki2 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki3 { get { return _lblHenkanTaikaZeinuki3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki3 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki4 { get { return _lblHenkanTaikaZeinuki4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki4 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki5 { get { return _lblHenkanTaikaZeinuki5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki5 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki6 { get { return _lblHenkanTaikaZeinuki6; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki6 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki7 { get { return _lblHenkanTaikaZeinuki7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki7 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki8 { get { return _lblHenkanTaikaZeinuki8; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki8 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaikaZeinuki1 { get { return _lblHenkanTaikaZeinuki1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanTaikaZeinuki1 = value; } }
        /// <summary>
        /// lblUriageZeigaku is declared in falling order, 8 down to 1. To find a label by number,
        /// search by its name, not by its position in this list.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku8 { get { return _lblUriageZeigaku8; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku8 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku7 { get { return _lblUriageZeigaku7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku7 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku6 { get { return _lblUriageZeigaku6; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku6 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku5 { get { return _lblUriageZeigaku5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku5 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku4 { get { return _lblUriageZeigaku4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku4 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku3 { get { return _lblUriageZeigaku3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku3 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku2 { get { return _lblUriageZeigaku2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku2 = value; } }
        private GrapeCity.ActiveReports.SectionReportModel.Label lblUriageZeigaku1 { get { return _lblUriageZeigaku1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblUriageZeigaku1 = value; } }
        /// <summary>
        /// lblHenkanZeigaku also counts down, starting from 8.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku8 { get { return _lblHenkanZeigaku8; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanZeigaku8 = value; } }
        /// <summary>
        /// Every setter takes the same instance monitor, so assignments from several threads run
        /// one at a time. Each holds the lock only for a single field store, one monitor enter and
        /// exit per assignment.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanZeigaku7 { get { return _lblHenkanZeigaku7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _lblHenkanZeigaku7 = value; } }
    }
}
