using System;
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    /// <summary>
    /// Event sink delegate, hidden from COM; raised after a date turns on; the handler may set the date's background colour through DBColor.
    /// </summary>
    [ComVisible(false)]
    public delegate void __TaskCal_AfterOnDateEventHandler([In] DateTime OnDate, [In] object DateTag, [In] bool blnUserDate, [In] object UserDateTag, [In] bool blnHolyDay, [In] object HolyDayTag, [In] bool blnFurikae, [In] short intRokuyou, [In] string RokuyouName, [In][Out] ref int DBColor);
}
