using System;

namespace TaskCalCC
{
    /// <summary>
    /// One calendar page: its number (from 1), year and month, last date, day count, whether it is the first or last page and whether its year is a leap year.
    /// </summary>
    public interface _TypePage
    {
        short Page { get; }

        short Year { get; }

        short Month { get; }

        DateTime MLastDate { get; }

        short DateCount { get; }

        bool FirstPage { get; }

        bool LastPage { get; }

        bool UruDoshi { get; }
    }
}
