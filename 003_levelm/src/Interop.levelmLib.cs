/*
 * Declares the managed side of a COM level-meter control: an event sink class, a hidden dispatch
 * interface listing the control's properties and its one method, and an imported control class
 * that exposes the same members. The control raises events through its source interface, which the
 * sink implements, and each sink method invokes the matching public delegate field only when one
 * is assigned. Calls to the imported class's properties and method have no managed body and are
 * dispatched to the COM object by the runtime. The DispId values on the class match those on the
 * interface for the same names.
 */
namespace levelm
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System;

    /// <summary>
    /// Receives the control's events by implementing __LevelMeter. The FHidden flag keeps it out of
    /// type-library browsing, and ClassInterfaceType.None stops the runtime from generating a class
    /// interface, so COM sees only the implemented event interface.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __LevelMeter_SinkHelper : __LevelMeter
    {
        /// <summary>
        /// Holds one delegate slot per event, public so that the code wiring up the sink can assign
        /// them directly. A null slot means that event is ignored.
        /// </summary>
        public __LevelMeter_ClickEventHandler m_ClickDelegate;
        public __LevelMeter_DblClickEventHandler m_DblClickDelegate;
        public __LevelMeter_MouseDownEventHandler m_MouseDownDelegate;
        public __LevelMeter_MouseUpEventHandler m_MouseUpDelegate;
        public __LevelMeter_MouseMoveEventHandler m_MouseMoveDelegate;
        public __LevelMeter_ChangeEventHandler m_ChangeDelegate;
        public __LevelMeter_ClippedEventHandler m_ClippedDelegate;
        public __LevelMeter_HighLevelEventHandler m_HighLevelDelegate;
        /// <summary>
        /// Set to 0 in the constructor; nothing in this class reads or changes it afterwards.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Forwards the event with no arguments. If no handler was assigned, the call returns
        /// without effect, so an event with no subscriber never throws here.
        /// </summary>
        public void Click()
        {
            if (m_ClickDelegate != null)
            {
                m_ClickDelegate();
            }
        }

        public void DblClick()
        {
            if (m_DblClickDelegate != null)
            {
                m_DblClickDelegate();
            }
        }

        /// <summary>
        /// The four values are passed by ref straight into the handler, so anything the handler
        /// assigns to them is written back into the variables this method received. MouseUp and
        /// MouseMove follow the same pattern.
        /// </summary>
        public void MouseDown(ref short a, ref short b, ref float c, ref float d)
        {
            if (m_MouseDownDelegate != null)
            {
                m_MouseDownDelegate(ref a, ref b, ref c, ref d);
            }
        }

        public void MouseUp(ref short a, ref short b, ref float c, ref float d)
        {
            if (m_MouseUpDelegate != null)
            {
                m_MouseUpDelegate(ref a, ref b, ref c, ref d);
            }
        }

        public void MouseMove(ref short a, ref short b, ref float c, ref float d)
        {
            if (m_MouseMoveDelegate != null)
            {
                m_MouseMoveDelegate(ref a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Passes its single value by ref in the same way, so the handler can both read it and
        /// replace it.
        /// </summary>
        public void Change(ref short a)
        {
            if (m_ChangeDelegate != null)
            {
                m_ChangeDelegate(ref a);
            }
        }

        public void Clipped()
        {
            if (m_ClippedDelegate != null)
            {
                m_ClippedDelegate();
            }
        }

        public void HighLevel()
        {
            if (m_HighLevelDelegate != null)
            {
                m_HighLevelDelegate();
            }
        }

        /// <summary>
        /// Internal, so only code in this assembly can create a sink. It starts with every delegate
        /// slot empty and the cookie at 0, so no event reaches managed code until a slot is
        /// assigned.
        /// </summary>
        internal __LevelMeter_SinkHelper()
        {
            m_dwCookie = 0;
            m_ClickDelegate = null;
            m_DblClickDelegate = null;
            m_MouseDownDelegate = null;
            m_MouseUpDelegate = null;
            m_MouseMoveDelegate = null;
            m_ChangeDelegate = null;
            m_ClippedDelegate = null;
            m_HighLevelDelegate = null;
        }
    }


    /// <summary>
    /// ComImport with this Guid binds the interface to the existing COM interface with that
    /// identifier instead of defining a new one. Each member carries a DispId so that late-bound
    /// calls reach the right property.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("B47A9663-59D0-11D5-A29B-956549D55138")]
    [ComImport]
    public interface LevelMeter___v0
    {
        /// <summary>
        /// FUiDefault on both accessors marks Level as the member a user interface shows by
        /// default.
        /// </summary>
        [DispId(0x68030009)]
        short Level
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030009)]
            [TypeLibFunc(TypeLibFuncFlags.FUiDefault)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030009)]
            [TypeLibFunc(TypeLibFuncFlags.FUiDefault)]
            [param: In]
            set;
        }

        [DispId(0x68030008)]
        short MidLevel
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030008)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030008)]
            [param: In]
            set;
        }

        [DispId(0x68030007)]
        short HiLevel
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030007)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030007)]
            [param: In]
            set;
        }

        [DispId(0x68030006)]
        short MaxLevel
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030006)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030006)]
            [param: In]
            set;
        }

        [DispId(0x68030005)]
        bool ShowPeak
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030005)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030005)]
            [param: In]
            set;
        }

        /// <summary>
        /// The four colour properties are typed uint but aliased to stdole.OLE_COLOR, so tools
        /// reading the type library treat the value as a colour rather than a plain number.
        /// </summary>
        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(0x68030004)]
        uint BackColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030004)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030004)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }

        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(0x68030003)]
        uint LowColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030003)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030003)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }

        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(0x68030002)]
        uint MidColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030002)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030002)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }

        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(0x68030001)]
        uint HiColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030001)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030001)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }

        [DispId(0x68030000)]
        bool Border
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030000)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030000)]
            [param: In]
            set;
        }

        [DispId(0x6803000D)]
        bool Gradient
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000D)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000D)]
            [param: In]
            set;
        }

        [DispId(0x6803000C)]
        short PeakDelay
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000C)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000C)]
            [param: In]
            set;
        }

        [DispId(0x6803000B)]
        bool Reverse
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000B)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000B)]
            [param: In]
            set;
        }

        [DispId(0x6803000A)]
        bool Horizontal
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000A)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000A)]
            [param: In]
            set;
        }

        [DispId(0x6803000E)]
        bool Solid
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000E)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000E)]
            [param: In]
            set;
        }

        /// <summary>
        /// This is the only method on the interface. It takes the peak value as an input-only short
        /// and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001F)]
        void SetPeak([In] short PeakValue);
    }


    /// <summary>
    /// ComImport with this Guid means that constructing LevelMeterClass asks COM to create the
    /// control with that class identifier. ComSourceInterfaces names __LevelMeter as the outgoing
    /// event interface, with the list ending in a double null character as that attribute's string
    /// format expects. FControl marks the type as a control.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FControl)]
    [Guid("3E2E5A62-5763-11D5-A29B-F938E4C62136")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [ComSourceInterfaces("levelm.__LevelMeter\0\0")]
    public class LevelMeterClass : _LevelMeter, LevelMeter, __LevelMeter_Event
    {
        /// <summary>
        /// extern with InternalCall means there is no managed body, so the runtime forwards the
        /// call to the COM object behind this instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001F)]
        public virtual extern void SetPeak([In] short PeakValue);
        /// <summary>
        /// Each property repeats the DispId used for the same name in LevelMeter___v0, so dispatch
        /// through either type reaches the same member of the control.
        /// </summary>
        [DispId(0x68030009)] public virtual extern short Level { get; set; }
        [DispId(0x68030008)] public virtual extern short MidLevel { get; set; }
        [DispId(0x68030007)] public virtual extern short HiLevel { get; set; }
        [DispId(0x68030006)] public virtual extern short MaxLevel { get; set; }
        [DispId(0x68030005)] public virtual extern bool ShowPeak { get; set; }
        /// <summary>
        /// The colour properties here drop the OLE_COLOR alias but keep the uint type, so callers
        /// get and set the raw 32-bit colour value.
        /// </summary>
        [DispId(0x68030004)] public virtual extern uint BackColor { get; set; }
        [DispId(0x68030003)] public virtual extern uint LowColor { get; set; }
        [DispId(0x68030002)] public virtual extern uint MidColor { get; set; }
        [DispId(0x68030001)] public virtual extern uint HiColor { get; set; }
        [DispId(0x68030000)] public virtual extern bool Border { get; set; }
        [DispId(0x6803000D)] public virtual extern bool Gradient { get; set; }
        [DispId(0x6803000C)] public virtual extern short PeakDelay { get; set; }
        [DispId(0x6803000B)] public virtual extern bool Reverse { get; set; }
        [DispId(0x6803000A)] public virtual extern bool Horizontal { get; set; }
        [DispId(0x6803000E)] public virtual extern bool Solid { get; set; }
    }
}
