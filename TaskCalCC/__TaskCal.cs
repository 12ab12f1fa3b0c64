using System;
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    /// <summary>
    /// The control's source (event) interface; AxTaskCalEventMulticaster and __TaskCal_SinkHelper
    /// implement it to receive the six events.
    /// </summary>
    [Guid("F90D36EC-16B8-4186-A078-21DB1F45D544")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface __TaskCal
    {
        void AfterCalMove([In] short BfPage, [In] short BfYear, [In] short BfMonth, [In] short AfPage, [In] short AfYear, [In] short AfMonth);

        void BeforeCalMove([In] short BfPage, [In] short BfYear, [In] short BfMonth, [In] short AfPage, [In] short AfYear, [In] short AfMonth, [In][Out] ref bool Cancel);

        void AfterOffDate([In] DateTime OffDate, [In] object DateTag, [In] bool blnUserDate, [In] object UserDateTag, [In] bool blnHolyDay, [In] object HolyDayTag, [In] bool blnFurikae, [In] short intRokuyou, [In] string RokuyouName);

        void BeforeOffDate([In] DateTime OffDate, [In] object DateTag, [In] bool blnUserDate, [In] object UserDateTag, [In] bool blnHolyDay, [In] object HolyDayTag, [In] bool blnFurikae, [In] short intRokuyou, [In] string RokuyouName, [In][Out] ref bool Cancel);

        void AfterOnDate([In] DateTime OnDate, [In] object DateTag, [In] bool blnUserDate, [In] object UserDateTag, [In] bool blnHolyDay, [In] object HolyDayTag, [In] bool blnFurikae, [In] short intRokuyou, [In] string RokuyouName, [In][Out] ref int DBColor);

        void BeforeOnDate([In] DateTime OnDate, [In] object DateTag, [In] bool blnUserDate, [In] object UserDateTag, [In] bool blnHolyDay, [In] object HolyDayTag, [In] bool blnFurikae, [In] short intRokuyou, [In] string RokuyouName, [In][Out] ref bool Cancel);
    }
}
