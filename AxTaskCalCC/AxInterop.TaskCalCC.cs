/*
 * Exposes an ActiveX control that works with dates, months and pages to Windows Forms by deriving
 * from AxHost and forwarding each typed member to the control's interface. AttachInterfaces stores
 * that interface in ocx, CreateSink links the control's event source to a multicaster built around
 * this wrapper, and DetachSink drops that link. Every property and method checks ocx first and
 * throws InvalidActiveXStateException while it is null; otherwise it forwards the call, converting
 * only fonts and colors. Control events travel through the multicaster into the internal RaiseOn
 * methods, which invoke the delegate chains kept by the public event accessors. Three overloads
 * call through reflection so that optional arguments can be left as Missing.Value.
 */
namespace AxTaskCalCC {
    
    
    /// <summary>
    ///Represents the ActiveX version of the TaskCal control
    ///</summary>
    [System.Windows.Forms.AxHost.ClsidAttribute("{48c31464-9057-40b3-a641-83d3e25d0c9e}")]
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    [System.ComponentModel.DefaultEventAttribute("BeforeOnDate")]
    public class AxTaskCal : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Stays null until AttachInterfaces succeeds. Every member checks it first and throws
        /// InvalidActiveXStateException rather than calling into a control that is not there.
        /// </summary>
        private TaskCalCC.TaskCal___v0 ocx;
        
        /// <summary>
        /// Created in CreateSink with a reference back to this wrapper and handed to the connection
        /// point as the sink object, it is the path by which the control's events reach the RaiseOn
        /// methods. Storing it in a field keeps the sink reachable from the wrapper after
        /// CreateSink returns. Each CreateSink call builds a new instance and overwrites this
        /// field, and DetachSink never clears it.
        /// </summary>
        private AxTaskCalEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Holds the event connection made in CreateSink. DetachSink disconnects through it.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        
        /// <summary>
        /// Each of the six handler fields holds a multicast delegate chain built by the matching
        /// event's add and remove accessors. A field is null while the event has no subscribers.
        /// </summary>
        private __TaskCal_AfterCalMoveEventHandler afterCalMoveHandler;
        
        /// <summary>
        /// Written only by the BeforeCalMove add and remove accessors and read only by
        /// RaiseOnBeforeCalMove. Those three places must name this same field. If one of them
        /// pointed at another handler field, subscribers would be stored where the raise method
        /// never looks and would never run, with no error.
        /// </summary>
        private __TaskCal_BeforeCalMoveEventHandler beforeCalMoveHandler;
        
        /// <summary>
        /// AfterOffDate and BeforeOffDate keep separate chains, so subscribing to one never causes
        /// a handler to run for the other. Each RaiseOn method reads only its own field.
        /// </summary>
        private __TaskCal_AfterOffDateEventHandler afterOffDateHandler;
        
        private __TaskCal_BeforeOffDateEventHandler beforeOffDateHandler;
        
        /// <summary>
        /// Each event has its own delegate type, so a handler method must fit the signature of the
        /// event it is added to. The compiler rejects a mismatched handler at the += site rather
        /// than at raise time.
        /// </summary>
        private __TaskCal_AfterOnDateEventHandler afterOnDateHandler;
        
        /// <summary>
        /// Holds the handlers for BeforeOnDate, the class's default event. A handler that the
        /// Windows Forms designer creates when the control is double-clicked is added to this chain
        /// through the add accessor.
        /// </summary>
        private __TaskCal_BeforeOnDateEventHandler beforeOnDateHandler;
        
        /// <summary>
        /// The GUID passed to the base class must match the ClsidAttribute on the class. AxHost
        /// uses it to create the control, so the two must change together.
        /// </summary>
        public AxTaskCal() : 
                base("48c31464-9057-40b3-a641-83d3e25d0c9e") {
        }

        /// <summary>
        /// The ComAlias marks the underlying property as an OLE font. The getter and setter convert
        /// between System.Drawing.Font and that font type.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.StdFont")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027261)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Font CalFont {
            // The null check runs before any conversion. On a wrapper whose control is not
            // attached, either before AttachInterfaces or after it failed, the getter throws
            // instead of returning a default Font. The exception carries the member name and
            // PropertyGet, so its message tells which member was touched too early.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // GetFontFromIFont builds a new managed Font from the control's current font, so
                // changing the returned object does not change the control. Assign CalFont again
                // to apply a change.
                return System.Windows.Forms.AxHost.GetFontFromIFont(this.ocx.CalFont);
            }
            // The ocx check comes first here too, so no OLE font is built for a control that is
            // not there. Font size, bold and italic also exist as separate properties. Setting
            // CalFont sends a whole font, and the wrapper does not reconcile it with those
            // separate values.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The converted font is cast to StdFont because the interop property is typed that
                // way.
                this.ocx.CalFont = ((stdole.StdFont)(System.Windows.Forms.AxHost.GetIFontFromFont(value)));
            }
        }
        
        /// <summary>
        /// CurOnDate is read-only in this wrapper. It has no setter, so code that assigns it fails
        /// to compile. Every property in this class carries DesignerSerializationVisibility.Hidden,
        /// so the Windows Forms designer writes no assignment for any of them into generated code,
        /// and such values must be set in code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027260)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object CurOnDate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurOnDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The control's value comes back boxed as object with no conversion. Unboxing
                // needs the exact stored type: casting a boxed short straight to int throws
                // InvalidCastException, while Convert.ToInt32 accepts it. Callers that do not know
                // the stored type should therefore convert rather than cast.
                return this.ocx.CurOnDate;
            }
        }
        
        /// <summary>
        /// The DispId ties this property to the id the control gives the same member in its
        /// dispatch interface. AxHost uses DispIdAttribute to find a property from an id the
        /// control reports, so the number must stay equal to the control's id and must not be
        /// edited on its own.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027259)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object LicenseKey {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LicenseKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reading LicenseKey is a live call like every getter here. It therefore throws
                // InvalidActiveXStateException whenever ocx has not been set, even though the
                // value is just an object passed through.
                return this.ocx.LicenseKey;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LicenseKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The assigned object goes to the control unchanged, and the wrapper keeps no
                // copy. A later read returns what the control reports, which need not be the same
                // object reference that was assigned.
                this.ocx.LicenseKey = value;
            }
        }

        /// <summary>
        /// The interop property stores an OLE color as a uint. The getter and setter translate it
        /// to and from System.Drawing.Color, and the other F and B color properties below follow
        /// the same pattern.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027258)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color FColorSunday {
            // Each read converts the control's current OLE color into a new Color. For example, a
            // stored value of 0x000000FF comes back as R 255, G 0, B 0, because in an OLE color
            // the lowest byte holds red, the next byte green and the third blue.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorSunday", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.FColorSunday);
            }
            // For the outgoing conversion, Color.Blue (R 0, G 0, B 255) is sent as 0x00FF0000. An
            // OLE color has no alpha channel, so a half-transparent Color is sent as its plain RGB
            // and reads back with alpha 255.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorSunday", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                // GetOleColorFromColor produces the OLE color value as the uint the interop
                // property takes.
                this.ocx.FColorSunday = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027257)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color FColorUserDate {
            // The wrapper caches no color. Every read crosses into the control and builds a fresh
            // Color. Compare colors read from here with ToArgb() rather than ==, because Color
            // equality also compares names and known-color state, not just the channel values.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorUserDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.FColorUserDate);
            }
            set {
                // A system color such as SystemColors.Window is not sent as RGB. The conversion
                // produces a value with the high bit set and a system color index, and the getter
                // maps such a value back to the matching system color.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorUserDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FColorUserDate = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        /// <summary>
        /// The ComAlias records that the control types this member as an unsigned 32-bit value.
        /// Callers only see Color here, unlike SetDBColor and SetDFColor, which take a raw int and
        /// do no conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027256)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color FColorSaturday {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorSaturday", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.FColorSaturday);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorSaturday", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FColorSaturday = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027255)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color BColorControl {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorControl", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.BColorControl);
            }
            set {
                // Without the null check, the next line would fail with a NullReferenceException
                // that names neither the member nor the kind of access.
                // InvalidActiveXStateException keeps that information, and every color setter here
                // performs the check before converting.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorControl", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BColorControl = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027254)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color BColorYoubi {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorYoubi", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.BColorYoubi);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorYoubi", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BColorYoubi = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027253)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color BColorOnDate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorOnDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.BColorOnDate);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorOnDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BColorOnDate = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        /// <summary>
        /// To add another color property, copy all three attributes along with it: the ComAlias, a
        /// DispId taken from the control for that member, and the Hidden serialization flag. Each
        /// property carries these separately, and nothing is inherited from its neighbours.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027252)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color BColorCell {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.BColorCell);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BColorCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BColorCell = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027251)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color FColorDisableDate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorDisableDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.FColorDisableDate);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorDisableDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FColorDisableDate = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027250)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color FColorWeekDay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorWeekDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.FColorWeekDay);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FColorWeekDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FColorWeekDay = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        /// <summary>
        /// CalBorderStyle, CalAppearance, Youbi, FirstYoubi, SpanPrev, SpanFore and Reki are all
        /// passed through untyped, as object. Any range rules for their values belong to the
        /// control, not to this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027249)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object CalBorderStyle {
            // CalBorderStyle comes back as whatever object the control returns. The wrapper maps
            // it to no enum, so callers compare or convert it themselves.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalBorderStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CalBorderStyle;
            }
            // Because it is typed as object, the setter accepts any value at compile time. An int,
            // a string or an enum value all compile, and only the control can accept or reject the
            // value when the call runs.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalBorderStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CalBorderStyle = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027248)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object CalAppearance {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalAppearance", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CalAppearance;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalAppearance", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CalAppearance = value;
            }
        }
        
        /// <summary>
        /// Read-only. It is exposed as object, just as the control's interop property returns it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027247)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object LimitDate {
            // The value is returned untyped. The wrapper does not turn it into a DateTime, so
            // callers convert it themselves and must handle whatever type the control actually
            // returns.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LimitDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LimitDate;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027246)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object Youbi {
            // Youbi and FirstYoubi are separate members with no link in this class. Setting one
            // through the wrapper does nothing to the other here; any relation between them lives
            // in the control.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Youbi", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Youbi;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Youbi", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Youbi = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027245)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object FirstYoubi {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FirstYoubi", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FirstYoubi;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FirstYoubi", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FirstYoubi = value;
            }
        }
        
        /// <summary>
        /// SpanPrev and SpanFore are forwarded separately. Setting both takes two calls, and the
        /// control sees the first new value before the second arrives, because nothing here applies
        /// them as a single change.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027244)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object SpanPrev {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SpanPrev", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SpanPrev;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SpanPrev", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SpanPrev = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027243)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object SpanFore {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SpanFore", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SpanFore;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SpanFore", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SpanFore = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027242)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object Reki {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Reki", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Reki;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Reki", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Reki = value;
            }
        }

        /// <summary>
        /// Hidden from the property grid because it returns a structured page type. Each read asks
        /// the control again.
        /// </summary>
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027234)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual TaskCalCC.TypePage CurPageInfo {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurPageInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CurPageInfo;
            }
        }
        
        /// <summary>
        /// These counts are shorts, as the control defines them. They are read fresh on every
        /// access, so the value can change after calls such as AddOnDate or ClearOnDays.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027233)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short OnDaysCount {
            // The count is a short, and the index getters such as get_OnDays take a short. A loop
            // counter kept as int must therefore be cast, as in get_OnDays((short)i). Counts above
            // 32767 cannot be represented on either side.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OnDaysCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OnDaysCount;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027232)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short CalPageCount {
            // Page numbers passed to MoveDirectPage and get_PageInfo are shorts too, and the
            // wrapper never compares them with this count. Any range handling lies with the
            // control.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalPageCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CalPageCount;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027231)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short CurHolyDaysCount {
            // CurHolyDaysCount and CurUserDaysCount sit beside get_CurHolyDays and
            // get_CurUserDays, but the wrapper does not tie a count to its getter. Reading the
            // count and then indexing are two separate calls into the control.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurHolyDaysCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CurHolyDaysCount;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027230)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short CurUserDaysCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurUserDaysCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CurUserDaysCount;
            }
        }
        
        /// <summary>
        /// Per the pattern of the methods below, the year counts reflect the most recent
        /// GetYearHolyDays or GetYearUserDays call, whose methods return nothing themselves.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027229)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short YearHolyDaysCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YearHolyDaysCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.YearHolyDaysCount;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027228)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short YearUserDaysCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YearUserDaysCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.YearUserDaysCount;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027226)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short DisableDaysCount {
            // The wrapper keeps no list of disabled dates. AddDisableDate, RemoveDisableDate and
            // ClearDisableDays forward straight to the control, and this count is read from the
            // control, so there is no local copy that could fall out of step.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisableDaysCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisableDaysCount;
            }
        }
       
        /// <summary>
        /// UseHolyDay, DateDefFile, UseMoveCmd, HolyDay, MultiSel, UserDate and the Tip properties
        /// below all pass an object both ways behind the same null check. None of them is given a
        /// typed wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027223)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object UseHolyDay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseHolyDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UseHolyDay;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseHolyDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UseHolyDay = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027222)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object DateDefFile {
            // The value is forwarded as given, with no path or existence check in the wrapper. Any
            // file handling, and any failure from it, happens inside the control.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DateDefFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DateDefFile;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DateDefFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DateDefFile = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027221)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object UseMoveCmd {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseMoveCmd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UseMoveCmd;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseMoveCmd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UseMoveCmd = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027220)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object HolyDay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HolyDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HolyDay;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HolyDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.HolyDay = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027219)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object MultiSel {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultiSel", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MultiSel;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultiSel", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MultiSel = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027218)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object TipRokuyou {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipRokuyou", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TipRokuyou;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipRokuyou", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TipRokuyou = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027217)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object UserDate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UserDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UserDate;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UserDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UserDate = value;
            }
        }

        /// <summary>
        /// Hidden from the property grid. It returns the control's error structure as is.
        /// </summary>
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027216)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual TaskCalCC.TypeCalError CalError {
            // When ocx is null, this getter throws like every other member, so CalError cannot
            // describe why the control is missing. That state is reported only by the
            // InvalidActiveXStateException itself.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalError", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CalError;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027210)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object DispTag {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DispTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DispTag;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DispTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DispTag = value;
            }
        }
        
        /// <summary>
        /// Short-valued and passed through unchanged. The wrapper enforces no range on it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027209)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short DispTagLen {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DispTagLen", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DispTagLen;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DispTagLen", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DispTagLen = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027208)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object TipHolyDay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipHolyDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TipHolyDay;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipHolyDay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TipHolyDay = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027207)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object TipUserDate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipUserDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TipUserDate;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipUserDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TipUserDate = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027206)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object TipTag {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TipTag;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TipTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TipTag = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027205)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual short CalFontSize {
            // CalFontSize is a short, while CalFont carries its own size inside the Font object.
            // The wrapper keeps no link between them, so after setting CalFontSize, a read of
            // CalFont shows whatever the control reports.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFontSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CalFontSize;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFontSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CalFontSize = value;
            }
        }
        
        /// <summary>
        /// Bold and italic are separate bool properties beside CalFont. Which one takes priority
        /// when both are set is decided by the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CalFontBold {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFontBold", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CalFontBold;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFontBold", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CalFontBold = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027203)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CalFontItalic {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFontItalic", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CalFontItalic;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalFontItalic", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CalFontItalic = value;
            }
        }
        
        /// <summary>
        /// The two licensing flags are read-only. They are read from the control on each access.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027338)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool PubLicensed {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PubLicensed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PubLicensed;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027337)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool PubSampleLicensed {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PubSampleLicensed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PubSampleLicensed;
            }
        }
        
        /// <summary>
        /// The add and remove accessors are marked Synchronized, which locks on this instance.
        /// Subscribing and unsubscribing from several threads therefore cannot lose a handler from
        /// the delegate chain.
        /// </summary>
        public event __TaskCal_AfterCalMoveEventHandler AfterCalMove {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                // Delegate.Combine returns a new chain, and the field is replaced with that chain.
                // A raise already in progress keeps using the chain it read before the change.
                this.afterCalMoveHandler = ((__TaskCal_AfterCalMoveEventHandler)(System.Delegate.Combine(this.afterCalMoveHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                // Removing a handler that was never added leaves the chain unchanged. Removing the
                // last handler sets the field to null.
                this.afterCalMoveHandler = ((__TaskCal_AfterCalMoveEventHandler)(System.Delegate.Remove(this.afterCalMoveHandler, value)));
            }
        }
        
        /// <summary>
        /// Adding a null handler leaves the chain as it was, because Delegate.Combine with one null
        /// argument returns the other argument. Removing null likewise returns the chain unchanged.
        /// </summary>
        public event __TaskCal_BeforeCalMoveEventHandler BeforeCalMove {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.beforeCalMoveHandler = ((__TaskCal_BeforeCalMoveEventHandler)(System.Delegate.Combine(this.beforeCalMoveHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.beforeCalMoveHandler = ((__TaskCal_BeforeCalMoveEventHandler)(System.Delegate.Remove(this.beforeCalMoveHandler, value)));
            }
        }
        
        /// <summary>
        /// Adding the same handler twice puts it in the chain twice, so it runs twice per raise.
        /// One remove takes out only the last occurrence, and a second remove is needed to drop the
        /// other.
        /// </summary>
        public event __TaskCal_AfterOffDateEventHandler AfterOffDate {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.afterOffDateHandler = ((__TaskCal_AfterOffDateEventHandler)(System.Delegate.Combine(this.afterOffDateHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.afterOffDateHandler = ((__TaskCal_AfterOffDateEventHandler)(System.Delegate.Remove(this.afterOffDateHandler, value)));
            }
        }
        
        /// <summary>
        /// Synchronized on an instance accessor locks this AxTaskCal object itself. Any code
        /// elsewhere that holds a lock on this wrapper will block subscribing and unsubscribing on
        /// all six events until it releases the lock.
        /// </summary>
        public event __TaskCal_BeforeOffDateEventHandler BeforeOffDate {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.beforeOffDateHandler = ((__TaskCal_BeforeOffDateEventHandler)(System.Delegate.Combine(this.beforeOffDateHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.beforeOffDateHandler = ((__TaskCal_BeforeOffDateEventHandler)(System.Delegate.Remove(this.beforeOffDateHandler, value)));
            }
        }
        
        /// <summary>
        /// The cast after Combine is needed because Delegate.Combine returns the base Delegate
        /// type. It cannot fail here, since both operands are either null or of this event's own
        /// delegate type.
        /// </summary>
        public event __TaskCal_AfterOnDateEventHandler AfterOnDate {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.afterOnDateHandler = ((__TaskCal_AfterOnDateEventHandler)(System.Delegate.Combine(this.afterOnDateHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.afterOnDateHandler = ((__TaskCal_AfterOnDateEventHandler)(System.Delegate.Remove(this.afterOnDateHandler, value)));
            }
        }
        
        /// <summary>
        /// BeforeOnDate is the default event named by DefaultEventAttribute on this class. Renaming
        /// it requires changing the attribute as well.
        /// </summary>
        public event __TaskCal_BeforeOnDateEventHandler BeforeOnDate {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.beforeOnDateHandler = ((__TaskCal_BeforeOnDateEventHandler)(System.Delegate.Combine(this.beforeOnDateHandler, value)));
            }
            // As with the other events, removing the last handler leaves the field null, and that
            // is how RaiseOnBeforeOnDate knows to skip the call.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.beforeOnDateHandler = ((__TaskCal_BeforeOnDateEventHandler)(System.Delegate.Remove(this.beforeOnDateHandler, value)));
            }
        }
        
        /// <summary>
        /// Follows the same pattern as every method below: check that ocx exists, then forward to
        /// the control. The DB and DF color methods come in pairs, one clearing a single date and
        /// one clearing all dates.
        /// </summary>
        public virtual void ReSetAllDBColor() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReSetAllDBColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ReSetAllDBColor();
        }
        
        /// <summary>
        /// The date is passed as a full DateTime, time of day included. How the control treats a
        /// time other than midnight is up to the control, so callers who mean a plain day can pass
        /// p_Date.Date.
        /// </summary>
        public virtual void ReSetDBColor(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReSetDBColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ReSetDBColor(p_Date);
        }
        
        /// <summary>
        /// The color is passed as an int, not as System.Drawing.Color. Callers supply a raw color
        /// value, and no conversion is done here.
        /// </summary>
        public virtual void SetDBColor(System.DateTime p_Date, int p_Color) {
            // If the value is meant in the same OLE form the color properties use, build it with
            // ColorTranslator.ToOle: Color.Blue gives 0x00FF0000, which is 16711680.
            // Color.ToArgb() would give 0xFF0000FF instead, with the alpha byte on top and blue in
            // the low byte, which is a different number.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDBColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetDBColor(p_Date, p_Color);
        }
        
        public virtual void ReSetAllDFColor() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReSetAllDFColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ReSetAllDFColor();
        }
        
        public virtual void ReSetDFColor(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReSetDFColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ReSetDFColor(p_Date);
        }
        
        /// <summary>
        /// SetDFColor takes the same raw int form as SetDBColor. ReSetDFColor takes only a date, so
        /// what the control shows after a reset is decided by the control, not remembered by this
        /// class.
        /// </summary>
        public virtual void SetDFColor(System.DateTime p_Date, int p_Color) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDFColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetDFColor(p_Date, p_Color);
        }
        
        /// <summary>
        /// This overload calls through MethodInfo.Invoke, so an exception thrown by the control
        /// arrives wrapped in TargetInvocationException, with the control's error as
        /// InnerException. The five-argument overload calls directly and lets the error through
        /// unwrapped. Catch blocks written for one overload can therefore miss errors from the
        /// other.
        /// </summary>
        public virtual void CalExport(System.DateTime p_FromDate, System.DateTime p_ToDate, string p_FilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalExport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Argument order must match the control's CalExport signature: from date, to date,
            // file path, overwrite flag, and last argument. Reordering these would send values to
            // the wrong positions, because the reflective call is not checked at compile time.
            object[] paramsArray = new object[] {
                    p_FromDate,
                    p_ToDate,
                    p_FilePath,
                    false,
                    System.Reflection.Missing.Value};
            // GetMethod looks the method up by name only. If the interface ever gained a second
            // method named CalExport, this lookup would throw an AmbiguousMatchException instead
            // of choosing one.
            System.Reflection.MethodInfo method = typeof(TaskCalCC.TaskCal___v0).GetMethod("CalExport");
            // Reflection is used here rather than a direct call so that Missing.Value can be
            // passed for the last argument, letting the control apply its own default for it. The
            // overwrite flag is always passed as false by this overload.
            method.Invoke(this.ocx, paramsArray);
        }
        
        /// <summary>
        /// This overload forwards all five arguments directly, with no reflection. p_OverWrite
        /// controls whether an existing file is replaced, as the parameter name indicates.
        /// </summary>
        public virtual void CalExport(System.DateTime p_FromDate, System.DateTime p_ToDate, string p_FilePath, bool p_OverWrite, string p_HV) {
            // Here p_HV is a string, while the shorter overload sends Missing.Value in that
            // position. These are the two ways to call the control: with every argument chosen, or
            // with the last one left to the control's default.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CalExport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CalExport(p_FromDate, p_ToDate, p_FilePath, p_OverWrite, p_HV);
        }
        
        /// <summary>
        /// ClearDateTag forwards with no arguments. Tags registered through RegDateTag are held
        /// only by the control, so the wrapper has nothing of its own to clear.
        /// </summary>
        public virtual void ClearDateTag() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearDateTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClearDateTag();
        }
        
        /// <summary>
        /// The tag is passed as an untyped object. The wrapper does not check its type.
        /// </summary>
        public virtual void RegDateTag(System.DateTime p_Date, object p_Tag) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RegDateTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Because p_Tag is object, a value type such as an int is boxed before it reaches the
            // interop call.
            this.ocx.RegDateTag(p_Date, p_Tag);
        }
        
        /// <summary>
        /// Returns nothing. Read the results afterward through YearUserDaysCount and
        /// get_YearUserDays.
        /// </summary>
        public virtual void GetYearUserDays(short p_Year) {
            // The year is a short, so a year held in an int needs an explicit cast, as in
            // GetYearUserDays((short)year). In an unchecked context an out-of-range value wraps
            // without an error: (short)70000 becomes 4464, which would be sent as the year.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetYearUserDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetYearUserDays(p_Year);
        }
        
        /// <summary>
        /// Returns nothing. Read the results afterward through YearHolyDaysCount and
        /// get_YearHolyDays.
        /// </summary>
        public virtual void GetYearHolyDays(short p_Year) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetYearHolyDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetYearHolyDays(p_Year);
        }
        
        /// <summary>
        /// p_Page is sent without any bounds check against CalPageCount. A page number for a given
        /// year and month can be obtained from get_ymPage.
        /// </summary>
        public virtual void MoveDirectPage(short p_Page) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MoveDirectPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MoveDirectPage(p_Page);
        }
        
        /// <summary>
        /// The year comes first, then the month. Both are short, so swapping them still compiles,
        /// and the order has to be checked by eye at each call. AddPage and get_ymPage use the same
        /// order.
        /// </summary>
        public virtual void MoveDirectCal(short p_Year, short p_Month) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MoveDirectCal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MoveDirectCal(p_Year, p_Month);
        }
        
        /// <summary>
        /// MoveFirstCal, MoveLastCal, MovePrevCal and MoveNextCal take no arguments. If the control
        /// raises BeforeCalMove or AfterCalMove for them, handlers run only when CreateSink managed
        /// to connect the event sink.
        /// </summary>
        public virtual void MoveLastCal() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MoveLastCal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MoveLastCal();
        }
        
        public virtual void MoveFirstCal() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MoveFirstCal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MoveFirstCal();
        }
        
        public virtual void MovePrevCal() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MovePrevCal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MovePrevCal();
        }
        
        public virtual void MoveNextCal() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MoveNextCal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MoveNextCal();
        }
        
        /// <summary>
        /// Takes a year and month and returns a short page number, so it can be passed to
        /// MoveDirectPage or get_PageInfo.
        /// </summary>
        public virtual short get_ymPage(short p_Year, short p_Month) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_ymPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_ymPage(p_Year, p_Month);
        }
        
        public virtual void AddPage(short p_Year, short p_Month) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AddPage(p_Year, p_Month);
        }
        
        /// <summary>
        /// Reset forwards with no arguments and leaves the wrapper's own fields alone, so event
        /// subscriptions and the sink connection stay as they were.
        /// </summary>
        public virtual void Reset() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Reset", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Reset();
        }
        
        public virtual void AddOnDate(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddOnDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The array length and order must match AddOnDate's parameter list: the date comes
            // first, then the optional color.
            object[] paramsArray = new object[] {
                    p_Date,
                    System.Reflection.Missing.Value};
            // The lookup is not checked at compile time. If no public member named AddOnDate
            // exists on the interface, GetMethod returns null, and the following Invoke throws
            // NullReferenceException instead of reaching the control.
            System.Reflection.MethodInfo method = typeof(TaskCalCC.TaskCal___v0).GetMethod("AddOnDate");
            // Missing.Value in the second slot leaves the color argument unsupplied, so the
            // control applies its own default for that date. This is unlike the two-argument
            // overload, which always passes the caller's object.
            method.Invoke(this.ocx, paramsArray);
        }
        
        /// <summary>
        /// p_DBColor is an object so that a caller may pass Missing.Value or a color value,
        /// whichever the control accepts.
        /// </summary>
        public virtual void AddOnDate(System.DateTime p_Date, object p_DBColor) {
            // Passing Missing.Value as p_DBColor makes the same call as the one-argument overload,
            // but directly rather than through reflection. Any error from the control is therefore
            // not wrapped in TargetInvocationException.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddOnDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AddOnDate(p_Date, p_DBColor);
        }
        
        public virtual void ClearDisableDays() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearDisableDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClearDisableDays();
        }
        
        /// <summary>
        /// The wrapper does not check that the date is present; get_OnExists can ask the control
        /// beforehand if that matters. How a missing date is handled is up to the control.
        /// </summary>
        public virtual void RemoveOnDate(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveOnDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.RemoveOnDate(p_Date);
        }
        
        public virtual void RemoveDisableDate(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveDisableDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.RemoveDisableDate(p_Date);
        }
        
        /// <summary>
        /// No duplicate check is made here. Adding a date that is already disabled is handled
        /// however the control handles it, and get_DisableExists can be asked first.
        /// </summary>
        public virtual void AddDisableDate(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddDisableDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AddDisableDate(p_Date);
        }
        
        /// <summary>
        /// The from year, from month, to year and to month are four shorts in a row, so the
        /// compiler cannot catch a swapped pair. Passing the start month before the start year
        /// would send the month value as the year.
        /// </summary>
        public virtual void RestrictPage(short p_FromYear, short p_FromMonth, short p_ToYear, short p_ToMonth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RestrictPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // These are four boxed shorts followed by two Missing.Value entries, six in all. The
            // count must equal the control's parameter count, or Invoke throws a
            // TargetParameterCountException.
            object[] paramsArray = new object[] {
                    p_FromYear,
                    p_FromMonth,
                    p_ToYear,
                    p_ToMonth,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value};
            // The method is looked up by name alone, like CalExport and AddOnDate. A second
            // overload on the interface with the same name would make this lookup ambiguous.
            System.Reflection.MethodInfo method = typeof(TaskCalCC.TaskCal___v0).GetMethod("RestrictPage");
            // Both initial year and initial month are passed as Missing.Value, so the control
            // decides which page is shown first within the restricted range.
            method.Invoke(this.ocx, paramsArray);
        }
        
        /// <summary>
        /// The initial year and month are objects so that either of them can be left as
        /// Missing.Value.
        /// </summary>
        public virtual void RestrictPage(short p_FromYear, short p_FromMonth, short p_ToYear, short p_ToMonth, object p_InitYear, object p_InitMonth) {
            // This overload calls directly, so control errors are not wrapped. Passing
            // Missing.Value for both p_InitYear and p_InitMonth makes the same call as the
            // four-argument overload, and passing values sends them to the control as given.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RestrictPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.RestrictPage(p_FromYear, p_FromMonth, p_ToYear, p_ToMonth, p_InitYear, p_InitMonth);
        }
        
        /// <summary>
        /// ClearOnDays forwards with no arguments. OnDaysCount is read from the control afterwards,
        /// so it reports whatever the control holds after the clear.
        /// </summary>
        public virtual void ClearOnDays() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearOnDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClearOnDays();
        }
        
        /// <summary>
        /// The option string is passed through unchanged. The values it accepts are defined by the
        /// control.
        /// </summary>
        public virtual void SortOnDays(string p_Option) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SortOnDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SortOnDays(p_Option);
        }
        
        /// <summary>
        /// Takes a short year and returns the control's bool for it. The wrapper computes nothing
        /// itself.
        /// </summary>
        public virtual bool UruDoshi(short p_Year) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UruDoshi", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.UruDoshi(p_Year);
        }
        
        /// <summary>
        /// Year and month are passed by ref, so the control may write back to them. Callers should
        /// not assume the values are the same after the call.
        /// </summary>
        public virtual System.DateTime MLastDate(ref short p_Year, ref short p_Month) {
            // Both arguments are ref, so they must be assignable variables or fields, not literals
            // or properties. For example, declare short y and short m, call MLastDate(ref y, ref
            // m), and read y and m again after the call.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MLastDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MLastDate(ref p_Year, ref p_Month);
        }
        
        /// <summary>
        /// Month, p_Num and p_w are passed by ref and may be changed by the control. Only the year
        /// is passed by value.
        /// </summary>
        public virtual System.DateTime WhNumWday(short p_Year, ref short p_Month, ref short p_Num, ref short p_w) {
            // Month, p_Num and p_w need assignable variables because they are ref, while the year
            // can be a literal. Read all three back after the call rather than reusing the earlier
            // values.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WhNumWday", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WhNumWday(p_Year, ref p_Month, ref p_Num, ref p_w);
        }
        
        /// <summary>
        /// Asks the control on every call. Nothing is looked up in this class, so there is no local
        /// state that could disagree with the control.
        /// </summary>
        public virtual bool get_DisableExists(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DisableExists", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_DisableExists(p_Date);
        }
        
        public virtual bool get_OnExists(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_OnExists", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_OnExists(p_Date);
        }
        
        /// <summary>
        /// The index-based getters take a short index. Use the matching count property to find the
        /// valid range; what happens outside that range is decided by the control.
        /// </summary>
        public virtual TaskCalCC.TypeDisableDateList get_DisableDays(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DisableDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_DisableDays(index);
        }
        
        public virtual TaskCalCC.TypePage get_PageInfo(short p_Page) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PageInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_PageInfo(p_Page);
        }
        
        public virtual TaskCalCC.TypeUserDateList get_YearUserDays(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_YearUserDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_YearUserDays(index);
        }
        
        public virtual TaskCalCC.TypeHolyDayList get_YearHolyDays(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_YearHolyDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_YearHolyDays(index);
        }        
        
        public virtual TaskCalCC.TypeUserDateList get_CurUserDays(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_CurUserDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_CurUserDays(index);
        }

        public virtual TaskCalCC.TypeHolyDayList get_CurHolyDays(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_CurHolyDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_CurHolyDays(index);
        }
        
        /// <summary>
        /// get_DateInfo is keyed by a date rather than an index, so no count property applies. The
        /// structure is returned exactly as the interop call gives it.
        /// </summary>
        public virtual TaskCalCC.TypeDateInfo get_DateInfo(System.DateTime p_Date) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DateInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_DateInfo(p_Date);
        }
        
        public virtual TaskCalCC.TypeOnDateList get_OnDays(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_OnDays", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Unlike the other index getters, this one reads through the interface's indexer,
            // ocx[index], rather than a named method. The public name get_OnDays keeps it in line
            // with get_DisableDays and the rest.
            return this.ocx[index];
        }

        /// <summary>
        /// Connects the control's event source to the multicaster, which forwards each event to the
        /// RaiseOn methods below. Any exception is swallowed, so if the connection fails the
        /// control still works but none of the six events ever fires.
        /// </summary>
        protected override void CreateSink() {
            // Both steps share one try block. If building the multicaster throws, cookie keeps its
            // earlier value. If connecting throws, eventMulticaster is already set but nothing is
            // connected through the new instance.
            try {
                // The multicaster is created before the cookie because the connection point needs
                // the sink object at the moment it is built.
                this.eventMulticaster = new AxTaskCalEventMulticaster(this);
                // The connection point is looked up on ocx for the __TaskCal event interface, so
                // this step relies on AttachInterfaces having already stored the control. The line
                // reads ocx without checking it for null.
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(TaskCalCC.__TaskCal));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Any exception is swallowed here. If CreateSink never managed to create a cookie, the
        /// resulting null reference is caught, so detaching is harmless in that state.
        /// </summary>
        protected override void DetachSink() {
            try {
                // cookie keeps its reference after Disconnect. A second DetachSink calls
                // Disconnect on the same object again, and anything that throws is swallowed as
                // before.
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// AttachInterfaces is the only place where ocx is assigned. If the cast to TaskCal___v0 fails,
        /// the exception is swallowed and ocx stays null, so every property and method in this
        /// class then throws InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                // The cast is the last step before the assignment, so a failed cast leaves ocx
                // with whatever it held before, and nothing partial is stored.
                this.ocx = ((TaskCalCC.TaskCal___v0)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// This and the other RaiseOn methods are internal so that the multicaster can call them.
        /// The sender and the event object are forwarded unchanged.
        /// </summary>
        internal void RaiseOnAfterCalMove(object sender, __TaskCal_AfterCalMoveEvent e) {
            // The null check skips the call when there are no subscribers. Invoking a null
            // delegate would otherwise throw a NullReferenceException.
            if ((this.afterCalMoveHandler != null)) {
                // Handlers run synchronously, in the order they were added, on the thread that
                // called this method. If one throws, the rest of the chain is skipped and the
                // exception propagates to that caller.
                this.afterCalMoveHandler(sender, e);
            }
        }
        
        internal void RaiseOnBeforeCalMove(object sender, __TaskCal_BeforeCalMoveEvent e) {
            if ((this.beforeCalMoveHandler != null)) {
                this.beforeCalMoveHandler(sender, e);
            }
        }
        
        internal void RaiseOnAfterOffDate(object sender, __TaskCal_AfterOffDateEvent e) {
            if ((this.afterOffDateHandler != null)) {
                // When nothing is subscribed, the call ends at the check without error, so control
                // events with no listener are dropped.
                this.afterOffDateHandler(sender, e);
            }
        }
        
        internal void RaiseOnBeforeOffDate(object sender, __TaskCal_BeforeOffDateEvent e) {
            if ((this.beforeOffDateHandler != null)) {
                this.beforeOffDateHandler(sender, e);
            }
        }
        
        internal void RaiseOnAfterOnDate(object sender, __TaskCal_AfterOnDateEvent e) {
            if ((this.afterOnDateHandler != null)) {
                this.afterOnDateHandler(sender, e);
            }
        }
        
        internal void RaiseOnBeforeOnDate(object sender, __TaskCal_BeforeOnDateEvent e) {
            if ((this.beforeOnDateHandler != null)) {
                // This raises the class's default event. A handler the designer generates for a
                // double-click on the control is reached through this call.
                this.beforeOnDateHandler(sender, e);
            }
        }
    }
}
