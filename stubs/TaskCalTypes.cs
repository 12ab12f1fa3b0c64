// Part of the stand-in for the calendar control (an ActiveX control that cannot be had here): the
// objects its properties return, one class for each coclass interface of the type library.
using System;
using TaskCalCC;

namespace TaskCalOcx
{
    public sealed class TypePageClass : TypePage
    {
        internal TypePageClass(short page, DateTime month, bool firstPage, bool lastPage)
        {
            Page = page;
            Year = (short)month.Year;
            Month = (short)month.Month;
            DateCount = (short)DateTime.DaysInMonth(month.Year, month.Month);
            MLastDate = month.AddDays(DateCount - 1);
            FirstPage = firstPage;
            LastPage = lastPage;
            UruDoshi = DateTime.IsLeapYear(month.Year);
        }

        public short Page { get; private set; }
        public short Year { get; private set; }
        public short Month { get; private set; }
        public DateTime MLastDate { get; private set; }
        public short DateCount { get; private set; }
        public bool FirstPage { get; private set; }
        public bool LastPage { get; private set; }
        public bool UruDoshi { get; private set; }
    }

    public sealed class TypeHolyDayListClass : TypeHolyDayList
    {
        internal TypeHolyDayListClass(DateTime holyDay, string name, bool furikae)
        {
            HolyDay = holyDay;
            HolyDayTag = name;
            Furikae = furikae;
        }

        public DateTime HolyDay { get; private set; }
        public object HolyDayTag { get; private set; }
        public bool Furikae { get; private set; }
    }

    public sealed class TypeUserDateListClass : TypeUserDateList
    {
        internal TypeUserDateListClass(DateTime userDate, object name)
        {
            UserDate = userDate;
            UserDateTag = name;
        }

        public DateTime UserDate { get; private set; }
        public object UserDateTag { get; private set; }
    }

    public sealed class TypeDisableDateListClass : TypeDisableDateList
    {
        internal TypeDisableDateListClass(DateTime disableDate)
        {
            DisableDate = disableDate;
        }

        public DateTime DisableDate { get; private set; }
    }

    public sealed class TypeOnDateListClass : TypeOnDateList
    {
        internal TypeOnDateListClass(DateTime onDate)
        {
            OnDate = onDate;
        }

        public DateTime OnDate { get; private set; }
    }

    public sealed class TypeDateInfoClass : TypeDateInfo
    {
        public DateTime InfoDate { get; internal set; }
        public object Tag { get; internal set; }
        public bool blnOnDate { get; internal set; }
        public bool blnHolyDay { get; internal set; }
        public object TagHolyDay { get; internal set; }
        public bool blnFurikae { get; internal set; }
        public bool blnUserDate { get; internal set; }
        public object TagUserDate { get; internal set; }
        public bool blnDisableDate { get; internal set; }
        public short intRokuyou { get; internal set; }
        public object RokuyouName { get; internal set; }
    }

    public sealed class TypeCalErrorClass : TypeCalError
    {
        public short Num { get; internal set; }
        public string Description { get; internal set; }
    }
}
