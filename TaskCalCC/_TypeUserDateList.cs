using System;

namespace TaskCalCC
{
    /// <summary>
    /// One user date: its date and its name.
    /// </summary>
    public interface _TypeUserDateList
    {
        DateTime UserDate { get; }

        object UserDateTag { get; }
    }
}
