/*
 * Exposes a COM calendar control to .NET, along with the plumbing that carries its six events back
 * to managed handlers. TaskCalClass maps each method and property getter onto a dispatch member of
 * the control. __TaskCal_EventProvider finds the control's connection point on the first add to
 * any event, creates one __TaskCal_SinkHelper per handler, advises it and keeps it in a shared
 * list. When the control raises an event, it calls the sink's method, which forwards to that
 * sink's single delegate. Removing the last handler, or calling Dispose, unadvises the sinks and
 * releases the connection point, so a later add starts over; add, remove and Dispose all lock on
 * the provider instance.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace TaskCalCC
{
	/// <summary>
	/// Events are declared through the __TaskCal source interface; the doubled terminator ends the
	/// list of source interfaces for ComSourceInterfaces.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FControl), Guid("48C31464-9057-40B3-A641-83D3E25D0C9E"), ComSourceInterfaces("TaskCalCC.__TaskCal\0\0")]
	public class TaskCalClass : _TaskCal, TaskCal, __TaskCal_Event
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void _VtblGap7_482();
		/// <summary>
		/// The result comes back as a COM interface pointer typed as TypeDateInfo, and the same
		/// holds for the other getters below that return Type* objects. Calls go through IDispatch
		/// by DispId, so each number must match the control's member exactly, or the call reaches
		/// the wrong member or fails.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027240)][return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TypeDateInfo get_DateInfo([In] DateTime P_Date);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027239)][return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TypeHolyDayList get_CurHolyDays([In] short Index);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027238)][return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TypeUserDateList get_CurUserDays([In] short Index);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027237)][return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TypeHolyDayList get_YearHolyDays([In] short Index);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027236)][return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TypeUserDateList get_YearUserDays([In] short Index);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027235)][return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TypePage get_PageInfo([In] short P_Page);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027227)][return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TypeDisableDateList get_DisableDays([In] short Index);
		/// <summary>
		/// COM interop marshals the bool return from the control's VARIANT_BOOL, so callers see an
		/// ordinary true or false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027225)]
		public virtual extern bool get_OnExists([In] DateTime P_Date);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027224)]
		public virtual extern bool get_DisableExists([In] DateTime P_Date);
		/// <summary>
		/// Because of [In][Out] ref, the control may write new values into P_Month, P_Num and P_w,
		/// so callers must pass variables and read them again after the call; P_Year is input only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809555)]
		public virtual extern DateTime WhNumWday([In] short P_Year, [In][Out] ref short P_Month, [In][Out] ref short P_Num, [In][Out] ref short P_w);
		/// <summary>
		/// Both arguments are by reference, so the control can change the year and month the caller
		/// passed as well as returning the DateTime.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809556)]
		public virtual extern DateTime MLastDate([In][Out] ref short P_Year, [In][Out] ref short P_Month);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809557)]
		public virtual extern bool UruDoshi([In] short P_Year);
		/// <summary>
		/// The option string is marshaled as a BSTR, and passing null sends a null BSTR rather than
		/// an empty one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809558)]
		public virtual extern void SortOnDays([In][MarshalAs(UnmanagedType.BStr)] string P_Option);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809559)]
		public virtual extern void ClearOnDays();
		/// <summary>
		/// The two trailing object arguments travel as VARIANTs; a C# caller that omits them sends
		/// an empty string in each, not a missing value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809560)]
		public virtual extern void RestrictPage([In] short P_FromYear, [In] short P_FromMonth, [In] short P_ToYear, [In] short P_ToMonth, [In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.Struct)] object P_InitYear, [In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.Struct)] object P_InitMonth);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809561)]
		public virtual extern void AddDisableDate([In] DateTime P_Date);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809562)]
		public virtual extern void RemoveDisableDate([In] DateTime P_Date);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809563)]
		public virtual extern void RemoveOnDate([In] DateTime P_Date);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809564)]
		public virtual extern void ClearDisableDays();
		/// <summary>
		/// When P_DBColor is omitted, the string "Default" is sent as a VARIANT, so the control
		/// receives a string rather than an int in that case.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809567)]
		public virtual extern void AddOnDate([In] DateTime P_Date, [In][Optional][DefaultParameterValue("Default")][MarshalAs(UnmanagedType.Struct)] object P_DBColor);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809570)]
		public virtual extern void Reset();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809571)]
		public virtual extern void AddPage([In] short P_Year, [In] short P_Month);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027214)]
		public virtual extern short get_ymPage([In] short P_Year, [In] short P_Month);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809577)]
		public virtual extern void MoveNextCal();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809578)]
		public virtual extern void MovePrevCal();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809579)]
		public virtual extern void MoveFirstCal();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809580)]
		public virtual extern void MoveLastCal();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809588)]
		public virtual extern void MoveDirectCal([In] short P_Year, [In] short P_Month);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809589)]
		public virtual extern void MoveDirectPage([In] short P_Page);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809593)]
		public virtual extern void GetYearHolyDays([In] short P_Year);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809594)]
		public virtual extern void GetYearUserDays([In] short P_Year);
		/// <summary>
		/// P_Tag is any object, marshaled as a VARIANT, so the control stores whatever
		/// COM-convertible value it is given.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809600)]
		public virtual extern void RegDateTag([In] DateTime P_Date, [In][MarshalAs(UnmanagedType.Struct)] object P_Tag);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809601)]
		public virtual extern void ClearDateTag();
		/// <summary>
		/// Only the file path is required with the dates; P_OverWrite defaults to false and P_HV to
		/// "V" when a C# caller leaves them out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809602)]
		public virtual extern void CalExport([In] DateTime P_FromDate, [In] DateTime P_ToDate, [In][MarshalAs(UnmanagedType.BStr)] string P_FilePath, [In] bool P_OverWrite = false, [In][MarshalAs(UnmanagedType.BStr)] string P_HV = "V");
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809603)]
		public virtual extern void SetDFColor([In] DateTime P_Date, [In] int P_Color);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809604)]
		public virtual extern void ReSetDFColor([In] DateTime P_Date);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809605)]
		public virtual extern void ReSetAllDFColor();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809606)]
		public virtual extern void SetDBColor([In] DateTime P_Date, [In] int P_Color);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809607)]
		public virtual extern void ReSetDBColor([In] DateTime P_Date);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809608)]
		public virtual extern void ReSetAllDBColor();
		/// <summary>
		/// These events have no managed body; a handler attached here reaches the control through
		/// its event interface, not through storage in this class.
		/// </summary>
		public virtual extern event __TaskCal_AfterCalMoveEventHandler AfterCalMove;
		public virtual extern event __TaskCal_BeforeCalMoveEventHandler BeforeCalMove;
		public virtual extern event __TaskCal_AfterOffDateEventHandler AfterOffDate;
		public virtual extern event __TaskCal_BeforeOffDateEventHandler BeforeOffDate;
		public virtual extern event __TaskCal_AfterOnDateEventHandler AfterOnDate;
		public virtual extern event __TaskCal_BeforeOnDateEventHandler BeforeOnDate;
	}
	/// <summary>
	/// Implements the control's outgoing interface __TaskCal so the control can call into managed
	/// code. The provider sets exactly one of the six delegates on each instance, so the control's
	/// calls for the other five events reach a null field and do nothing.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public sealed class __TaskCal_SinkHelper : __TaskCal
	{
		/// <summary>
		/// The fields are public so the provider can set the delegate and read back the cookie
		/// after Advise.
		/// </summary>
		public __TaskCal_AfterCalMoveEventHandler m_AfterCalMoveDelegate;
		public __TaskCal_BeforeCalMoveEventHandler m_BeforeCalMoveDelegate;
		public __TaskCal_AfterOffDateEventHandler m_AfterOffDateDelegate;
		public __TaskCal_BeforeOffDateEventHandler m_BeforeOffDateDelegate;
		public __TaskCal_AfterOnDateEventHandler m_AfterOnDateDelegate;
		public __TaskCal_BeforeOnDateEventHandler m_BeforeOnDateDelegate;
		/// <summary>
		/// Cookie from Advise; Unadvise needs this exact value to detach the sink.
		/// </summary>
		public int m_dwCookie;
		/// <summary>
		/// With no delegate attached the event is dropped without error.
		/// </summary>
		public void AfterCalMove(short bfPage, short bfYear, short bfMonth, short afPage, short afYear, short afMonth)
		{
			if (m_AfterCalMoveDelegate != null)
			{
				m_AfterCalMoveDelegate(bfPage, bfYear, bfMonth, afPage, afYear, afMonth);
			}
		}
		/// <summary>
		/// cancel is passed by reference so the handler can set it to stop the page move; when no
		/// delegate is attached it keeps the value the control passed in.
		/// </summary>
		public void BeforeCalMove(short bfPage, short bfYear, short bfMonth, short afPage, short afYear, short afMonth, ref bool cancel)
		{
			if (m_BeforeCalMoveDelegate != null)
			{
				m_BeforeCalMoveDelegate(bfPage, bfYear, bfMonth, afPage, afYear, afMonth, ref cancel);
			}
		}
		/// <summary>
		/// All nine values are forwarded unchanged; no parameter is by reference, so nothing the
		/// handler does returns to the control.
		/// </summary>
		public void AfterOffDate(DateTime offDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName)
		{
			if (m_AfterOffDateDelegate != null)
			{
				m_AfterOffDateDelegate(offDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName);
			}
		}
		/// <summary>
		/// As with BeforeCalMove, cancel is left unchanged if nobody handles the event.
		/// </summary>
		public void BeforeOffDate(DateTime offDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, ref bool cancel)
		{
			if (m_BeforeOffDateDelegate != null)
			{
				m_BeforeOffDateDelegate(offDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName, ref cancel);
			}
		}
		/// <summary>
		/// dBColor is by reference, so the handler's value goes back to the control.
		/// </summary>
		public void AfterOnDate(DateTime onDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, ref int dBColor)
		{
			if (m_AfterOnDateDelegate != null)
			{
				m_AfterOnDateDelegate(onDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName, ref dBColor);
			}
		}
		/// <summary>
		/// The handler may set cancel to true to veto the date change; with no delegate attached,
		/// the control gets back the value it passed.
		/// </summary>
		public void BeforeOnDate(DateTime onDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, ref bool cancel)
		{
			if (m_BeforeOnDateDelegate != null)
			{
				m_BeforeOnDateDelegate(onDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName, ref cancel);
			}
		}
		/// <summary>
		/// Internal, so only this assembly creates sinks; cookie 0 and null delegates are replaced
		/// by Advise and by the provider's add.
		/// </summary>
		internal __TaskCal_SinkHelper()
		{
			this.m_dwCookie = 0;
			this.m_AfterCalMoveDelegate = null;
			this.m_BeforeCalMoveDelegate = null;
			this.m_AfterOffDateDelegate = null;
			this.m_BeforeOffDateDelegate = null;
			this.m_AfterOnDateDelegate = null;
			this.m_BeforeOnDateDelegate = null;
		}
	}
	internal sealed class __TaskCal_EventProvider : __TaskCal_Event, IDisposable
	{
		/// <summary>
		/// Kept for the provider's whole lifetime; Init asks it for the connection point again each
		/// time it runs after a teardown.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// One entry per advised sink across all six events; null before the first add, and again
		/// after the last remove or Dispose.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Null here is the signal that Init has not run or that everything has been torn down.
		/// </summary>
		private UCOMIConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Called lazily from the first add and again after the last remove has torn everything
		/// down; it replaces the sink list with a new empty one.
		/// </summary>
		private void Init()
		{
			// The connection point is looked up by the IID of the event interface __TaskCal.
			Guid interfaceId = typeof(__TaskCal).GUID;
			// If the control has no connection point for this IID, the failing HRESULT surfaces as
			// an exception, and the add that called Init throws before any sink is advised.
			this.m_ConnectionPointContainer.FindConnectionPoint(ref interfaceId, out this.m_ConnectionPoint);
			this.m_aEventSinkHelpers = new ArrayList();
		}
		public event __TaskCal_AfterCalMoveEventHandler AfterCalMove
		{
			// Synchronized locks on this instance, so adds and removes of all six events are
			// serialized against one another.
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				// Only the connection point is tested, because Init sets it and the list together,
				// and the last remove and Dispose clear both together.
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				// Each subscription gets its own sink and its own Advise cookie, so N handlers
				// across all six events mean N advised sinks on one connection point.
				__TaskCal_SinkHelper sinkHelper = new __TaskCal_SinkHelper();
				// The delegate is set after Advise, so an event fired in between reaches a sink
				// whose delegate is still null and is ignored.
				this.m_ConnectionPoint.Advise(sinkHelper, out sinkHelper.m_dwCookie);
				sinkHelper.m_AfterCalMoveDelegate = value;
				// The sink joins the list only after Advise has returned, so an Advise that throws
				// leaves no list entry without a cookie.
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				// The count is taken before removal; the loop breaks right after RemoveAt, so the
				// shifted indices are never read.
				int count = this.m_aEventSinkHelpers == null ? 0 : this.m_aEventSinkHelpers.Count;
				for (int index = 0; index < count; index++)
				{
					__TaskCal_SinkHelper sinkHelper = (__TaskCal_SinkHelper)this.m_aEventSinkHelpers[index];
					// Only the first sink holding an equal delegate is removed, so a handler added
					// twice must be removed twice.
					if (sinkHelper.m_AfterCalMoveDelegate != null && sinkHelper.m_AfterCalMoveDelegate.Equals(value))
					{
						this.m_aEventSinkHelpers.RemoveAt(index);
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
						// Count was read before RemoveAt, so 1 means the last sink just went; the
						// connection point is then released and nulled so the next add calls Init
						// again.
						if (1 >= count)
						{
							Marshal.ReleaseComObject(this.m_ConnectionPoint);
							this.m_ConnectionPoint = null;
							// After the last remove the list is null, as before the first add; a
							// remove then finds no sink and does nothing.
							this.m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Follows the same add and remove pattern as AfterCalMove; only the delegate field that is
		/// set and compared differs.
		/// </summary>
		public event __TaskCal_BeforeCalMoveEventHandler BeforeCalMove
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__TaskCal_SinkHelper sinkHelper = new __TaskCal_SinkHelper();
				this.m_ConnectionPoint.Advise(sinkHelper, out sinkHelper.m_dwCookie);
				// This sink carries only the BeforeCalMove delegate, so it is the only one whose
				// handler can set cancel for a page move.
				sinkHelper.m_BeforeCalMoveDelegate = value;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				int count = this.m_aEventSinkHelpers == null ? 0 : this.m_aEventSinkHelpers.Count;
				for (int index = 0; index < count; index++)
				{
					__TaskCal_SinkHelper sinkHelper = (__TaskCal_SinkHelper)this.m_aEventSinkHelpers[index];
					// The list is shared by all six events, so the loop also meets sinks advised
					// for other events; their field for this event is null, and they are skipped.
					if (sinkHelper.m_BeforeCalMoveDelegate != null && sinkHelper.m_BeforeCalMoveDelegate.Equals(value))
					{
						this.m_aEventSinkHelpers.RemoveAt(index);
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
						// For example, with one AfterCalMove sink and one BeforeCalMove sink,
						// count is 2, so removing the BeforeCalMove handler keeps the connection
						// point. Removing the other handler afterwards reads count 1 and tears
						// everything down.
						if (1 >= count)
						{
							Marshal.ReleaseComObject(this.m_ConnectionPoint);
							this.m_ConnectionPoint = null;
							this.m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Same pattern again; the shared list and the single connection point make a handler here
		/// count toward the teardown test of every event.
		/// </summary>
		public event __TaskCal_AfterOffDateEventHandler AfterOffDate
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__TaskCal_SinkHelper sinkHelper = new __TaskCal_SinkHelper();
				this.m_ConnectionPoint.Advise(sinkHelper, out sinkHelper.m_dwCookie);
				sinkHelper.m_AfterOffDateDelegate = value;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				int count = this.m_aEventSinkHelpers == null ? 0 : this.m_aEventSinkHelpers.Count;
				for (int index = 0; index < count; index++)
				{
					__TaskCal_SinkHelper sinkHelper = (__TaskCal_SinkHelper)this.m_aEventSinkHelpers[index];
					// Delegate Equals compares target and method, so a newly built delegate for
					// the same method on the same object still finds the sink.
					if (sinkHelper.m_AfterOffDateDelegate != null && sinkHelper.m_AfterOffDateDelegate.Equals(value))
					{
						this.m_aEventSinkHelpers.RemoveAt(index);
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
						if (1 >= count)
						{
							Marshal.ReleaseComObject(this.m_ConnectionPoint);
							this.m_ConnectionPoint = null;
							this.m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Same pattern; the sink created in this add is the one whose cancel value the control
		/// reads back for BeforeOffDate.
		/// </summary>
		public event __TaskCal_BeforeOffDateEventHandler BeforeOffDate
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__TaskCal_SinkHelper sinkHelper = new __TaskCal_SinkHelper();
				this.m_ConnectionPoint.Advise(sinkHelper, out sinkHelper.m_dwCookie);
				sinkHelper.m_BeforeOffDateDelegate = value;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				int count = this.m_aEventSinkHelpers == null ? 0 : this.m_aEventSinkHelpers.Count;
				for (int index = 0; index < count; index++)
				{
					__TaskCal_SinkHelper sinkHelper = (__TaskCal_SinkHelper)this.m_aEventSinkHelpers[index];
					if (sinkHelper.m_BeforeOffDateDelegate != null && sinkHelper.m_BeforeOffDateDelegate.Equals(value))
					{
						this.m_aEventSinkHelpers.RemoveAt(index);
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
						if (1 >= count)
						{
							Marshal.ReleaseComObject(this.m_ConnectionPoint);
							this.m_ConnectionPoint = null;
							this.m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		public event __TaskCal_AfterOnDateEventHandler AfterOnDate
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__TaskCal_SinkHelper sinkHelper = new __TaskCal_SinkHelper();
				this.m_ConnectionPoint.Advise(sinkHelper, out sinkHelper.m_dwCookie);
				// The handler stored here is the one whose dBColor value the sink passes back by
				// reference to the control.
				sinkHelper.m_AfterOnDateDelegate = value;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				int count = this.m_aEventSinkHelpers == null ? 0 : this.m_aEventSinkHelpers.Count;
				for (int index = 0; index < count; index++)
				{
					__TaskCal_SinkHelper sinkHelper = (__TaskCal_SinkHelper)this.m_aEventSinkHelpers[index];
					if (sinkHelper.m_AfterOnDateDelegate != null && sinkHelper.m_AfterOnDateDelegate.Equals(value))
					{
						this.m_aEventSinkHelpers.RemoveAt(index);
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
						if (1 >= count)
						{
							Marshal.ReleaseComObject(this.m_ConnectionPoint);
							this.m_ConnectionPoint = null;
							this.m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Same pattern as the other five events, for BeforeOnDate.
		/// </summary>
		public event __TaskCal_BeforeOnDateEventHandler BeforeOnDate
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__TaskCal_SinkHelper sinkHelper = new __TaskCal_SinkHelper();
				this.m_ConnectionPoint.Advise(sinkHelper, out sinkHelper.m_dwCookie);
				sinkHelper.m_BeforeOnDateDelegate = value;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				int count = this.m_aEventSinkHelpers == null ? 0 : this.m_aEventSinkHelpers.Count;
				for (int index = 0; index < count; index++)
				{
					__TaskCal_SinkHelper sinkHelper = (__TaskCal_SinkHelper)this.m_aEventSinkHelpers[index];
					// If no sink holds an equal delegate, the loop ends without a change, so
					// removing a handler that was never added does nothing.
					if (sinkHelper.m_BeforeOnDateDelegate != null && sinkHelper.m_BeforeOnDateDelegate.Equals(value))
					{
						this.m_aEventSinkHelpers.RemoveAt(index);
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
						if (1 >= count)
						{
							Marshal.ReleaseComObject(this.m_ConnectionPoint);
							this.m_ConnectionPoint = null;
							this.m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// The argument must implement the connection point container interface; the cast throws
		/// InvalidCastException otherwise, here rather than at the first add.
		/// </summary>
		public __TaskCal_EventProvider(object connectionPointContainer)
		{
			this.m_ConnectionPointContainer = (UCOMIConnectionPointContainer)connectionPointContainer;
		}
		/// <summary>
		/// Dispose unadvises every sink still attached and releases the connection point, as the
		/// last remove does; a later add calls Init again.
		/// </summary>
		[MethodImpl(MethodImplOptions.Synchronized)]
		public void Dispose()
		{
			// With no add yet, or after the last remove, the connection point is null and only
			// SuppressFinalize runs, so a second Dispose does nothing more.
			if (this.m_ConnectionPoint != null)
			{
				// Sinks for all six events are unadvised in list order, each with the cookie
				// stored when it was advised.
				foreach (__TaskCal_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
				{
					this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
				}
				Marshal.ReleaseComObject(this.m_ConnectionPoint);
				this.m_ConnectionPoint = null;
				this.m_aEventSinkHelpers = null;
			}
			// Runs whether or not any sinks were attached, so the runtime never finalizes a
			// disposed provider.
			GC.SuppressFinalize(this);
		}
	}
}
