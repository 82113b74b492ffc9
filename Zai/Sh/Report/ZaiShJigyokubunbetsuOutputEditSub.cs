/*
 * Declares the controls of a GrapeCity ActiveReports section report derived from ZaiFwAREditBase
 * as private fields: one Detail section, many Label and TextBox controls, 26 Line rules, an
 * integer and a DataTable. None of the fields has an initializer, so until some code in the class
 * assigns them, each reference-type field is null and the integer is zero. Most TextBox fields
 * come in families that share a stem and end in a digit from 1 to 5. The declaration order often
 * does not follow those digits, so the name is the only reliable way to find a member. Each field
 * is reached by name, so renaming one breaks every reference to it.
 */
using GrapeCity.ActiveReports;
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using System.Data;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	/// <summary>
	/// ZaiShJigyokubunbetsuOutputEditSub の概要の説明です。
	/// [ 事業区分別仕入控除税額計算表 ] ()
	/// </summary>
	[ClassVersionAttribute("10.0.0")]
	public partial class ZaiShJigyokubunbetsuOutputEditSub : Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
	{
		/// <summary>
		/// 必要なデザイナ変数です。
		/// </summary>
		private int m_currentDetailSourceRowIndex;
		/// <summary>
		/// Reference-type field with no initializer, so it is null until assigned; any code that
		/// reads rows or columns from it before the assignment throws NullReferenceException.
		/// </summary>
		private DataTable reportDataSource;
		/// <summary>
		/// In an ActiveReports section report, the Detail section is rendered once for each record
		/// the report reads, so any control placed in it repeats for every record; this field is
		/// the handle for that section.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Detail _Detail;
		/// <summary>
		/// The five Label fields _lblKojoShiire1 to _lblKojoShiire5 are separate from the eight
		/// fields _lblKojoShiire01 to _lblKojoShiire08 declared further down. The names differ only
		/// by a leading zero, so mixing up the two families still compiles but targets a different
		/// control.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire1;
		/// <summary>
		/// The 1-to-5 families are scattered through the list: _HenkanTaikaKomi1 is declared here,
		/// _HenkanTaikaKomi2 to 4 appear in descending order further down, and _HenkanTaikaKomi5
		/// comes much later. Look members up by name, not by position.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaKomi1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKomi1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKomi1;
		/// <summary>
		/// _UriageWariaiText, _ShohizeiText and _KazeiUriageText are three parallel families that
		/// each run 1 to 5. Here their members are interleaved by digit from 5 down to 2, and the
		/// digit-1 members are split off before and after that run.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariaiText1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariaiText5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _ShohizeiText5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageText5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariaiText4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _ShohizeiText4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageText4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariaiText3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _ShohizeiText3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageText3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariaiText2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _ShohizeiText2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageText2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _ShohizeiText1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageText1;
		/// <summary>
		/// The Kakko fields carry a two-digit suffix whose first digit runs 1 to 5 and whose second
		/// is 1 or 2, giving ten _HenkanZeigakuKakko and ten _UriageZeigakuKakko fields. Only the
		/// n1 members of _HenkanZeigakuKakko are declared in this block; the n2 members appear
		/// below beside the matching _UriageZeigakuKakko pair.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko51;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko41;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko31;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko21;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko11;
		/// <summary>
		/// _lblKei1 to _lblKei7 are seven Label fields, the same count as the seven _Zeiritsu
		/// TextBox fields that follow.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKei6;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKei7;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKei5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKei4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKei3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKei2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKei1;
		/// <summary>
		/// _Zeiritsu1 to _Zeiritsu7 run to 7, two more than the 1-to-5 families, so code that
		/// handles fields by digit across those families needs separate handling for _Zeiritsu6 and
		/// _Zeiritsu7.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Zeiritsu7;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Zeiritsu6;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Zeiritsu5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Zeiritsu4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Zeiritsu3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Zeiritsu2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Zeiritsu1;
		/// <summary>
		/// _lblHenkanTaika1 and _lblKazeiUriageDaka1 begin two Label families whose other members
		/// are declared much further down near _ZeiritsuKikan. Those members run 2 to 7 and 2 to 5
		/// respectively.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaika1;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageDaka1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKomi4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKomi3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKomi2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaKomi4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaKomi3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaKomi2;
		/// <summary>
		/// _KazeiUriageKomi, _KazeiUriageNuki (below) and _KazeiUriageZeinuki are three distinct
		/// 1-to-5 families sharing the _KazeiUriage stem. Nuki and Zeinuki are different names, so
		/// each must be referenced exactly as spelled.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageKomi5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageKomi4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageKomi3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageKomi2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageKomi1;
		/// <summary>
		/// A Line control draws a straight rule on the report. There are 26 Line fields in all,
		/// named _Line or _Line followed by a number. Nothing in these declarations sets their
		/// coordinates, so a name says nothing about where its rule sits.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line19;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line22;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line24;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line25;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line26;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line27;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line28;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line29;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line30;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line31;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line32;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line20;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line23;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageNuki1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageNuki2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageNuki3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageNuki4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageNuki5;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line21;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line6;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line7;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line8;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line9;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line10;
		/// <summary>
		/// From here the declarations step through digits 1 to 5. Each step holds the n1 and n2
		/// _UriageZeigakuKakko fields and the n2 _HenkanZeigakuKakko field, with the
		/// _UriageZeigakuKomi field for the next digit between steps. The step for digit 5 also
		/// carries _HenkanTaikaKomi5 and _HenkanZeigakuKomi5.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko11;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko12;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko12;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKomi2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko21;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko22;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko22;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKomi3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko31;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko32;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko32;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKomi4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko41;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko42;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko42;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaKomi5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKomi5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko51;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuKakko52;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKomi5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuKakko52;
		/// <summary>
		/// Each digit from 1 to 5 gets a block of eight TextBox fields, always in the same order:
		/// _HenkanTaikaNuki, _KazeiUriageZeinuki, _HenkanTaikaZeinuki, _UriageZeigakuNuki,
		/// _HenkanZeigakuNuki, _KazeiUriage, _Shohizei, then _UriageWariai.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaNuki1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageZeinuki1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaZeinuki1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuNuki1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuNuki1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriage1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Shohizei1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariai1;
		/// <summary>
		/// _KojoShiire1 is the only TextBox with the _KojoShiire stem, and the blocks for digits 2
		/// to 5 hold no counterpart. Any reference to _KojoShiire2 or higher names a field that
		/// does not exist and will not compile.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KojoShiire1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaNuki2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageZeinuki2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaZeinuki2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuNuki2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuNuki2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriage2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Shohizei2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariai2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaNuki3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageZeinuki3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaZeinuki3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuNuki3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuNuki3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriage3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Shohizei3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariai3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaNuki4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageZeinuki4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaZeinuki4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuNuki4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuNuki4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriage4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Shohizei4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariai4;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaNuki5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriageZeinuki5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanTaikaZeinuki5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageZeigakuNuki5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _HenkanZeigakuNuki5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _KazeiUriage5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _Shohizei5;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _UriageWariai5;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line1;
		/// <summary>
		/// _ZeiritsuKikan is a single TextBox with no numbered siblings.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox _ZeiritsuKikan;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageDaka2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageDaka3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageDaka4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageDaka5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaika2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaika3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaika4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaika5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaika6;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaika7;
		/// <summary>
		/// _lblKazeiUriageZeinuki, _lblHenkanTaikaZeinuki, _lblUriageZeigaku and _lblHenkanZeigaku
		/// each run 1 to 8, while the similarly named TextBox families run 1 to 5. Label and
		/// TextBox digits therefore cannot be paired one to one. The first two families are
		/// declared 2 to 8 with member 1 last.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki6;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki7;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki8;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriageZeinuki1;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki6;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki7;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki8;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanTaikaZeinuki1;
		/// <summary>
		/// This family and _lblHenkanZeigaku below are declared in descending order from 8 down to
		/// 1.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku8;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku7;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku6;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageZeigaku1;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku8;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku7;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku6;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblHenkanZeigaku1;
		/// <summary>
		/// _lblKazeiUriage runs 1 to 5, but _lblShohizei and _lblUriageWariai below run only 1 to
		/// 4. That is one fewer than the TextBox families _Shohizei and _UriageWariai, which run 1
		/// to 5.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriage5;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriage4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriage3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriage2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKazeiUriage1;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblShohizei4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblShohizei3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblShohizei2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblShohizei1;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageWariai4;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageWariai3;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageWariai2;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblUriageWariai1;
		/// <summary>
		/// _lblKojoShiire01 to _lblKojoShiire08 are eight Label fields declared in descending order
		/// from 08 down to 01.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire08;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire07;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire06;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire05;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire04;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire03;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire02;
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblKojoShiire01;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line2;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line11;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line3;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line4;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line;
		private GrapeCity.ActiveReports.SectionReportModel.Line _Line18;
		/// <summary>
		/// _lblVersion_1_0_17 is a Label whose text is not set by any of these declarations, so the
		/// digits in its name need not match what it displays.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label _lblVersion_1_0_17;
	}
}
