using System;

namespace TaskCalCC
{
    /// <summary>
    /// One disabled date.
    /// </summary>
    public interface _TypeDisableDateList
    {
        DateTime DisableDate { get; }
    }
}
