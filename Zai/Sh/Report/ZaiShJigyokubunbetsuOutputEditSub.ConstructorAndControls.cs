/*
 * Wires a section report's lifecycle events in its constructor and exposes its layout controls
 * through private properties backed by underscore-prefixed fields. The constructor subscribes the
 * ReportStart, DataInitialize and ReportEnd handlers, resets m_currentDetailSourceRowIndex to
 * zero, runs InitializeComponent and then sets Category to ZaiFwConst.Category.Sh. Every property
 * pairs a plain getter with a setter marked MethodImplOptions.Synchronized, so writes lock on the
 * report instance while reads take no lock. Only the Detail property does more than store its
 * value: it moves the Detail_Format handler from the previously held section to the new one.
 */
using System;

using Jalnorex.Ixvorio.Zai.Fw.Report;

using GrapeCity.ActiveReports.SectionReportModel;
using Jalnorex.Ixvorio.Zai.Fw.Data;
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public partial class ZaiShJigyokubunbetsuOutputEditSub : ZaiFwAREditBase
	{
		#region Constructor
		/// <summary>
		/// Constructor
		/// </summary>
		public ZaiShJigyokubunbetsuOutputEditSub() : base()
		{
			// The : base() call has already run ZaiFwAREditBase's constructor by this point, so
			// these subscriptions are added to a base object that has finished its own setup; each
			// += adds one subscription, so a report constructed once calls each handler once per
			// raised event.
			ReportStart += ZaiShJigyokubunbetsuOutputEditSub_ReportStart;
			// The handlers are attached before InitializeComponent runs, so they are already in
			// place whatever that call does to the report.
			DataInitialize += ZaiShJigyokubunbetsuOutputEditSub_DataInitialize;
			// These three lines are the constructor's only event subscriptions; Detail_Format is
			// wired through the Detail setter instead, so it follows whichever section is stored
			// there rather than being fixed at construction.
			ReportEnd += ZaiShJigyokubunbetsuOutputEditSub_ReportEnd;
			// The row index is an instance field, so every new report object starts again from
			// zero; it is set before InitializeComponent and before the constructor returns, so
			// the report's handlers first see zero unless other code changes it.
			m_currentDetailSourceRowIndex = 0;

			// InitializeComponent runs after the subscriptions and the index reset but before
			// Category is assigned, so anything it does sees the handlers attached and the index
			// at zero, while Category still holds whatever the base constructor left.
			InitializeComponent();

			// Category is assigned last, so this value replaces any Category that the base
			// constructor or InitializeComponent may have set.
			Category = ZaiFwConst.Category.Sh;
		}
		#endregion



		#region Detail_Format
		/// <summary>
		/// Format
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Detail Detail
		{
			// Returns the section held in _Detail, or null if none has been stored; reading has no
			// side effects and never touches the Format subscription.
			get
			{
				return _Detail;
			}
			// Synchronized makes the setter lock on this report instance, so two threads swapping
			// the section cannot interleave the detach, store and attach steps; the getter takes
			// no lock.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// A new delegate is built on every set, yet the -= below still finds the earlier
				// subscription, because two delegates compare equal when they name the same method
				// on the same target object.
				System.EventHandler e = new System.EventHandler(Detail_Format);
				// The null check lets the first assignment, when no section is held yet, skip
				// detaching; it also covers the case where null was stored by an earlier set.
				if (_Detail != null)
				{
					// Detaching from the outgoing section first stops it from raising
					// Detail_Format on this report once replaced; for example, setting the same
					// section twice detaches then re-attaches it, leaving one subscription rather
					// than two.
					_Detail.Format -= e;
				}
				// Code in this class that wrote _Detail directly instead of going through this
				// property would skip both the detach and the attach, leaving Detail_Format tied
				// to the wrong section or to none.
				_Detail = value;
				// Storing null ends the set here: the old section has been detached and
				// Detail_Format is left subscribed to no section through this property until a
				// non-null one is stored.
				if (_Detail != null)
				{
					// Each non-null section receives one Detail_Format subscription from this
					// setter; setting section A and then section B leaves A with none and B with
					// one.
					_Detail.Format += e;
				}
			}
		}
		#endregion

		#region lblKojoShiire5
		/// <summary>
		/// Like every control accessor below, this one is private, so only code inside this partial
		/// class can reach it, not even classes that derive from this report.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire5
		{
			// The getter returns _lblKojoShiire5 without locking; it yields null until a value is
			// stored, and using a member on that null result throws NullReferenceException.
			get
			{
				return _lblKojoShiire5;
			}
			// All setters in the class share one lock, the report instance itself, so setting two
			// different controls from two threads still runs one after the other even though their
			// fields differ.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Storing simply replaces the previous reference; because no events are wired to
				// labels here, swapping one needs no detach step, unlike the Detail setter.
				_lblKojoShiire5 = value;
			}
		}
		#endregion

		#region lblKojoShiire4
		/// <summary>
		/// lblKojoShiire1 through lblKojoShiire5 share one shape; the numeral is part of each name
		/// only, and nothing in these accessors ties one label to another.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire4
		{
			get
			{
				return _lblKojoShiire4;
			}
			// The lock taken by Synchronized is re-entrant, so a thread that already holds the
			// report's lock, for instance inside another of these setters, can enter this one
			// without blocking.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKojoShiire4 = value;
			}
		}
		#endregion

		#region lblKojoShiire3
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire3
		{
			get
			{
				return _lblKojoShiire3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKojoShiire3 = value;
			}
		}
		#endregion

		#region lblKojoShiire2
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire2
		{
			get
			{
				return _lblKojoShiire2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKojoShiire2 = value;
			}
		}
		#endregion

		#region lblKojoShiire1
		/// <summary>
		/// Renaming a control means renaming the property, its underscore field and the return and
		/// store that use it together, because the getter and setter name the field directly.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojoShiire1
		{
			get
			{
				return _lblKojoShiire1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKojoShiire1 = value;
			}
		}
		#endregion

		#region HenkanTaikaKomi1
		/// <summary>
		/// TextBox accessors follow the same pattern as the labels; the getter hands back the text
		/// box object itself, so changing its properties changes the control the report holds.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanTaikaKomi1
		{
			get
			{
				return _HenkanTaikaKomi1;
			}
			// Because the getter is not synchronized, a read on one thread while another thread
			// runs this setter is not ordered by the lock; only writers exclude one another.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// No value check is made before storing, so null is accepted and the getter will
				// then return null.
				_HenkanTaikaKomi1 = value;
			}
		}
		#endregion

		#region UriageZeigakuKomi1
		/// <summary>
		/// Where a property sits in the class has no bearing on behaviour; UriageZeigakuKomi1 is
		/// declared apart from its numbered siblings further down, and the accessors could be
		/// reordered freely.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKomi1
		{
			get
			{
				return _UriageZeigakuKomi1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKomi1 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKomi1
		/// <summary>
		/// HenkanZeigakuKomi1 through HenkanZeigakuKomi4 each wrap their own backing field, so
		/// storing one never alters another.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKomi1
		{
			get
			{
				return _HenkanZeigakuKomi1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKomi1 = value;
			}
		}
		#endregion

		#region UriageWariaiText1
		/// <summary>
		/// UriageWariaiText1 to UriageWariaiText5 each wrap a separate field; their numbers match
		/// the ShohizeiText and KazeiUriageText sets only by name, as nothing here links the
		/// groups.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageWariaiText1
		{
			get
			{
				return _UriageWariaiText1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageWariaiText1 = value;
			}
		}
		#endregion

		#region UriageWariaiText5
		/// <summary>
		/// Reading this property repeatedly returns the same reference each time until a setter
		/// stores a different one.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageWariaiText5
		{
			get
			{
				return _UriageWariaiText5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageWariaiText5 = value;
			}
		}
		#endregion

		#region ShohizeiText5
		/// <summary>
		/// Setting the value it already holds stores the same reference again and has no other
		/// effect, since nothing beyond the field assignment happens in the setter.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiText5
		{
			get
			{
				return _ShohizeiText5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ShohizeiText5 = value;
			}
		}
		#endregion

		#region KazeiUriageText5
		/// <summary>
		/// KazeiUriageText1 through KazeiUriageText5 are TextBox wrappers with no event wiring, so
		/// adding a handler to any of them would need the detach-then-attach steps used by Detail.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageText5
		{
			get
			{
				return _KazeiUriageText5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageText5 = value;
			}
		}
		#endregion

		#region UriageWariaiText4
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageWariaiText4
		{
			get
			{
				return _UriageWariaiText4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageWariaiText4 = value;
			}
		}
		#endregion

		#region ShohizeiText4
		private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiText4
		{
			get
			{
				return _ShohizeiText4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ShohizeiText4 = value;
			}
		}
		#endregion

		#region KazeiUriageText4
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageText4
		{
			get
			{
				return _KazeiUriageText4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageText4 = value;
			}
		}
		#endregion

		#region UriageWariaiText3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageWariaiText3
		{
			get
			{
				return _UriageWariaiText3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageWariaiText3 = value;
			}
		}
		#endregion

		#region ShohizeiText3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiText3
		{
			get
			{
				return _ShohizeiText3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ShohizeiText3 = value;
			}
		}
		#endregion

		#region KazeiUriageText3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageText3
		{
			get
			{
				return _KazeiUriageText3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageText3 = value;
			}
		}
		#endregion

		#region UriageWariaiText2
		/// <summary>
		/// The 2 set of UriageWariaiText, ShohizeiText and KazeiUriageText follows the same
		/// get-and-locked-set pair as the other numbered sets.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageWariaiText2
		{
			get
			{
				return _UriageWariaiText2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageWariaiText2 = value;
			}
		}
		#endregion

		#region ShohizeiText2
		private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiText2
		{
			get
			{
				return _ShohizeiText2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ShohizeiText2 = value;
			}
		}
		#endregion

		#region KazeiUriageText2
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageText2
		{
			get
			{
				return _KazeiUriageText2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageText2 = value;
			}
		}
		#endregion

		#region ShohizeiText1
		/// <summary>
		/// ShohizeiText1 and KazeiUriageText1 close the numbered Text sets that ran down from 5;
		/// each is independent of its higher-numbered siblings.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiText1
		{
			get
			{
				return _ShohizeiText1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ShohizeiText1 = value;
			}
		}
		#endregion

		#region KazeiUriageText1
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageText1
		{
			get
			{
				return _KazeiUriageText1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageText1 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko51
		/// <summary>
		/// The Kakko properties carry two-digit suffixes; HenkanZeigakuKakko11 to 51 here and the
		/// 12, 22 and 32 variants further down are separate fields with no shared state.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko51
		{
			get
			{
				return _HenkanZeigakuKakko51;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko51 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko41
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko41
		{
			get
			{
				return _HenkanZeigakuKakko41;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko41 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko31
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko31
		{
			get
			{
				return _HenkanZeigakuKakko31;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko31 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko21
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko21
		{
			get
			{
				return _HenkanZeigakuKakko21;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko21 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko11
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko11
		{
			get
			{
				return _HenkanZeigakuKakko11;
			}
			// Writing the underscore field directly from elsewhere in the class would bypass this
			// lock but otherwise store the same reference, because the setter does nothing else.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko11 = value;
			}
		}
		#endregion

		#region lblKei6
		/// <summary>
		/// lblKei1 through lblKei7 form the largest label set here; declaration runs 6, 7, then 5
		/// down to 1, and that order does not matter to the accessors.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKei6
		{
			get
			{
				return _lblKei6;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKei6 = value;
			}
		}
		#endregion

		#region lblKei7
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKei7
		{
			get
			{
				return _lblKei7;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKei7 = value;
			}
		}
		#endregion

		#region lblKei5
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKei5
		{
			get
			{
				return _lblKei5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKei5 = value;
			}
		}
		#endregion

		#region lblKei4
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKei4
		{
			get
			{
				return _lblKei4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKei4 = value;
			}
		}
		#endregion

		#region lblKei3
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKei3
		{
			get
			{
				return _lblKei3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKei3 = value;
			}
		}
		#endregion

		#region lblKei2
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKei2
		{
			get
			{
				return _lblKei2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKei2 = value;
			}
		}
		#endregion

		#region lblKei1
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKei1
		{
			get
			{
				return _lblKei1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKei1 = value;
			}
		}
		#endregion

		#region Zeiritsu7
		/// <summary>
		/// Zeiritsu1 through Zeiritsu7 are TextBox wrappers numbered 1 to 7, matching the lblKei
		/// set only by count; nothing here connects a Zeiritsu box to a lblKei label.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu7
		{
			get
			{
				return _Zeiritsu7;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Zeiritsu7 = value;
			}
		}
		#endregion

		#region Zeiritsu6
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu6
		{
			get
			{
				return _Zeiritsu6;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Zeiritsu6 = value;
			}
		}
		#endregion

		#region Zeiritsu5
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu5
		{
			get
			{
				return _Zeiritsu5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Zeiritsu5 = value;
			}
		}
		#endregion

		#region Zeiritsu4
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu4
		{
			get
			{
				return _Zeiritsu4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Zeiritsu4 = value;
			}
		}
		#endregion

		#region Zeiritsu3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu3
		{
			get
			{
				return _Zeiritsu3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Zeiritsu3 = value;
			}
		}
		#endregion

		#region Zeiritsu2
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu2
		{
			get
			{
				return _Zeiritsu2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Zeiritsu2 = value;
			}
		}
		#endregion

		#region Zeiritsu1
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Zeiritsu1
		{
			get
			{
				return _Zeiritsu1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Zeiritsu1 = value;
			}
		}
		#endregion

		#region lblHenkanTaika1
		/// <summary>
		/// lblHenkanTaika1 and lblKazeiUriageDaka1 are single labels without numbered siblings in
		/// this class, wrapped like the rest.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkanTaika1
		{
			get
			{
				return _lblHenkanTaika1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblHenkanTaika1 = value;
			}
		}
		#endregion

		#region lblKazeiUriageDaka1
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriageDaka1
		{
			get
			{
				return _lblKazeiUriageDaka1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblKazeiUriageDaka1 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKomi4
		/// <summary>
		/// HenkanZeigakuKomi4, 3 and 2 are declared here while HenkanZeigakuKomi1 sits earlier; all
		/// four behave identically.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKomi4
		{
			get
			{
				return _HenkanZeigakuKomi4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKomi4 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKomi3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKomi3
		{
			get
			{
				return _HenkanZeigakuKomi3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKomi3 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKomi2
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKomi2
		{
			get
			{
				return _HenkanZeigakuKomi2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKomi2 = value;
			}
		}
		#endregion

		#region HenkanTaikaKomi4
		/// <summary>
		/// HenkanTaikaKomi2 to 4 sit here while HenkanTaikaKomi1 is declared earlier; each getter
		/// returns only its own field, null if never set.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanTaikaKomi4
		{
			get
			{
				return _HenkanTaikaKomi4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanTaikaKomi4 = value;
			}
		}
		#endregion

		#region HenkanTaikaKomi3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanTaikaKomi3
		{
			get
			{
				return _HenkanTaikaKomi3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanTaikaKomi3 = value;
			}
		}
		#endregion

		#region HenkanTaikaKomi2
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanTaikaKomi2
		{
			get
			{
				return _HenkanTaikaKomi2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanTaikaKomi2 = value;
			}
		}
		#endregion

		#region KazeiUriageKomi5
		/// <summary>
		/// KazeiUriageKomi1 through KazeiUriageKomi5 are stored without checks, so storing null or
		/// replacing one leaves the other four untouched.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageKomi5
		{
			get
			{
				return _KazeiUriageKomi5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageKomi5 = value;
			}
		}
		#endregion

		#region KazeiUriageKomi4
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageKomi4
		{
			get
			{
				return _KazeiUriageKomi4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageKomi4 = value;
			}
		}
		#endregion

		#region KazeiUriageKomi3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageKomi3
		{
			get
			{
				return _KazeiUriageKomi3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageKomi3 = value;
			}
		}
		#endregion

		#region KazeiUriageKomi2
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageKomi2
		{
			get
			{
				return _KazeiUriageKomi2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageKomi2 = value;
			}
		}
		#endregion

		#region KazeiUriageKomi1
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageKomi1
		{
			get
			{
				return _KazeiUriageKomi1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageKomi1 = value;
			}
		}
		#endregion

		#region Line19
		/// <summary>
		/// Line properties expose ActiveReports SectionReportModel.Line objects through the same
		/// get and locked set pair; as with the labels, storing one attaches no event.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line Line19
		{
			get
			{
				return _Line19;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line19 = value;
			}
		}
		#endregion

		#region Line22
		private GrapeCity.ActiveReports.SectionReportModel.Line Line22
		{
			get
			{
				return _Line22;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line22 = value;
			}
		}
		#endregion

		#region Line24
		private GrapeCity.ActiveReports.SectionReportModel.Line Line24
		{
			get
			{
				return _Line24;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line24 = value;
			}
		}
		#endregion

		#region Line25
		private GrapeCity.ActiveReports.SectionReportModel.Line Line25
		{
			get
			{
				return _Line25;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line25 = value;
			}
		}
		#endregion

		#region Line26
		/// <summary>
		/// Line19 through Line32 are numbered without gaps from 19 to 32, but each property is
		/// independent and the numbers carry no behaviour in these accessors.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line Line26
		{
			get
			{
				return _Line26;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line26 = value;
			}
		}
		#endregion

		#region Line27
		private GrapeCity.ActiveReports.SectionReportModel.Line Line27
		{
			get
			{
				return _Line27;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line27 = value;
			}
		}
		#endregion

		#region Line28
		private GrapeCity.ActiveReports.SectionReportModel.Line Line28
		{
			get
			{
				return _Line28;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line28 = value;
			}
		}
		#endregion

		#region Line29
		private GrapeCity.ActiveReports.SectionReportModel.Line Line29
		{
			get
			{
				return _Line29;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line29 = value;
			}
		}
		#endregion

		#region Line30
		private GrapeCity.ActiveReports.SectionReportModel.Line Line30
		{
			get
			{
				return _Line30;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line30 = value;
			}
		}
		#endregion

		#region Line31
private GrapeCity.ActiveReports.SectionReportModel.Line Line31
		{
			get
			{
				return _Line31;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line31 = value;
			}
		}
		#endregion

		#region Line32
		private GrapeCity.ActiveReports.SectionReportModel.Line Line32
		{
			get
			{
				return _Line32;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line32 = value;
			}
		}
		#endregion

		#region Line20
		/// <summary>
		/// Line20 and Line23 are declared after Line32 rather than in numeric order; position in
		/// the class changes nothing.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line Line20
		{
			get
			{
				return _Line20;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line20 = value;
			}
		}
		#endregion

		#region Line23
		private GrapeCity.ActiveReports.SectionReportModel.Line Line23
		{
			get
			{
				return _Line23;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line23 = value;
			}
		}
		#endregion

		#region KazeiUriageNuki1
		/// <summary>
		/// KazeiUriageNuki1 through KazeiUriageNuki5 mirror the KazeiUriageKomi set in shape; the
		/// two sets share no fields.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageNuki1
		{
			get
			{
				return _KazeiUriageNuki1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageNuki1 = value;
			}
		}
		#endregion

		#region KazeiUriageNuki2
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageNuki2
		{
			get
			{
				return _KazeiUriageNuki2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageNuki2 = value;
			}
		}
		#endregion

		#region KazeiUriageNuki3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageNuki3
		{
			get
			{
				return _KazeiUriageNuki3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageNuki3 = value;
			}
		}
		#endregion

		#region KazeiUriageNuki4
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageNuki4
		{
			get
			{
				return _KazeiUriageNuki4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageNuki4 = value;
			}
		}
		#endregion

		#region KazeiUriageNuki5
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageNuki5
		{
			get
			{
				return _KazeiUriageNuki5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_KazeiUriageNuki5 = value;
			}
		}
		#endregion

		#region Line21
		/// <summary>
		/// Line21 completes the run from Line19 to Line32 declared above.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line Line21
		{
			get
			{
				return _Line21;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line21 = value;
			}
		}
		#endregion

		#region Line6
		/// <summary>
		/// Line6 through Line10 are a second run of line wrappers, unconnected to the Line19 to
		/// Line32 run beyond sharing the Line type.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line Line6
		{
			get
			{
				return _Line6;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line6 = value;
			}
		}
		#endregion

		#region Line7
		private GrapeCity.ActiveReports.SectionReportModel.Line Line7
		{
			get
			{
				return _Line7;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line7 = value;
			}
		}
		#endregion

		#region Line8
		private GrapeCity.ActiveReports.SectionReportModel.Line Line8
		{
			get
			{
				return _Line8;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line8 = value;
			}
		}
		#endregion

		#region Line9
		private GrapeCity.ActiveReports.SectionReportModel.Line Line9
		{
			get
			{
				return _Line9;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line9 = value;
			}
		}
		#endregion

		#region Line10
		private GrapeCity.ActiveReports.SectionReportModel.Line Line10
		{
			get
			{
				return _Line10;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Line10 = value;
			}
		}
		#endregion

		#region UriageZeigakuKakko11
		/// <summary>
		/// UriageZeigakuKakko11 and 12 start paired two-digit sets that continue with 21, 22, 31
		/// and 32; each pair is two separate fields.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKakko11
		{
			get
			{
				return _UriageZeigakuKakko11;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKakko11 = value;
			}
		}
		#endregion

		#region UriageZeigakuKakko12
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKakko12
		{
			get
			{
				return _UriageZeigakuKakko12;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKakko12 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko12
		/// <summary>
		/// HenkanZeigakuKakko12 joins HenkanZeigakuKakko11 declared earlier; the second digit
		/// distinguishes separate fields and nothing else.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko12
		{
			get
			{
				return _HenkanZeigakuKakko12;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko12 = value;
			}
		}
		#endregion

		#region UriageZeigakuKomi2
		/// <summary>
		/// UriageZeigakuKomi2 continues the set begun by UriageZeigakuKomi1 earlier in the class,
		/// with the same unsynchronized read and locked write.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKomi2
		{
			get
			{
				return _UriageZeigakuKomi2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKomi2 = value;
			}
		}
		#endregion

		#region UriageZeigakuKakko21
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKakko21
		{
			get
			{
				return _UriageZeigakuKakko21;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKakko21 = value;
			}
		}
		#endregion

		#region UriageZeigakuKakko22
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKakko22
		{
			get
			{
				return _UriageZeigakuKakko22;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKakko22 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko22
		/// <summary>
		/// HenkanZeigakuKakko22 and 32 follow the same shape as the 12 variant; storing one
		/// replaces only its own field.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko22
		{
			get
			{
				return _HenkanZeigakuKakko22;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko22 = value;
			}
		}
		#endregion

		#region UriageZeigakuKomi3
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKomi3
		{
			get
			{
				return _UriageZeigakuKomi3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKomi3 = value;
			}
		}
		#endregion

		#region UriageZeigakuKakko31
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKakko31
		{
			get
			{
				return _UriageZeigakuKakko31;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKakko31 = value;
			}
		}
		#endregion

		#region UriageZeigakuKakko32
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKakko32
		{
			get
			{
				return _UriageZeigakuKakko32;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKakko32 = value;
			}
		}
		#endregion

		#region HenkanZeigakuKakko32
		private GrapeCity.ActiveReports.SectionReportModel.TextBox HenkanZeigakuKakko32
		{
			get
			{
				return _HenkanZeigakuKakko32;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_HenkanZeigakuKakko32 = value;
			}
		}
		#endregion

		#region UriageZeigakuKomi4
		/// <summary>
		/// UriageZeigakuKomi4 is the last accessor in the class; like all the control properties,
		/// it returns null until a value is stored and locks the report instance while storing.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox UriageZeigakuKomi4
		{
			get
			{
				return _UriageZeigakuKomi4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UriageZeigakuKomi4 = value;
			}
		}
		#endregion
	}
}
