using System;

namespace TaskCalCC
{
    /// <summary>
    /// One holiday: its date, its name and whether it is a substitute holiday (振替休日).
    /// </summary>
    public interface _TypeHolyDayList
    {
        DateTime HolyDay { get; }

        object HolyDayTag { get; }

        bool Furikae { get; }
    }
}
