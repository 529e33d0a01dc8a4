/*
 * Declares the managed view of a COM level-meter control: how code creates it, reads and writes
 * its 16-bit level, color and flag properties, calls SetPeak, and receives its events. Creating a
 * LevelMeter goes through its CoClass attribute to LevelMeterClass, and calls on the inherited
 * members run through _LevelMeter. LevelMeter___v4 offers the same members under another GUID.
 * Events come from the __LevelMeter source interface, which the runtime connects to handlers
 * through the provider named on __LevelMeter_Event. The mouse and Change arguments pass by
 * reference in both directions, so a handler can overwrite Button, Shift, X, Y or Level and the
 * new values go back to the event's caller.
 */
namespace levelm {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Event interface __LevelMeter
    /// </summary>
    [ComImport()]
    [InterfaceType((short)2)]
    [TypeLibType((short)4240)]
    [Guid("444C2EBE-4348-4074-8032-FE60948B4748")]
    public interface __LevelMeter {
        /// <summary>
        /// Click
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1)]
        void Click();
        /// <summary>
        /// DblClick
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        void DblClick();
        /// <summary>
        /// MouseDown
        /// </summary>
        /// <param name="Button">A 16-bit Integer</param>
        /// <param name="Shift">A 16-bit Integer</param>
        /// <param name="X">A Single</param>
        /// <param name="Y">A Single</param>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(2)]
        void MouseDown(
            [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Button, 
            [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Shift, 
            [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float X, 
            [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float Y);
        /// <summary>
        /// MouseUp
        /// </summary>
        /// <param name="Button">A 16-bit Integer</param>
        /// <param name="Shift">A 16-bit Integer</param>
        /// <param name="X">A Single</param>
        /// <param name="Y">A Single</param>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(3)]
        void MouseUp(
            [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Button, 
            [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Shift, 
            [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float X, 
            [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float Y);
        /// <summary>
        /// MouseMove
        /// </summary>
        /// <param name="Button">A 16-bit Integer</param>
        /// <param name="Shift">A 16-bit Integer</param>
        /// <param name="X">A Single</param>
        /// <param name="Y">A Single</param>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4)]
        void MouseMove(
            [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Button, 
            [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Shift, 
            [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float X, 
            [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float Y);
        /// <summary>
        /// Change
        /// </summary>
        /// <param name="Level">A 16-bit Integer</param>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        void Change(
            [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Level);
        /// <summary>
        /// Clipped
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        void Clipped();
        /// <summary>
        /// HighLevel
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(8)]
        void HighLevel();
    }

    /// <summary>
    /// Interface _LevelMeter
    /// </summary>
    // The coclass interface and the event-source interface (no caller uses its add_/remove_ members).
    [ComImport(), Guid("8630A9C4-5255-4912-A10B-D4F2DE63A157"), CoClass(typeof(LevelMeterClass))]
    public interface LevelMeter : _LevelMeter, __LevelMeter_Event { }
    /// <summary>
    /// Its body is empty, so it adds no members to LevelMeter. Its attributes alone tell the
    /// runtime that __LevelMeter is the source interface and which provider type implements the
    /// event methods for it. ComVisible(false) keeps this managed-only helper out of any type
    /// library exported from the assembly.
    /// </summary>
    [ComEventInterface(typeof(__LevelMeter), typeof(__LevelMeter_EventProvider)), ComVisible(false)]
    public interface __LevelMeter_Event { }

    /// <summary>
    /// This interface carries the same GUID as LevelMeter, so both resolve to one interface
    /// identity when the runtime queries the object, and calls made through a LevelMeter variable
    /// to inherited members go through this interface. With no InterfaceType attribute the
    /// interface is treated as dual, so member order here fixes the vtable slots. Each property
    /// takes a getter slot and then a setter slot, and SetPeak comes last. Reordering or inserting
    /// members would call the wrong native entry.
    /// </summary>
    [ComImport()]
    [Guid("8630A9C4-5255-4912-A10B-D4F2DE63A157")]
    [TypeLibType((short)4304)]
    public interface _LevelMeter {
        /// <summary>
        /// Level and the three short members below marshal as 16-bit integers holding -32768 to
        /// 32767. An unchecked C# narrowing wraps instead of failing, so (short)40000 arrives as
        /// -25536.
        /// </summary>
        [DispId(1745027081)] short Level { get; set; }
        [DispId(1745027080)] short MidLevel { get; set; }
        [DispId(1745027079)] short HiLevel { get; set; }
        [DispId(1745027078)] short MaxLevel { get; set; }
        /// <summary>
        /// The bool members carry no MarshalAs, so COM interop uses its default VARIANT_BOOL form,
        /// sending true as -1 and false as 0.
        /// </summary>
        [DispId(1745027077)] bool ShowPeak { get; set; }
        /// <summary>
        /// These colors lack the stdole.OLE_COLOR alias that LevelMeter___v4 puts on the same
        /// DispIds. The alias only labels metadata, so both interfaces pass the same 32-bit
        /// unsigned value.
        /// </summary>
        [DispId(1745027076)] uint BackColor { get; set; }
        [DispId(1745027075)] uint LowColor { get; set; }
        [DispId(1745027074)] uint MidColor { get; set; }
        [DispId(1745027073)] uint HiColor { get; set; }
        /// <summary>
        /// DispIds do not follow declaration order: Border is declared tenth but has the lowest
        /// value, 1745027072, while Level is first with 1745027081. Late-bound callers go by these
        /// numbers and early-bound callers go by slot position, so the two orders are independent.
        /// </summary>
        [DispId(1745027072)] bool Border { get; set; }
        [DispId(1745027085)] bool Gradient { get; set; }
        /// <summary>
        /// PeakDelay is a 16-bit integer like the levels, and the interface fixes no unit or range
        /// beyond that.
        /// </summary>
        [DispId(1745027084)] short PeakDelay { get; set; }
        [DispId(1745027083)] bool Reverse { get; set; }
        [DispId(1745027082)] bool Horizontal { get; set; }
        /// <summary>
        /// Solid holds the highest property DispId, 1745027086, while SetPeak's 1610809375 lies in
        /// a separate range, so a DispId alone does not reveal a member's slot.
        /// </summary>
        [DispId(1745027086)] bool Solid { get; set; }
        /// <summary>
        /// SetPeak
        /// </summary>
        /// <param name="PeakValue">A 16-bit Integer</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809375)]
        void SetPeak(
            [MarshalAs(UnmanagedType.I2)] 
            [In]
            short PeakValue);
    }

    /// <summary>
    /// This second interface has its own GUID and is not related to LevelMeter by inheritance.
    /// Reaching it from a LevelMeter reference therefore needs an explicit cast, which makes the
    /// runtime query the object for this IID and throws InvalidCastException if the object does not
    /// answer it. Its members and DispIds match _LevelMeter one for one and in the same order, so
    /// late-bound calls through either interface reach the same members. Unlike in _LevelMeter,
    /// each accessor here carries its own MethodImpl and DispId.
    /// </summary>
    [ComImport()]
    [TypeLibType((short)16)]
    [Guid("AEE74679-DB66-42AA-AD20-0FB75157C33B")]
    public interface LevelMeter___v4 {
        /// <summary>
        /// Level
        /// </summary>
        [DispId(1745027081)]
        short Level {
            // Only Level's getter and setter carry the FUiDefault type-library flag, which marks
            // Level as the default member to present to users. The flag changes no marshaling.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FUiDefault)]
            [DispId(1745027081)]
            get;
            // [param: In()] marks the value as flowing only into the control, so nothing is copied
            // back to the caller after the set returns.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027081)]
            [TypeLibFunc(TypeLibFuncFlags.FUiDefault)]
            [param: In()]
            set;
        }
        /// <summary>
        /// MidLevel
        /// </summary>
        [DispId(1745027080)]
        short MidLevel {
            // InternalCall with the Runtime code type means the accessor has no managed body. The
            // runtime's COM interop performs the call on the object, which is why these
            // declarations compile without code.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027080)]
            get;
            // Each accessor restates its property's DispId. The property attribute and the two
            // accessor attributes are separate, so a renumbering must update all three to keep
            // late-bound get and set on the same member.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027080)]
            [param: In()]
            set;
        }
        /// <summary>
        /// HiLevel
        /// </summary>
        [DispId(1745027079)]
        short HiLevel {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027079)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027079)]
            [param: In()]
            set;
        }
        /// <summary>
        /// MaxLevel
        /// </summary>
        [DispId(1745027078)]
        short MaxLevel {
            // MaxLevel is a 16-bit integer like the other levels. These declarations enforce no
            // ordering among Level, MidLevel, HiLevel and MaxLevel.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027078)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027078)]
            [param: In()]
            set;
        }
        /// <summary>
        /// ShowPeak
        /// </summary>
        [DispId(1745027077)]
        bool ShowPeak {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027077)]
            get;
            // The getter has no In marking while the setter does, because a property get returns
            // its value through the return slot and only the setter has an incoming argument to
            // mark.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027077)]
            [param: In()]
            set;
        }
        /// <summary>
        /// BackColor
        /// </summary>
        [DispId(1745027076)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor {
            // The return alias tags the getter's result as stdole.OLE_COLOR in metadata, but
            // marshaling still moves a plain 32-bit unsigned integer.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027076)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            // The setter carries the alias on its parameter instead of on a return value, so both
            // sides of BackColor are labeled as OLE_COLOR.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027076)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// LowColor
        /// </summary>
        [DispId(1745027075)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint LowColor {
            // LowColor, MidColor and HiColor repeat BackColor's pattern under DispIds that run
            // from 1745027075 down to 1745027073.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027075)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027075)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// MidColor
        /// </summary>
        [DispId(1745027074)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint MidColor {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027074)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027074)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// HiColor
        /// </summary>
        [DispId(1745027073)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint HiColor {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027073)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027073)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// Border
        /// </summary>
        [DispId(1745027072)]
        bool Border {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027072)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Gradient
        /// </summary>
        [DispId(1745027085)]
        bool Gradient {
            // Gradient through Horizontal descend from 1745027085 to 1745027082, and Solid then
            // takes 1745027086, so DispIds cannot be worked out from position.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027085)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027085)]
            [param: In()]
            set;
        }
        /// <summary>
        /// PeakDelay
        /// </summary>
        [DispId(1745027084)]
        short PeakDelay {
            // PeakDelay is a short, so values above 32767 cannot be expressed through this member.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027084)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027084)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Reverse
        /// </summary>
        [DispId(1745027083)]
        bool Reverse {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027083)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027083)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Horizontal
        /// </summary>
        [DispId(1745027082)]
        bool Horizontal {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027082)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027082)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Solid
        /// </summary>
        [DispId(1745027086)]
        bool Solid {
            // Solid's getter and setter are the last property slots, and SetPeak's single slot
            // follows them.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027086)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027086)]
            [param: In()]
            set;
        }

        /// <summary>
        /// SetPeak takes its short by value and as input only, so nothing returns to the caller.
        /// Without PreserveSig, the runtime turns a failing HRESULT from this call into a managed
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809375)]
        void SetPeak(
            [MarshalAs(UnmanagedType.I2)] 
            [In()]
            short PeakValue);
    }

    /// <summary>
    /// Event handler delegate __LevelMeter_MouseDownEventHandler
    /// </summary>
    /// <param name="Button">A 16-bit integer</param>
    /// <param name="Shift">A 16-bit integer</param>
    /// <param name="X">A single</param>
    /// <param name="Y">A single</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_MouseDownEventHandler(
        [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Button, 
        [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Shift, 
        [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float X, 
        [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float Y);

    /// <summary>
    /// Event handler delegate __LevelMeter_MouseUpEventHandler
    /// </summary>
    /// <param name="Button">A 16-bit integer</param>
    /// <param name="Shift">A 16-bit integer</param>
    /// <param name="X">A single</param>
    /// <param name="Y">A single</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_MouseUpEventHandler(
        [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Button, 
        [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Shift, 
        [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float X, 
        [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float Y);

    /// <summary>
    /// Event handler delegate __LevelMeter_MouseMoveEventHandler
    /// </summary>
    /// <param name="Button">A 16-bit integer</param>
    /// <param name="Shift">A 16-bit integer</param>
    /// <param name="X">A single</param>
    /// <param name="Y">A single</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_MouseMoveEventHandler(
        [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Button, 
        [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Shift, 
        [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float X, 
        [MarshalAs(UnmanagedType.R4)] [In] [Out] ref float Y);

    /// <summary>
    /// Event handler delegate __LevelMeter_ClickEventHandler
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_ClickEventHandler();

    /// <summary>
    /// Event handler delegate __LevelMeter_DblClickEventHandler
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_DblClickEventHandler();

    /// <summary>
    /// Event handler delegate __LevelMeter_ChangeEventHandler
    /// </summary>
    /// <param name="Level">A 16-bit integer</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_ChangeEventHandler(
        [MarshalAs(UnmanagedType.I2)] [In] [Out] ref short Level);

    /// <summary>
    /// Event handler delegate __LevelMeter_ClippedEventHandler
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_ClippedEventHandler();

    /// <summary>
    /// Event handler delegate __LevelMeter_HighLevelEventHandler
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __LevelMeter_HighLevelEventHandler();
}
