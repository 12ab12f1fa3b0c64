using System;

namespace TaskCalCC
{
    /// <summary>
    /// What the control knows of one date: tag, selection, holiday, user date, disabled state and rokuyou.
    /// </summary>
    public interface _TypeDateInfo
    {
        DateTime InfoDate { get; }

        object Tag { get; }

        bool blnOnDate { get; }

        bool blnHolyDay { get; }

        object TagHolyDay { get; }

        bool blnFurikae { get; }

        bool blnUserDate { get; }

        object TagUserDate { get; }

        bool blnDisableDate { get; }

        short intRokuyou { get; }

        object RokuyouName { get; }
    }
}
