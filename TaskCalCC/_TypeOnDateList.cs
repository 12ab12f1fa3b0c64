using System;

namespace TaskCalCC
{
    /// <summary>
    /// One selected (on) date.
    /// </summary>
    public interface _TypeOnDateList
    {
        DateTime OnDate { get; }
    }
}
