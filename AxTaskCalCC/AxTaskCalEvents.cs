/*
 * Turns each TaskCal callback into an ordinary event. AxTaskCalEventMulticaster receives a
 * callback, packs its arguments into the matching __TaskCal_*Event object, and passes that object
 * to the corresponding Raise method on the AxTaskCal it was built with, using that parent as the
 * sender. The event classes are plain mutable holders; their constructors copy every argument into
 * a public field of the same name. For the three Before callbacks the cancel flag, and for
 * AfterOnDate the dBColor value, are read back from the event object after the Raise call and
 * written to the caller's ref parameter, so handlers can answer the caller. The delegates at the
 * end give the handler signature for each event object. Warning 1591, about missing XML
 * documentation on public members, is switched off here and restored at the end.
 */
#pragma warning disable 1591

namespace AxTaskCalCC {

    /// <param name="bfYear">移動前の年</param>
    /// <param name="bfMonth">移動前の月</param>
    /// <param name="afPage">移動後のページ</param>
    /// <param name="afMonth">移動後の月</param>
    /// <param name="afYear">移動後の年</param>
    public class __TaskCal_AfterCalMoveEvent {
        /// <summary>
        /// Fields prefixed bf hold the page, year and month before the move, and fields prefixed af
        /// hold them after it. Nothing in this class checks their ranges.
        /// </summary>
        public short bfPage;
        public short bfYear;
        public short bfMonth;
        public short afPage;
        public short afYear;
        public short afMonth;
        public __TaskCal_AfterCalMoveEvent(short bfPage, short bfYear, short bfMonth, short afPage, short afYear, short afMonth) {
            this.bfPage = bfPage;
            this.bfYear = bfYear;
            this.bfMonth = bfMonth;
            this.afPage = afPage;
            this.afYear = afYear;
            this.afMonth = afMonth;
        }
    }

    /// <param name="bfYear">移動前の年</param>
    /// <param name="bfMonth">移動前の月</param>
    /// <param name="afPage">移動後のページ</param>
    /// <param name="afMonth">移動後の月</param>
    /// <param name="afYear">移動後の年</param>
    public class __TaskCal_BeforeCalMoveEvent {
        public short bfPage;
        public short bfYear;
        public short bfMonth;
        public short afPage;
        public short afYear;
        public short afMonth;
        /// <summary>
        /// This starts with the value the caller passed in. If a handler changes an incoming false
        /// to true, BeforeCalMove copies that true back to the caller's ref cancel once the Raise
        /// call returns.
        /// </summary>
        public bool cancel;
        public __TaskCal_BeforeCalMoveEvent(short bfPage, short bfYear, short bfMonth, short afPage, short afYear, short afMonth, bool cancel) {
            this.bfPage = bfPage;
            this.bfYear = bfYear;
            this.bfMonth = bfMonth;
            this.afPage = afPage;
            this.afYear = afYear;
            this.afMonth = afMonth;
            this.cancel = cancel;
        }
    }

    /// <param name="offDate">日付</param>
    /// <param name="blnUserDate">ユーザ休日かどうか</param>
    /// <param name="blnHolyDay">その日が祝日かどうか</param>
    /// <param name="intRokuyou">六曜の数値</param>
    /// <param name="rokuyouName">六曜の名前</param>
    public class __TaskCal_AfterOffDateEvent {
        public System.DateTime offDate;
        /// <summary>
        /// The tag fields are typed object and are passed through exactly as received, so they may
        /// be null and handlers must cast them themselves.
        /// </summary>
        public object dateTag;
        public bool blnUserDate;
        public object userDateTag;
        public bool blnHolyDay;
        public object holyDayTag;
        public bool blnFurikae;
        public short intRokuyou;
        public string rokuyouName;
        public __TaskCal_AfterOffDateEvent(System.DateTime offDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName) {
            this.offDate = offDate;
            this.dateTag = dateTag;
            this.blnUserDate = blnUserDate;
            this.userDateTag = userDateTag;
            this.blnHolyDay = blnHolyDay;
            this.holyDayTag = holyDayTag;
            this.blnFurikae = blnFurikae;
            this.intRokuyou = intRokuyou;
            this.rokuyouName = rokuyouName;
        }
    }

    /// <param name="offDate">日付</param>
    /// <param name="blnUserDate">ユーザ休日かどうか</param>
    /// <param name="blnHolyDay">その日が祝日かどうか</param>
    /// <param name="intRokuyou">六曜の数値</param>
    /// <param name="rokuyouName">六曜の名前</param>
    public class __TaskCal_BeforeOffDateEvent {
        public System.DateTime offDate;
        public object dateTag;
        public bool blnUserDate;
        public object userDateTag;
        public bool blnHolyDay;
        public object holyDayTag;
        public bool blnFurikae;
        public short intRokuyou;
        public string rokuyouName;
        /// <summary>
        /// BeforeOffDate copies cancel back to the caller after the Raise call, so it is the only
        /// field whose change reaches the caller. Edits to the other fields stay inside this
        /// object.
        /// </summary>
        public bool cancel;
        public __TaskCal_BeforeOffDateEvent(System.DateTime offDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, bool cancel) {
            this.offDate = offDate;
            this.dateTag = dateTag;
            this.blnUserDate = blnUserDate;
            this.userDateTag = userDateTag;
            this.blnHolyDay = blnHolyDay;
            this.holyDayTag = holyDayTag;
            this.blnFurikae = blnFurikae;
            this.intRokuyou = intRokuyou;
            this.rokuyouName = rokuyouName;
            this.cancel = cancel;
        }
    }

    /// <param name="onDate">DateTime型の日付</param>
    /// <param name="blnUserDate">ユーザ休日かどうか</param>
    /// <param name="blnHolyDay">その日が祝日かどうか</param>
    /// <param name="intRokuyou">六曜の数値</param>
    /// <param name="rokuyouName">六曜の名前</param>
    public class __TaskCal_AfterOnDateEvent {
        public System.DateTime onDate;
        public object dateTag;
        public bool blnUserDate;
        public object userDateTag;
        public bool blnHolyDay;
        public object holyDayTag;
        public bool blnFurikae;
        public short intRokuyou;
        public string rokuyouName;
        /// <summary>
        /// Unlike the other two After events, this one carries a value back. AfterOnDate copies
        /// dBColor into its ref parameter after the Raise call, so if a handler changes 0 to 255,
        /// the caller sees 255.
        /// </summary>
        public int dBColor;
        public __TaskCal_AfterOnDateEvent(System.DateTime onDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, int dBColor) {
            this.onDate = onDate;
            this.dateTag = dateTag;
            this.blnUserDate = blnUserDate;
            this.userDateTag = userDateTag;
            this.blnHolyDay = blnHolyDay;
            this.holyDayTag = holyDayTag;
            this.blnFurikae = blnFurikae;
            this.intRokuyou = intRokuyou;
            this.rokuyouName = rokuyouName;
            this.dBColor = dBColor;
        }
    }

    /// <param name="onDate">日付</param>
    /// <param name="blnUserDate">ユーザ休日かどうか</param>
    /// <param name="blnHolyDay">その日が祝日かどうか</param>
    /// <param name="intRokuyou">六曜の数値</param>
    /// <param name="rokuyouName">六曜の名前</param>
    public class __TaskCal_BeforeOnDateEvent {
        public System.DateTime onDate;
        public object dateTag;
        public bool blnUserDate;
        public object userDateTag;
        public bool blnHolyDay;
        public object holyDayTag;
        public bool blnFurikae;
        public short intRokuyou;
        public string rokuyouName;
        /// <summary>
        /// As with the other Before events, only this flag is written back to the caller. It is
        /// seeded with the caller's own value, so leaving it untouched changes nothing.
        /// </summary>
        public bool cancel;
        public __TaskCal_BeforeOnDateEvent(System.DateTime onDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, bool cancel) {
            this.onDate = onDate;
            this.dateTag = dateTag;
            this.blnUserDate = blnUserDate;
            this.userDateTag = userDateTag;
            this.blnHolyDay = blnHolyDay;
            this.holyDayTag = holyDayTag;
            this.blnFurikae = blnFurikae;
            this.intRokuyou = intRokuyou;
            this.rokuyouName = rokuyouName;
            this.cancel = cancel;
        }
    }

    /// <summary>
    /// Receives callbacks through the TaskCalCC.__TaskCal base type and forwards each one to the
    /// parent AxTaskCal. It holds no state beyond that parent reference.
    /// </summary>
    public class AxTaskCalEventMulticaster : TaskCalCC.__TaskCal {
        
        /// <summary>
        /// Set once by the constructor and used as both the target and the sender of every Raise
        /// call. A null parent would make each callback throw NullReferenceException.
        /// </summary>
        AxTaskCal parent;
        
        public AxTaskCalEventMulticaster(AxTaskCal parent) {
            this.parent = parent;
        }
        
        /// <summary>
        /// There are no ref parameters, so nothing flows back to the caller, and the event object
        /// is dropped after the Raise call.
        /// </summary>
        public virtual void AfterCalMove(short bfPage, short bfYear, short bfMonth, short afPage, short afYear, short afMonth) {
            __TaskCal_AfterCalMoveEvent e = new __TaskCal_AfterCalMoveEvent(bfPage, bfYear, bfMonth, afPage, afYear, afMonth);
            parent.RaiseOnAfterCalMove(parent, e);
        }
        
        /// <summary>
        /// The incoming cancel is wrapped so that handlers see the caller's current value and can
        /// change it.
        /// </summary>
        public virtual void BeforeCalMove(short bfPage, short bfYear, short bfMonth, short afPage, short afYear, short afMonth, ref bool cancel) {
            __TaskCal_BeforeCalMoveEvent e = new __TaskCal_BeforeCalMoveEvent(bfPage, bfYear, bfMonth, afPage, afYear, afMonth, cancel);
            parent.RaiseOnBeforeCalMove(parent, e);
            // This copy must stay after the Raise call, because copying earlier would lose any
            // change a handler makes. If the Raise call throws, this line is skipped and the
            // caller keeps its original cancel.
            cancel = e.cancel;
        }
        
        /// <summary>
        /// Forwards the date and its holiday and rokuyou details one way only. The caller gets
        /// nothing back.
        /// </summary>
        public virtual void AfterOffDate(System.DateTime offDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName) {
            __TaskCal_AfterOffDateEvent e = new __TaskCal_AfterOffDateEvent(offDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName);
            parent.RaiseOnAfterOffDate(parent, e);
        }
        
        /// <summary>
        /// Follows the same pattern as BeforeCalMove. For example, cancel comes in as false, a
        /// handler sets e.cancel to true, and the caller's variable becomes true after this method
        /// returns.
        /// </summary>
        public virtual void BeforeOffDate(System.DateTime offDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, ref bool cancel) {
            __TaskCal_BeforeOffDateEvent e = new __TaskCal_BeforeOffDateEvent(offDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName, cancel);
            parent.RaiseOnBeforeOffDate(parent, e);
            cancel = e.cancel;
        }
        
        /// <summary>
        /// The incoming dBColor seeds the event object, so if no handler touches it, the caller's
        /// own value is returned unchanged.
        /// </summary>
        public virtual void AfterOnDate(System.DateTime onDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, ref int dBColor) {
            __TaskCal_AfterOnDateEvent e = new __TaskCal_AfterOnDateEvent(onDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName, dBColor);
            parent.RaiseOnAfterOnDate(parent, e);
            // The copy-back comes after the Raise call for the same reason as the cancel copies. A
            // throwing handler leaves the caller's dBColor as it was.
            dBColor = e.dBColor;
        }
        
        /// <summary>
        /// Mirrors BeforeOffDate, with onDate in place of offDate. Only cancel is written back.
        /// </summary>
        public virtual void BeforeOnDate(System.DateTime onDate, object dateTag, bool blnUserDate, object userDateTag, bool blnHolyDay, object holyDayTag, bool blnFurikae, short intRokuyou, string rokuyouName, ref bool cancel) {
            __TaskCal_BeforeOnDateEvent e = new __TaskCal_BeforeOnDateEvent(onDate, dateTag, blnUserDate, userDateTag, blnHolyDay, holyDayTag, blnFurikae, intRokuyou, rokuyouName, cancel);
            parent.RaiseOnBeforeOnDate(parent, e);
            cancel = e.cancel;
        }
    }

    //----------------------------
    // デリゲートの定義
    //----------------------------
    public delegate void __TaskCal_AfterCalMoveEventHandler(object sender, __TaskCal_AfterCalMoveEvent e);
    public delegate void __TaskCal_AfterOffDateEventHandler(object sender, __TaskCal_AfterOffDateEvent e);
    public delegate void __TaskCal_AfterOnDateEventHandler(object sender, __TaskCal_AfterOnDateEvent e);
    /// <summary>
    /// Before handlers receive the event object itself, so setting e.cancel inside a handler is how
    /// they answer the multicaster. Replacing the whole object is not possible through this
    /// signature.
    /// </summary>
    public delegate void __TaskCal_BeforeCalMoveEventHandler(object sender, __TaskCal_BeforeCalMoveEvent e);
    public delegate void __TaskCal_BeforeOffDateEventHandler(object sender, __TaskCal_BeforeOffDateEvent e);
    public delegate void __TaskCal_BeforeOnDateEventHandler(object sender, __TaskCal_BeforeOnDateEvent e);
}

#pragma warning restore 1591
