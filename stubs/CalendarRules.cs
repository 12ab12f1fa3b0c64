// Part of the stand-in for the calendar control (an ActiveX control that cannot be had here): the
// rules it computes dates by, Japan's national holidays and the rokuyou.
using System;
using System.Collections.Generic;
using System.Globalization;

namespace TaskCalOcx
{
    internal static class CalendarRules
    {
        /// <summary>The years whose holidays can be computed: the holiday law's first whole year to the equinox formula's last.</summary>
        internal const int FirstHolidayYear = 1949, LastHolidayYear = 2099;

        private static readonly string[] RokuyouNames = { "大安", "赤口", "先勝", "友引", "先負", "仏滅" };
        private static readonly JapaneseLunisolarCalendar Lunar = new JapaneseLunisolarCalendar();
        private static readonly Dictionary<int, List<TypeHolyDayListClass>> HolidayCache = new Dictionary<int, List<TypeHolyDayListClass>>();

        /// <summary>(lunar month + lunar day) mod 6, a leap month counting as the month it repeats; -1 outside the lunar calendar's range.</summary>
        internal static short Rokuyou(DateTime date)
        {
            if (date < Lunar.MinSupportedDateTime || date > Lunar.MaxSupportedDateTime) return -1;
            int year = Lunar.GetYear(date), month = Lunar.GetMonth(date);
            int leap = Lunar.GetLeapMonth(year, Lunar.GetEra(date));
            if (leap > 0 && month >= leap) month--;
            return (short)((month + Lunar.GetDayOfMonth(date)) % 6);
        }

        internal static string RokuyouName(short rokuyou)
        {
            return rokuyou < 0 ? "" : RokuyouNames[rokuyou];
        }

        /// <summary>The year's holidays in date order, substitute holidays and citizens' holidays included; empty outside the computable years.</summary>
        internal static List<TypeHolyDayListClass> Holidays(int year)
        {
            List<TypeHolyDayListClass> list;
            if (HolidayCache.TryGetValue(year, out list)) return list;
            list = new List<TypeHolyDayListClass>();
            HolidayCache[year] = list;
            if (year < FirstHolidayYear || year > LastHolidayYear) return list;
            SortedDictionary<DateTime, string> named = NationalHolidays(year);
            SortedDictionary<DateTime, string> rest = new SortedDictionary<DateTime, string>();
            foreach (DateTime day in named.Keys)
            {
                if (day.DayOfWeek != DayOfWeek.Sunday || day < new DateTime(1973, 4, 12)) continue;
                DateTime next = day.AddDays(1);
                if (year >= 2007) while (named.ContainsKey(next)) next = next.AddDays(1);
                if (!named.ContainsKey(next)) rest[next] = null;
            }
            for (DateTime day = new DateTime(year, 1, 2); day < new DateTime(year, 12, 31); day = day.AddDays(1))
            {
                if (day < new DateTime(1985, 12, 27) || named.ContainsKey(day) || rest.ContainsKey(day)) continue;
                if (year < 2007 && day.DayOfWeek == DayOfWeek.Sunday) continue;
                if (named.ContainsKey(day.AddDays(-1)) && named.ContainsKey(day.AddDays(1))) rest[day] = "国民の休日";
            }
            foreach (KeyValuePair<DateTime, string> r in rest) named[r.Key] = r.Value;
            foreach (KeyValuePair<DateTime, string> h in named) list.Add(new TypeHolyDayListClass(h.Key, h.Value ?? "振替休日", h.Value == null));
            return list;
        }

        private static SortedDictionary<DateTime, string> NationalHolidays(int y)
        {
            SortedDictionary<DateTime, string> h = new SortedDictionary<DateTime, string>();
            Action<int, int, string> add = (m, d, name) => h[new DateTime(y, m, d)] = name;
            add(1, 1, "元日");
            add(1, y < 2000 ? 15 : NthWeekday(y, 1, 2, DayOfWeek.Monday), "成人の日");
            if (y >= 1967) add(2, 11, "建国記念の日");
            if (y >= 2020) add(2, 23, "天皇誕生日");
            int offset = y - 1980, leapDays = y < 1980 ? (y - 1983) / 4 : offset / 4;
            add(3, (int)((y < 1980 ? 20.8357 : 20.8431) + 0.242194 * offset - leapDays), "春分の日");
            add(4, 29, y < 1989 ? "天皇誕生日" : y < 2007 ? "みどりの日" : "昭和の日");
            add(5, 3, "憲法記念日");
            if (y >= 2007) add(5, 4, "みどりの日");
            add(5, 5, "こどもの日");
            if (y == 2020 || y == 2021) add(7, y == 2020 ? 23 : 22, "海の日");
            else if (y >= 1996) add(7, y < 2003 ? 20 : NthWeekday(y, 7, 3, DayOfWeek.Monday), "海の日");
            if (y == 2020 || y == 2021) add(8, y == 2020 ? 10 : 8, "山の日");
            else if (y >= 2016) add(8, 11, "山の日");
            if (y >= 1966) add(9, y < 2003 ? 15 : NthWeekday(y, 9, 3, DayOfWeek.Monday), "敬老の日");
            add(9, (int)((y < 1980 ? 23.2588 : 23.2488) + 0.242194 * offset - leapDays), "秋分の日");
            if (y == 2020 || y == 2021) add(7, y == 2020 ? 24 : 23, "スポーツの日");
            else if (y >= 1966) add(10, y < 2000 ? 10 : NthWeekday(y, 10, 2, DayOfWeek.Monday), y < 2020 ? "体育の日" : "スポーツの日");
            add(11, 3, "文化の日");
            add(11, 23, "勤労感謝の日");
            if (y >= 1989 && y <= 2018) add(12, 23, "天皇誕生日");
            if (y == 1959) add(4, 10, "皇太子明仁親王の結婚の儀");
            if (y == 1989) add(2, 24, "昭和天皇の大喪の礼");
            if (y == 1990) add(11, 12, "即位礼正殿の儀");
            if (y == 1993) add(6, 9, "皇太子徳仁親王の結婚の儀");
            if (y == 2019) add(5, 1, "天皇の即位の日");
            if (y == 2019) add(10, 22, "即位礼正殿の儀");
            return h;
        }

        /// <summary>The day of the month of the nth given weekday; past the month's end when there is none.</summary>
        internal static int NthWeekday(int year, int month, int n, DayOfWeek weekday)
        {
            int first = (int)new DateTime(year, month, 1).DayOfWeek;
            return 1 + ((int)weekday - first + 7) % 7 + (n - 1) * 7;
        }
    }
}
