using System;
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    /// <summary>
    /// Event sink delegate, hidden from COM; raised after a date turns off (On → Off) with the date and its tag, user-date, holiday, substitute-holiday and rokuyou values.
    /// </summary>
    [ComVisible(false)]
    public delegate void __TaskCal_AfterOffDateEventHandler([In] DateTime OffDate, [In] object DateTag, [In] bool blnUserDate, [In] object UserDateTag, [In] bool blnHolyDay, [In] object HolyDayTag, [In] bool blnFurikae, [In] short intRokuyou, [In] string RokuyouName);
}
