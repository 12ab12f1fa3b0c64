/*
 * Declares a calendar object's COM dual interface for .NET, so managed code calls the native
 * object through runtime interop instead of any managed body. Each member except the leading
 * placeholder is an InternalCall with runtime code type, forwarded to the native object, and
 * because the interface is dual the declaration order must match the native vtable exactly.
 * Indexed getters take a date, an index, a page, or a year and month, and return interface
 * references, a bool or a short. The other methods move between pages, mark or clear dates, set
 * colours and tags, or export a date range.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    /// <summary>
    /// FDual makes the members reachable both through the vtable and through IDispatch by DispId,
    /// and FHidden keeps the interface out of object browsers. ComImport tells the runtime the type
    /// is defined by native COM under the Guid below.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("35221D81-098E-44FB-89B0-F103B16C360C")]
    [ComImport]
    public interface _TaskCal
    {
        /// <summary>
        /// Placeholder that reserves vtable slots ahead of the declared members, so the first real
        /// method lands in the slot the native object expects. Removing it, or inserting or
        /// reordering members, shifts every later call to the wrong native function.
        /// </summary>
        [SpecialName]
        void _VtblGap7_482();

        /// <summary>
        /// SpecialName getters with arguments act as indexed property accessors, but C# calls them
        /// as plain methods, for example get_DateInfo(someDate). The returned pointer is wrapped as
        /// a runtime-callable wrapper for the named interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027240)]
        [return: MarshalAs(UnmanagedType.Interface)]
        TypeDateInfo get_DateInfo([In] DateTime P_Date);

        /// <summary>
        /// None of these members uses PreserveSig, so a failing HRESULT from the native call
        /// surfaces as a thrown exception, such as COMException, rather than as a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027239)]
        [return: MarshalAs(UnmanagedType.Interface)]
        TypeHolyDayList get_CurHolyDays([In] short Index);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027238)]
        [return: MarshalAs(UnmanagedType.Interface)]
        TypeUserDateList get_CurUserDays([In] short Index);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027237)]
        [return: MarshalAs(UnmanagedType.Interface)]
        TypeHolyDayList get_YearHolyDays([In] short Index);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027236)]
        [return: MarshalAs(UnmanagedType.Interface)]
        TypeUserDateList get_YearUserDays([In] short Index);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027235)]
        [return: MarshalAs(UnmanagedType.Interface)]
        TypePage get_PageInfo([In] short P_Page);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027227)]
        [return: MarshalAs(UnmanagedType.Interface)]
        TypeDisableDateList get_DisableDays([In] short Index);

        /// <summary>
        /// Returns a bool rather than an interface, so no wrapper object is created for this
        /// lookup. Default COM interface marshaling converts the native VARIANT_BOOL into the
        /// managed bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027225)]
        bool get_OnExists([In] DateTime P_Date);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027224)]
        bool get_DisableExists([In] DateTime P_Date);

        /// <summary>
        /// The three [In][Out] ref shorts are sent to the native side and copied back after the
        /// call. The caller's P_Month, P_Num and P_w may therefore hold different values once the
        /// DateTime is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809555)]
        DateTime WhNumWday([In] short P_Year, [In][Out] ref short P_Month, [In][Out] ref short P_Num, [In][Out] ref short P_w);

        /// <summary>
        /// Both arguments are ref, so the year and month passed in can come back changed alongside
        /// the returned DateTime.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809556)]
        DateTime MLastDate([In][Out] ref short P_Year, [In][Out] ref short P_Month);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809557)]
        bool UruDoshi([In] short P_Year);

        /// <summary>
        /// P_Option is marshaled as a BSTR, and a null string reaches the native side as a null
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809558)]
        void SortOnDays([In][MarshalAs(UnmanagedType.BStr)] string P_Option);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809559)]
        void ClearOnDays();

        /// <summary>
        /// The two trailing parameters are VARIANTs, since UnmanagedType.Struct on object means
        /// VARIANT. When a caller omits them, the DefaultParameterValue string is sent in their
        /// place, not an empty or missing argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809560)]
        void RestrictPage([In] short P_FromYear, [In] short P_FromMonth, [In] short P_ToYear, [In] short P_ToMonth, [In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.Struct)] object P_InitYear, [In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.Struct)] object P_InitMonth);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809561)]
        void AddDisableDate([In] DateTime P_Date);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809562)]
        void RemoveDisableDate([In] DateTime P_Date);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809563)]
        void RemoveOnDate([In] DateTime P_Date);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809564)]
        void ClearDisableDays();

        /// <summary>
        /// P_DBColor is a VARIANT. Leaving it out sends the string "Default", so the native side
        /// receives a string unless the caller supplies another value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809567)]
        void AddOnDate([In] DateTime P_Date, [In][Optional][DefaultParameterValue("Default")][MarshalAs(UnmanagedType.Struct)] object P_DBColor);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809570)]
        void Reset();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809571)]
        void AddPage([In] short P_Year, [In] short P_Month);

        /// <summary>
        /// Unlike the other indexed getters, this one returns a plain short, with no interface
        /// wrapper involved.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027214)]
        short get_ymPage([In] short P_Year, [In] short P_Month);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809577)]
        void MoveNextCal();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809578)]
        void MovePrevCal();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809579)]
        void MoveFirstCal();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809580)]
        void MoveLastCal();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809588)]
        void MoveDirectCal([In] short P_Year, [In] short P_Month);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809589)]
        void MoveDirectPage([In] short P_Page);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809593)]
        void GetYearHolyDays([In] short P_Year);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809594)]
        void GetYearUserDays([In] short P_Year);

        /// <summary>
        /// P_Tag is marshaled as a VARIANT, so it must be a value COM can represent; a managed
        /// object with no VARIANT form makes the call fail during marshaling, before the native
        /// method runs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809600)]
        void RegDateTag([In] DateTime P_Date, [In][MarshalAs(UnmanagedType.Struct)] object P_Tag);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809601)]
        void ClearDateTag();

        /// <summary>
        /// P_FilePath and P_HV travel as BSTRs. A call giving only the two dates and the path sends
        /// false for P_OverWrite and "V" for P_HV.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809602)]
        void CalExport([In] DateTime P_FromDate, [In] DateTime P_ToDate, [In][MarshalAs(UnmanagedType.BStr)] string P_FilePath, [In][Optional][DefaultParameterValue(false)] bool P_OverWrite, [In][Optional][DefaultParameterValue("V")][MarshalAs(UnmanagedType.BStr)] string P_HV);

        /// <summary>
        /// P_Color crosses as a 32-bit int passed by value, with no conversion on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809603)]
        void SetDFColor([In] DateTime P_Date, [In] int P_Color);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809604)]
        void ReSetDFColor([In] DateTime P_Date);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809605)]
        void ReSetAllDFColor();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809606)]
        void SetDBColor([In] DateTime P_Date, [In] int P_Color);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809607)]
        void ReSetDBColor([In] DateTime P_Date);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809608)]
        void ReSetAllDBColor();
    }
}
