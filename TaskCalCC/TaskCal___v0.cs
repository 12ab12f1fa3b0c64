/*
 * Gives .NET code a typed, early-bound view of a COM object that works with dates, colours, fonts,
 * pages and date lists. None of the members has a managed body. The runtime binds each call to a
 * slot in the object's vtable in declaration order, and late-bound callers reach the same members
 * through the DispId on each one. Values cross the boundary in a few forms: OLE_COLOR colours as
 * uint, dates as DateTime, counts, indexes, years and pages as 16-bit short, and most other
 * settings as VARIANTs seen here as object. Properties that take arguments, which C# cannot
 * declare by name, appear as get_ methods. Optional parameters with DefaultParameterValue let a
 * caller omit trailing arguments.
 */
namespace TaskCalCC {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    ///TaskCal___v0 のベース インターフェイス です。
    ///</summary>
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.Guid("B98531D2-452A-4319-845A-E58559FD0832")]
    [System.Runtime.InteropServices.ComImport()]
    public interface TaskCal___v0 {
        
        /// <summary>
        /// In a ComImport interface the order of declaration fixes each member's vtable slot, and
        /// this placeholder's name and position are part of that layout. If any member is inserted,
        /// removed or reordered, every later slot shifts, and calls then reach the wrong native
        /// function. The first member below depends on this entry staying exactly here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void _VtblGap7_482();

        /// <summary>
        ///CalFont プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027261)]
        stdole.StdFont CalFont {
            // The font comes back as a COM interface pointer. The runtime wraps it in a runtime
            // callable wrapper typed as stdole.StdFont, and that wrapper holds a reference on the
            // native font until it is collected or released with Marshal.ReleaseComObject.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027261)]
            get;
            // The setter sends the font as an interface pointer, inbound only, so nothing is
            // marshaled back to the caller after the call. The getter and setter carry the
            // property's DispId so that IDispatch clients see a single property.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027261)]
            set;
        }
        /// <summary>
        ///CurOnDate プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027260)]
        object CurOnDate {
            // CurOnDate has only a getter, so early-bound code cannot assign it. The VARIANT
            // result arrives as a boxed managed value: VT_DATE becomes DateTime, VT_EMPTY becomes
            // null and VT_NULL becomes DBNull.Value. Check the runtime type before casting.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027260)]
            get;
        }
        /// <summary>
        ///LicenseKey プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027259)]
        object LicenseKey {
            // Like every object-typed getter here, this returns whatever VARIANT type the object
            // holds. For example, VT_BSTR gives a string and VT_I4 an int, so a direct cast to one
            // assumed type can throw InvalidCastException.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027259)]
            get;
            // Assigning converts the managed value to a VARIANT according to its type: string
            // becomes VT_BSTR, int becomes VT_I4, short becomes VT_I2 and null becomes VT_EMPTY.
            // The type the caller passes therefore decides what the native side receives.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027259)]
            set;
        }
        /// <summary>
        ///FColorSunday プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027258)]
        uint FColorSunday {
            // Colour getters return OLE_COLOR as a plain 32-bit unsigned value. ComAliasName only
            // records the type-library alias and does not change how the value is marshaled. An
            // RGB colour is packed as 0x00BBGGRR, so pure red reads as 0x000000FF, which is 255.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027258)]
            get;
            // The setter takes the same packing. Pure blue is 0x00FF0000, which is 16711680. Using
            // uint lets OLE_COLOR values with the high byte 0x80, which mark a system colour
            // index, pass without a sign problem: 0x80000005 is 2147483653, above int.MaxValue.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027258)]
            set;
        }
        /// <summary>
        ///FColorUserDate プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027257)]
        uint FColorUserDate {
            // To read channels from a returned OLE_COLOR, R is value & 0xFF, G is (value >> 8) &
            // 0xFF and B is (value >> 16) & 0xFF. For 5649426 (0x00563412) that gives R 18, G 52,
            // B 86.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027257)]
            get;
            // System.Drawing.ColorTranslator.ToOle returns an int, so its result needs an
            // unchecked cast to uint before it can be assigned here. For plain RGB colours the
            // number does not change, for example green is 65280 either way.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027257)]
            set;
        }
        /// <summary>
        ///FColorSaturday プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027256)]
        uint FColorSaturday {
            // ColorTranslator.FromOle takes an int, so a uint read from this getter needs an
            // unchecked cast first. Mid grey, 0x00808080 or 8421504, converts without change,
            // while a system colour such as 2147483653 becomes a negative int.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027256)]
            get;
            // Blue sits in the high byte of the packed value. Building a colour as R << 16 | G <<
            // 8 | B swaps red and blue: orange (R 255, G 128, B 0) must be 0x000080FF, which is
            // 33023, not 0x00FF8000.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027256)]
            set;
        }
        /// <summary>
        ///BColorControl プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027255)]
        uint BColorControl {
            // Several properties share the uint OLE_COLOR type, and only their DispId and vtable
            // slot tell them apart. A late-bound caller that resolves the name gets this
            // property's DispId, and early-bound calls use its position in the declaration.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027255)]
            get;
            // With no InterfaceType attribute, the runtime treats the interface as dual.
            // Early-bound .NET calls go through the vtable slot, so the DispId here matters only
            // to late-bound callers such as C# dynamic or script hosts.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027255)]
            set;
        }
        /// <summary>
        ///BColorYoubi プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027254)]
        uint BColorYoubi {
            // None of the OLE_COLOR accessors carries MarshalAs, so the uint crosses as a 4-byte
            // integer with no conversion. Whatever bits the native side stores come back
            // unchanged, including the high byte.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027254)]
            get;
            // White is 0x00FFFFFF, which is 16777215, and black is 0. Both are plain RGB values
            // with a zero high byte, so they fit in both int and uint with the same number.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027254)]
            set;
        }
        /// <summary>
        ///BColorOnDate プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027253)]
        uint BColorOnDate {
            // Property DispIds in this interface mostly run downward by one per declaration,
            // starting at 1745027261 for CalFont. This one, 1745027253, is eight below it. Each id
            // must be unique within the interface, or IDispatch cannot tell the members apart.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027253)]
            get;
            // Yellow (R 255, G 255, B 0) is 0x0000FFFF, which is 65535. The red and green channels
            // fill the two low bytes, and the blue byte stays zero.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027253)]
            set;
        }
        /// <summary>
        ///BColorCell プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027252)]
        uint BColorCell {
            // A VARIANT-free getter like this needs no type check on the result. Unlike the
            // object-typed properties, it always returns a uint, and a failing call surfaces as an
            // exception rather than as a sentinel value.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027252)]
            get;
            // Cyan (G 255, B 255) is 0x00FFFF00, which is 16776960. Magenta (R 255, B 255) is
            // 0x00FF00FF, which is 16711935. In both, the byte order is blue, green, red from high
            // to low.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027252)]
            set;
        }
        /// <summary>
        ///FColorDisableDate プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027251)]
        uint FColorDisableDate {
            // No member of this interface uses PreserveSig. Every failing HRESULT from the native
            // getter is therefore turned into a .NET exception: COMException in general, or a
            // mapped type such as ArgumentException for E_INVALIDARG.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027251)]
            get;
            // Light grey 0x00C0C0C0, which is 12632256, has equal channels of 192. Any grey has
            // the same byte in all three positions, so swapping red and blue by mistake leaves it
            // unchanged and hides the error.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027251)]
            set;
        }
        /// <summary>
        ///FColorWeekDay プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispId(1745027250)]
        uint FColorWeekDay {
            // The weekday colour getter follows the same layout as the others. A value whose high
            // byte is 0x80 is a system colour index, not an RGB triple, so channel extraction
            // gives meaningless numbers for it.
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027250)]
            get;
            // Passing (uint)System.Drawing.Color.Red.ToArgb() sends 0xFFFF0000, which is ARGB
            // order with an alpha byte. That is not the OLE_COLOR layout, so ColorTranslator.ToOle
            // is the matching conversion.
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027250)]
            set;
        }
        /// <summary>
        ///CalBorderStyle プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027249)]
        object CalBorderStyle {
            // This VARIANT may come back as short or int depending on the VT the object uses.
            // Convert.ToInt32 accepts either boxed type, whereas an unboxing cast to int fails on
            // a boxed short.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027249)]
            get;
            // Passing a C# enum value boxes it, and interop sends it as a VARIANT of the enum's
            // underlying type, VT_I4 for an int-based enum.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027249)]
            set;
        }
        /// <summary>
        ///CalAppearance プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027248)]
        object CalAppearance {
            // Boxed results compare by reference with ==. So (object)1 == (object)1 is false, and
            // equality on a VARIANT result such as this one needs Equals or an unboxed comparison.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027248)]
            get;
            // (short)1 and 1 produce different VARIANTs, VT_I2 and VT_I4. The value a setter
            // receives carries that type along with the number.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027248)]
            set;
        }
        /// <summary>
        ///LimitDate プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027247)]
        object LimitDate {
            // LimitDate has only a getter. A VT_DATE result becomes a DateTime with Kind
            // Unspecified, because OLE Automation dates carry no time zone. The whole part counts
            // days, and a fraction of 0.5 is noon.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027247)]
            get;
        }
        /// <summary>
        ///Youbi プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027246)]
        object Youbi {
            // Youbi is typed as object, so it can hold any VARIANT: a number, a string or an
            // array. An array arrives as a managed array whose element type follows the SAFEARRAY
            // element type.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027246)]
            get;
            // The setter accepts any managed value that interop can turn into a VARIANT. Assigning
            // DBNull.Value sends VT_NULL, which is distinct from null, which sends VT_EMPTY.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027246)]
            set;
        }
        /// <summary>
        ///FirstYoubi プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027245)]
        object FirstYoubi {
            // FirstYoubi's getter uses UnmanagedType.Struct on its return, which is how a VARIANT
            // is marshaled into object. Without that attribute, the return would be treated as an
            // interface pointer and value types could not come back.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027245)]
            get;
            // A double sends VT_R8 and a decimal sends VT_DECIMAL. To send VT_CY, wrap the decimal
            // in CurrencyWrapper.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027245)]
            set;
        }
        /// <summary>
        ///SpanPrev プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027244)]
        object SpanPrev {
            // SpanPrev returns a VARIANT. A VT_CY result comes back as decimal and VT_R8 as
            // double, so numeric code reading it should not assume one numeric type.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027244)]
            get;
            // The [In] on the setter's parameter marks it as inbound. The runtime builds a VARIANT
            // from the managed value for the call and does not write anything back to the caller's
            // variable.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027244)]
            set;
        }
        /// <summary>
        ///SpanFore プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027243)]
        object SpanFore {
            // SpanFore's getter follows the same VARIANT rules. A VT_DISPATCH or VT_UNKNOWN result
            // arrives as a COM wrapper object, not as a primitive, and it keeps a native reference
            // alive while it is reachable.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027243)]
            get;
            // Passing a COM object sends VT_DISPATCH or VT_UNKNOWN, depending on what the object
            // supports. DispatchWrapper and UnknownWrapper force one of the two.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027243)]
            set;
        }
        /// <summary>
        ///Reki プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027242)]
        object Reki {
            // Reki returns a VARIANT. Converting a string result to a number with Convert uses the
            // current culture, so "1,5" and "1.5" read differently under different cultures.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027242)]
            get;
            // Setting Reki through C# dynamic goes through IDispatch with DispId 1745027242 as a
            // property put. Early-bound assignment calls the vtable slot directly, and both paths
            // reach the same native setter.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027242)]
            set;
        }
        /// <summary>
        ///OnDays プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027241)]
        [System.Runtime.CompilerServices.IndexerName("OnDays")]
        TypeOnDateList this[[System.Runtime.InteropServices.In()] short Index] {
            // IndexerName makes the metadata name of this indexer OnDays, so late-bound lookups by
            // that name find it. C# callers write obj[i] with a short index, so an int value needs
            // a cast. The returned TypeOnDateList is a COM wrapper.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027241)]
            get;
        }
        /// <summary>
        ///DateInfo プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027240)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TypeDateInfo get_DateInfo([System.Runtime.InteropServices.In()] System.DateTime P_Date);

        /// <summary>
        ///CurHolyDays プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027239)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TypeHolyDayList get_CurHolyDays([System.Runtime.InteropServices.In()] short Index);

        /// <summary>
        ///CurUserDays プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027238)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TypeUserDateList get_CurUserDays([System.Runtime.InteropServices.In()] short Index);

        /// <summary>
        ///YearHolyDays プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027237)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TypeHolyDayList get_YearHolyDays([System.Runtime.InteropServices.In()] short Index);

        /// <summary>
        ///YearUserDays プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027236)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TypeUserDateList get_YearUserDays([System.Runtime.InteropServices.In()] short Index);

        /// <summary>
        ///PageInfo プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027235)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TypePage get_PageInfo([System.Runtime.InteropServices.In()] short P_Page);

        /// <summary>
        ///CurPageInfo プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027234)]
        TypePage CurPageInfo {
            // CurPageInfo takes no argument, whereas get_PageInfo takes a short page number. Both
            // return a TypePage interface wrapper, and each call may hand back a wrapper that
            // holds its own native reference.
            [System.Runtime.InteropServices.DispId(1745027234)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        ///OnDaysCount プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027233)]
        short OnDaysCount {
            // The count and the OnDays indexer both use short, so at most 32767 is representable.
            // A loop with an int counter needs an explicit (short) cast on each indexer call.
            [System.Runtime.InteropServices.DispId(1745027233)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///CalPageCount プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027232)]
        short CalPageCount {
            // CalPageCount is a short, like the page argument of get_PageInfo and MoveDirectPage.
            // Years and months passed to AddPage, RestrictPage and MoveDirectCal are shorts too,
            // so any realistic year fits below 32767.
            [System.Runtime.InteropServices.DispId(1745027232)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///CurHolyDaysCount プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027231)]
        short CurHolyDaysCount {
            // get_CurHolyDays takes a short index of the same width as this count and returns a
            // TypeHolyDayList wrapper.
            [System.Runtime.InteropServices.DispId(1745027231)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///CurUserDaysCount プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027230)]
        short CurUserDaysCount {
            // get_CurUserDays takes a short index and returns a TypeUserDateList wrapper. Its
            // element count is reported here as a short.
            [System.Runtime.InteropServices.DispId(1745027230)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///YearHolyDaysCount プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027229)]
        short YearHolyDaysCount {
            // GetYearHolyDays(short) returns nothing, so a caller can see its effect only through
            // object state, such as this count and get_YearHolyDays.
            [System.Runtime.InteropServices.DispId(1745027229)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///YearUserDaysCount プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027228)]
        short YearUserDaysCount {
            // GetYearUserDays(short) is likewise void. This count and get_YearUserDays are where a
            // caller reads year-wide user dates.
            [System.Runtime.InteropServices.DispId(1745027228)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///DisableDays プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027227)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TypeDisableDateList get_DisableDays([System.Runtime.InteropServices.In()] short Index);

        /// <summary>
        ///DisableDaysCount プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027226)]
        short DisableDaysCount {
            // AddDisableDate, RemoveDisableDate and get_DisableExists all take a DateTime, and
            // get_DisableDays takes a short index. A DateTime crosses as an OLE Automation date, a
            // double, so ticks finer than its precision can be rounded away.
            [System.Runtime.InteropServices.DispId(1745027226)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///OnExists プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027225)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_OnExists([System.Runtime.InteropServices.In()] System.DateTime P_Date);
        
        /// <summary>
        ///DisableExists プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027224)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_DisableExists([System.Runtime.InteropServices.In()] System.DateTime P_Date);

        /// <summary>
        ///WhNumWday メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809555)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime WhNumWday([System.Runtime.InteropServices.In()] short P_Year, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short P_Month, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short P_Num, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short P_w);
        
        /// <summary>
        ///MLastDate メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809556)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime MLastDate([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short P_Year, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short P_Month);
        
        /// <summary>
        ///UruDoshi メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809557)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool UruDoshi([System.Runtime.InteropServices.In()] short P_Year);
        
        /// <summary>
        ///SortOnDays メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809558)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SortOnDays([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string P_Option);
        
        /// <summary>
        ///ClearOnDays メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809559)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearOnDays();
        
        /// <summary>
        ///RestrictPage メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809560)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RestrictPage(
                        [System.Runtime.InteropServices.In()] short P_FromYear, 
                        [System.Runtime.InteropServices.In()] short P_FromMonth, 
                        [System.Runtime.InteropServices.In()] short P_ToYear, 
                        [System.Runtime.InteropServices.In()] short P_ToMonth, 
                        [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object P_InitYear, 
                        [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object P_InitMonth);
        
        /// <summary>
        ///AddDisableDate メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809561)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddDisableDate([System.Runtime.InteropServices.In()] System.DateTime P_Date);
        
        /// <summary>
        ///RemoveDisableDate メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809562)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveDisableDate([System.Runtime.InteropServices.In()] System.DateTime P_Date);
        
        /// <summary>
        ///RemoveOnDate メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809563)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveOnDate([System.Runtime.InteropServices.In()] System.DateTime P_Date);
        
        /// <summary>
        ///ClearDisableDays メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809564)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearDisableDays();

        /// <summary>
        ///UseHolyDay プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027223)]
        object UseHolyDay {
            // UseHolyDay is a VARIANT, not a bool. It may return VT_BOOL, which gives a C# bool,
            // or a number, so test the boxed type before casting to bool.
            [System.Runtime.InteropServices.DispId(1745027223)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Assigning C# true sends VT_BOOL with the value VARIANT_TRUE, which is -1. Assigning
            // 1 sends VT_I4 with 1, so the two are different VARIANTs.
            [System.Runtime.InteropServices.DispId(1745027223)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///DateDefFile プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027222)]
        object DateDefFile {
            // DateDefFile reads back as a VARIANT. When it holds text, VT_BSTR becomes a string,
            // and null comes back if the object holds VT_EMPTY.
            [System.Runtime.InteropServices.DispId(1745027222)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // A string is sent as a BSTR inside a VARIANT, with its characters passed as UTF-16
            // and not altered by marshaling.
            [System.Runtime.InteropServices.DispId(1745027222)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///UseMoveCmd プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027221)]
        object UseMoveCmd {
            // UseMoveCmd's getter yields a boxed value. Pattern-matching it with "is bool b"
            // handles VT_BOOL without an exception when the VT differs.
            [System.Runtime.InteropServices.DispId(1745027221)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // A nullable value such as bool? that is null boxes to null, so it arrives as
            // VT_EMPTY, not as false.
            [System.Runtime.InteropServices.DispId(1745027221)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///HolyDay プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027220)]
        object HolyDay {
            // HolyDay is exposed as object. A result holding a VARIANT array becomes an object[]
            // or a typed array, depending on the element VT.
            [System.Runtime.InteropServices.DispId(1745027220)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Passing a managed array sends a SAFEARRAY whose element type follows the array's
            // element type. For example, int[] becomes an array of VT_I4.
            [System.Runtime.InteropServices.DispId(1745027220)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///MultiSel プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027219)]
        object MultiSel {
            // MultiSel returns a VARIANT. Late-bound reads through dynamic return the same boxed
            // value as this early-bound getter.
            [System.Runtime.InteropServices.DispId(1745027219)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Assigning a short literal requires a cast in C#. A bare numeric literal is an int,
            // so it sends VT_I4.
            [System.Runtime.InteropServices.DispId(1745027219)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///TipRokuyou プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027218)]
        object TipRokuyou {
            // TipRokuyou is a VARIANT property. Reading VT_ERROR gives an int holding the stored
            // SCODE.
            [System.Runtime.InteropServices.DispId(1745027218)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Assigning System.Reflection.Missing.Value sends VT_ERROR with DISP_E_PARAMNOTFOUND,
            // which COM uses to mark an omitted argument. That is a different VARIANT from null.
            [System.Runtime.InteropServices.DispId(1745027218)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///UserDate プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027217)]
        object UserDate {
            // UserDate returns a VARIANT. A VT_DATE value becomes DateTime, and VT_BSTR holding
            // date text stays a string until parsed.
            [System.Runtime.InteropServices.DispId(1745027217)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // A DateTime sends VT_DATE, while a string with the same date text sends VT_BSTR, so
            // what the object receives differs even when the text matches.
            [System.Runtime.InteropServices.DispId(1745027217)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///AddOnDate メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809567)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddOnDate([System.Runtime.InteropServices.In()] System.DateTime P_Date, [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("Default")] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object P_DBColor);

        /// <summary>
        ///CalError プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027216)]
        TypeCalError CalError {
            // Because failing HRESULTs become .NET exceptions on every call here, CalError is a
            // separate, read-only interface that can be queried on demand. It returns a
            // TypeCalError wrapper.
            [System.Runtime.InteropServices.DispId(1745027216)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        ///Reset メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809570)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset();
        
        /// <summary>
        ///AddPage メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809571)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddPage([System.Runtime.InteropServices.In()] short P_Year, [System.Runtime.InteropServices.In()] short P_Month);

        /// <summary>
        ///ymPage プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027214)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_ymPage([System.Runtime.InteropServices.In()] short P_Year, [System.Runtime.InteropServices.In()] short P_Month);
        
        /// <summary>
        ///MoveNextCal メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809577)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveNextCal();
        
        /// <summary>
        ///MovePrevCal メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809578)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MovePrevCal();
        
        /// <summary>
        ///MoveFirstCal メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809579)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveFirstCal();
        
        /// <summary>
        ///MoveLastCal メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809580)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveLastCal();
        
        /// <summary>
        ///MoveDirectCal メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809588)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveDirectCal([System.Runtime.InteropServices.In()] short P_Year, [System.Runtime.InteropServices.In()] short P_Month);
        
        /// <summary>
        ///MoveDirectPage メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809589)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveDirectPage([System.Runtime.InteropServices.In()] short P_Page);
        
        /// <summary>
        ///GetYearHolyDays メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809593)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetYearHolyDays([System.Runtime.InteropServices.In()] short P_Year);
        
        /// <summary>
        ///GetYearUserDays メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809594)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetYearUserDays([System.Runtime.InteropServices.In()] short P_Year);
        
        /// <summary>
        ///RegDateTag メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809600)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RegDateTag([System.Runtime.InteropServices.In()] System.DateTime P_Date, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object P_Tag);
        
        /// <summary>
        ///ClearDateTag メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809601)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearDateTag();
        
        /// <summary>
        ///CalExport メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809602)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CalExport(
                        [System.Runtime.InteropServices.In()] System.DateTime P_FromDate, 
                        [System.Runtime.InteropServices.In()] System.DateTime P_ToDate, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string P_FilePath, 
                        [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(false)] [System.Runtime.InteropServices.In()] bool P_OverWrite, 
                        [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(("V"))] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string P_HV);
        
        /// <summary>
        ///SetDFColor メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809603)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetDFColor([System.Runtime.InteropServices.In()] System.DateTime P_Date, [System.Runtime.InteropServices.In()] int P_Color);
        
        /// <summary>
        ///ReSetDFColor メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809604)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReSetDFColor([System.Runtime.InteropServices.In()] System.DateTime P_Date);
        
        /// <summary>
        ///ReSetAllDFColor メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809605)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReSetAllDFColor();

        /// <summary>
        ///DispTag プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027210)]
        object DispTag {
            // DispTag's getter returns a VARIANT whose managed type depends on the stored VT, like
            // RegDateTag's P_Tag argument, which is also an object marshaled as a VARIANT.
            [System.Runtime.InteropServices.DispId(1745027210)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // This setter lists its DispId after the param attributes, unlike most setters here.
            // Attribute order has no effect, and the DispId still equals the property's
            // 1745027210.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1745027210)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///DispTagLen プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027209)]
        short DispTagLen {
            // DispTagLen is a plain short, not a VARIANT, so it marshals as a 2-byte integer and
            // can be read without type checks.
            [System.Runtime.InteropServices.DispId(1745027209)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Any value from -32768 to 32767 can be passed. A larger int needs a cast, and an
            // unchecked cast wraps, for example 40000 becomes -25536.
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1745027209)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///TipHolyDay プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027208)]
        object TipHolyDay {
            // TipHolyDay, TipUserDate and TipTag are each a VARIANT get/set pair with their own
            // DispId, and they follow the same conversion rules as the other object properties.
            [System.Runtime.InteropServices.DispId(1745027208)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Assigning a boxed bool sends VT_BOOL. Assigning the string "True" sends VT_BSTR, so
            // the native side receives text, not a Boolean.
            [System.Runtime.InteropServices.DispId(1745027208)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///TipUserDate プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027207)]
        object TipUserDate {
            // The getter gives back a boxed value. Reading it twice can give two distinct boxes
            // that compare unequal with == even when the values match.
            [System.Runtime.InteropServices.DispId(1745027207)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Passing a char sends VT_UI2, not a one-character string, so a single letter stored
            // here can come back as a number.
            [System.Runtime.InteropServices.DispId(1745027207)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///TipTag プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027206)]
        object TipTag {
            // TipTag's getter follows the same VARIANT rules, so VT_EMPTY yields null and must be
            // handled before any method call on the result.
            [System.Runtime.InteropServices.DispId(1745027206)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Assigning an uint sends VT_UI4 and a long sends VT_I8, so a number's managed type
            // decides which VARIANT the setter sees.
            [System.Runtime.InteropServices.DispId(1745027206)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///CalFontSize プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027205)]
        short CalFontSize {
            // CalFontSize is a short, while CalFont exposes a StdFont. The two are separate
            // members with separate DispIds, and nothing in this interface ties their values
            // together.
            [System.Runtime.InteropServices.DispId(1745027205)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Sizes are passed as 16-bit integers, so a fractional point size such as 10.5 cannot
            // be expressed through this setter.
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1745027205)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///CalFontBold プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027204)]
        bool CalFontBold {
            // A bool in a COM interface marshals by default as VARIANT_BOOL, 2 bytes with -1 for
            // true and 0 for false. The runtime converts it to and from C# bool.
            [System.Runtime.InteropServices.DispId(1745027204)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Passing true sends VARIANT_TRUE, -1, and passing false sends 0. No MarshalAs
            // attribute changes that default here.
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1745027204)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///CalFontItalic プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027203)]
        bool CalFontItalic {
            // CalFontItalic uses the same VARIANT_BOOL marshaling as CalFontBold, and it has its
            // own DispId, one below CalFontBold's.
            [System.Runtime.InteropServices.DispId(1745027203)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter takes a plain bool, so callers cannot pass null or a VARIANT here, unlike
            // the object-typed flags such as UseHolyDay.
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1745027203)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        ///SetDBColor メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809606)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetDBColor([System.Runtime.InteropServices.In()] System.DateTime P_Date, [System.Runtime.InteropServices.In()] int P_Color);
        
        /// <summary>
        ///ReSetDBColor メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809607)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReSetDBColor([System.Runtime.InteropServices.In()] System.DateTime P_Date);
        
        /// <summary>
        ///ReSetAllDBColor メソッドです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610809608)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReSetAllDBColor();

        /// <summary>
        ///PubLicensed プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027338)]
        bool PubLicensed {
            // PubLicensed is read-only, and its DispId, 1745027338, lies above the descending run
            // that starts at CalFont's 1745027261, so it sits outside that sequence.
            [System.Runtime.InteropServices.DispId(1745027338)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        ///PubSampleLicensed プロパティです。
        ///</summary>
        [System.Runtime.InteropServices.DispId(1745027337)]
        bool PubSampleLicensed {
            // PubSampleLicensed is read-only with DispId 1745027337, one below PubLicensed's. It
            // returns a bool marshaled as VARIANT_BOOL.
            [System.Runtime.InteropServices.DispId(1745027337)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }
}
