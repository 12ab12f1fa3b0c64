using System;
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    /// <summary>
    /// Event sink delegate, hidden from COM; raised before a date turns off; setting Cancel to true through the ref parameter keeps the date on.
    /// </summary>
    [ComVisible(false)]
    public delegate void __TaskCal_BeforeOffDateEventHandler([In] DateTime OffDate, [In] object DateTag, [In] bool blnUserDate, [In] object UserDateTag, [In] bool blnHolyDay, [In] object HolyDayTag, [In] bool blnFurikae, [In] short intRokuyou, [In] string RokuyouName, [In][Out] ref bool Cancel);
}
