using System.Runtime.InteropServices;

namespace TaskCalCC
{
    /// <summary>
    /// The .NET events of the __TaskCal source interface; __TaskCal_EventProvider connects them.
    /// </summary>
    [ComEventInterface(typeof(__TaskCal), typeof(__TaskCal_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface __TaskCal_Event
    {
        event __TaskCal_AfterCalMoveEventHandler AfterCalMove;

        event __TaskCal_BeforeCalMoveEventHandler BeforeCalMove;

        event __TaskCal_AfterOffDateEventHandler AfterOffDate;

        event __TaskCal_BeforeOffDateEventHandler BeforeOffDate;

        event __TaskCal_AfterOnDateEventHandler AfterOnDate;

        event __TaskCal_BeforeOnDateEventHandler BeforeOnDate;
    }
}
