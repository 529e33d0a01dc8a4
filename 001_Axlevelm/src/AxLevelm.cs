/*
 * Wraps an ActiveX level-meter control as a Windows Forms control by deriving from AxHost. AxHost
 * creates the COM object from the class id; AttachInterfaces then stores the typed interface in
 * ocx, and CreateSink registers an event sink for the control's event interface. Every property
 * and SetPeak forwards straight to ocx, and the colour properties convert between
 * System.Drawing.Color and OLE colours on the way. Events are kept in private delegate fields, and
 * the internal Raise methods invoke them. The small classes and delegates at the end carry the
 * arguments of the mouse and change events.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.Runtime.InteropServices;
namespace Axlevelm
{
	/// <summary>
	/// DefaultEvent makes the designer wire ClickEvent when the control is double-clicked. The
	/// class id in the Clsid attribute and the string passed to the base constructor must name the
	/// same COM class.
	/// </summary>
	[DefaultEvent("ClickEvent")]
	[DesignTimeVisible(true)]
	[AxHost.Clsid("{3e2e5a62-5763-11d5-a29b-f938e4c62136}")]
	public class AxLevelMeter : AxHost
	{
		/// <summary>
		/// Typed COM interface of the hosted control. It stays null until AttachInterfaces
		/// succeeds, and every member below throws InvalidActiveXStateException while it is null.
		/// </summary>
		private levelm._LevelMeter ocx;
		/// <summary>
		/// Sink object built in CreateSink with a reference back to this control. This field keeps
		/// it alive while the connection is open.
		/// </summary>
		private AxLevelMeterEventMulticaster eventMulticaster;
		/// <summary>
		/// Connection to the control's event source. It is set only when CreateSink succeeds, and
		/// DetachSink uses it to disconnect.
		/// </summary>
		private AxHost.ConnectionPointCookie cookie;
		/// <summary>
		/// Passes the class id to AxHost, which creates the ActiveX object from it. ocx is filled
		/// in later through AttachInterfaces, not here.
		/// </summary>
		public AxLevelMeter() : base("3e2e5a62-5763-11d5-a29b-f938e4c62136")
		{
		}

		/// <summary>
		/// Every property below follows one pattern: if ocx is null, it throws
		/// InvalidActiveXStateException with the member name and whether a get or set failed;
		/// otherwise it reads or writes the COM property directly. DispId gives the dispatch id the
		/// member maps to, and DesignerSerializationVisibility.Hidden keeps the designer from
		/// writing code for the property.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027081)]
		public virtual short Level
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Level", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Level;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Level", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Level = value;
			}
		}

		/// <summary>
		/// No ordering among Level, MidLevel, HiLevel and MaxLevel is checked here. Each setter
		/// forwards its own short value alone, so any check on these values is left to the COM
		/// control.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027080)]
		public virtual short MidLevel
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MidLevel", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MidLevel;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MidLevel", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MidLevel = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027079)]
		public virtual short HiLevel
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HiLevel", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.HiLevel;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HiLevel", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.HiLevel = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027078)]
		public virtual short MaxLevel
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MaxLevel", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MaxLevel;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MaxLevel", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MaxLevel = value;
			}
		}

		/// <summary>
		/// Plain boolean pass-through with the same null check as the numeric properties.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027077)]
		public virtual bool ShowPeak
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ShowPeak", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.ShowPeak;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ShowPeak", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.ShowPeak = value;
			}
		}

		/// <summary>
		/// This property is named CtlBackColor because AxHost already inherits BackColor from
		/// Control, which is a different member. This one maps to the COM control's own BackColor.
		/// ComAliasName marks the COM-side type as an unsigned 32-bit colour value.
		/// </summary>
		[ComAliasName("System.UInt32")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027076)]
		public virtual Color CtlBackColor
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CtlBackColor", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// The COM side stores colours as OLE colours laid out 0x00BBGGRR. For example,
				// 0x000000FF becomes a Color with red 255, green 0 and blue 0.
				return AxHost.GetColorFromOleColor(this.ocx.BackColor);
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CtlBackColor", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// The reverse conversion packs the Color back into the OLE colour the control
				// stores. Red 255, green 128, blue 0 becomes 0x000080FF.
				this.ocx.BackColor = AxHost.GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Converts through OLE colours just like CtlBackColor; only the COM property differs.
		/// </summary>
		[ComAliasName("System.UInt32")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027075)]
		public virtual Color LowColor
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LowColor", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return AxHost.GetColorFromOleColor(this.ocx.LowColor);
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LowColor", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.LowColor = AxHost.GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Same OLE colour conversion as LowColor, applied to the control's MidColor.
		/// </summary>
		[ComAliasName("System.UInt32")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027074)]
		public virtual Color MidColor
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MidColor", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return AxHost.GetColorFromOleColor(this.ocx.MidColor);
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MidColor", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MidColor = AxHost.GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Same OLE colour conversion as LowColor, applied to the control's HiColor.
		/// </summary>
		[ComAliasName("System.UInt32")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027073)]
		public virtual Color HiColor
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HiColor", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return AxHost.GetColorFromOleColor(this.ocx.HiColor);
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HiColor", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.HiColor = AxHost.GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Boolean pass-through; only the control decides how the value changes its appearance.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027072)]
		public virtual bool Border
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Border", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Border;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Border", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Border = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027085)]
		public virtual bool Gradient
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Gradient", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Gradient;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Gradient", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Gradient = value;
			}
		}

		/// <summary>
		/// A short value forwarded unchanged. Any range or unit is up to the COM control.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027084)]
		public virtual short PeakDelay
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("PeakDelay", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.PeakDelay;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("PeakDelay", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.PeakDelay = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027083)]
		public virtual bool Reverse
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Reverse", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Reverse;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Reverse", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Reverse = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027082)]
		public virtual bool Horizontal
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Horizontal", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Horizontal;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Horizontal", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Horizontal = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1745027086)]
		public virtual bool Solid
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Solid", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Solid;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Solid", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Solid = value;
			}
		}
		/// <summary>
		/// The only forwarded method. When ocx is missing, the exception reports MethodInvoke
		/// rather than a property get or set.
		/// </summary>
		public virtual void SetPeak(short peakValue)
		{
			if (this.ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetPeak", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			this.ocx.SetPeak(peakValue);
		}
		/// <summary>
		/// AxHost calls this to hook up events. Failures are caught and ignored, so the control
		/// still works without events; the handlers then simply never fire.
		/// </summary>
		protected override void CreateSink()
		{
			try
			{
				// The sink is built before the cookie because the cookie needs it as the object
				// that receives the control's events.
				this.eventMulticaster = new AxLevelMeterEventMulticaster(this);
				// Opens the connection on the control's __LevelMeter event interface. It uses ocx,
				// so it depends on AttachInterfaces having set ocx before this runs.
				this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(levelm.__LevelMeter));
			}
			catch (Exception)
			{
			}
		}
		/// <summary>
		/// Closes the connection opened in CreateSink. If CreateSink never set cookie, the call
		/// throws, and the catch absorbs the exception.
		/// </summary>
		protected override void DetachSink()
		{
			try
			{
				// After this call the sink no longer receives calls, but existing handler
				// subscriptions stay in the delegate fields.
				this.cookie.Disconnect();
			}
			catch (Exception)
			{
			}
		}
		/// <summary>
		/// AxHost calls this once the COM object exists. If the cast fails, the exception is
		/// swallowed and ocx keeps its previous value.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try
			{
				// GetOcx returns the underlying COM object, and the cast picks out its _LevelMeter
				// interface, which all members use.
				this.ocx = (levelm._LevelMeter)this.GetOcx();
			}
			catch (Exception)
			{
			}
		}

		#region Event Delegates

		/// <summary>
		/// One multicast delegate per event. A null field means no handler is subscribed, and the
		/// Raise methods check for that.
		/// </summary>
		private EventHandler onClickEventDelegate;
		private EventHandler onDblClickEventDelegate;
		private __LevelMeter_MouseDownEventHandler onMouseDownEventDelegate;
		private __LevelMeter_MouseUpEventHandler onMouseUpEventDelegate;
		private __LevelMeter_MouseMoveEventHandler onMouseMoveEventDelegate;
		private __LevelMeter_ChangeEventHandler onChangeDelegate;
		private EventHandler onClippedDelegate;
		private EventHandler onHighLevelDelegate;

		#endregion

		#region Event Definitions

		/// <summary>
		/// Named ClickEvent because Control already has a Click event. MouseDownEvent, MouseUpEvent
		/// and MouseMoveEvent use the Event suffix for the same reason.
		/// </summary>
		public event System.EventHandler ClickEvent
		{
			// Synchronized locks on this instance, so concurrent add and remove calls cannot lose
			// a subscription. Delegate.Combine with a null field returns the new handler itself.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onClickEventDelegate = (EventHandler)Delegate.Combine(this.onClickEventDelegate, value); }
			// Delegate.Remove returns null when the last handler is taken out, and the Raise
			// methods rely on that null check. Removing a handler that was never added leaves the
			// list unchanged.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onClickEventDelegate = (EventHandler)Delegate.Remove(this.onClickEventDelegate, value); }
		}

		/// <summary>
		/// Uses the plain EventHandler signature, so no extra data comes with a double click.
		/// </summary>
		public event System.EventHandler DblClick
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onDblClickEventDelegate = (EventHandler)Delegate.Combine(this.onDblClickEventDelegate, value); }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onDblClickEventDelegate = (EventHandler)Delegate.Remove(this.onDblClickEventDelegate, value); }
		}

		/// <summary>
		/// Uses a custom delegate whose argument carries button, shift and position, taken from
		/// __LevelMeter_MouseDownEvent.
		/// </summary>
		public event __LevelMeter_MouseDownEventHandler MouseDownEvent
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onMouseDownEventDelegate = (__LevelMeter_MouseDownEventHandler)Delegate.Combine(this.onMouseDownEventDelegate, value); }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onMouseDownEventDelegate = (__LevelMeter_MouseDownEventHandler)Delegate.Remove(this.onMouseDownEventDelegate, value); }
		}

		public event __LevelMeter_MouseUpEventHandler MouseUpEvent
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onMouseUpEventDelegate = (__LevelMeter_MouseUpEventHandler)Delegate.Combine(this.onMouseUpEventDelegate, value); }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onMouseUpEventDelegate = (__LevelMeter_MouseUpEventHandler)Delegate.Remove(this.onMouseUpEventDelegate, value); }
		}

		public event __LevelMeter_MouseMoveEventHandler MouseMoveEvent
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onMouseMoveEventDelegate = (__LevelMeter_MouseMoveEventHandler)Delegate.Combine(this.onMouseMoveEventDelegate, value); }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onMouseMoveEventDelegate = (__LevelMeter_MouseMoveEventHandler)Delegate.Remove(this.onMouseMoveEventDelegate, value); }
		}

		/// <summary>
		/// Handlers receive a __LevelMeter_ChangeEvent whose level field holds the reported value.
		/// </summary>
		public event __LevelMeter_ChangeEventHandler Change
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onChangeDelegate = (__LevelMeter_ChangeEventHandler)Delegate.Combine(this.onChangeDelegate, value); }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onChangeDelegate = (__LevelMeter_ChangeEventHandler)Delegate.Remove(this.onChangeDelegate, value); }
		}

		/// <summary>
		/// Plain EventHandler event, raised through RaiseOnClipped.
		/// </summary>
		public event System.EventHandler Clipped
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onClippedDelegate = (EventHandler)Delegate.Combine(this.onClippedDelegate, value); }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onClippedDelegate = (EventHandler)Delegate.Remove(this.onClippedDelegate, value); }
		}

		public event System.EventHandler HighLevel
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] add { this.onHighLevelDelegate = (EventHandler)Delegate.Combine(this.onHighLevelDelegate, value); }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] remove { this.onHighLevelDelegate = (EventHandler)Delegate.Remove(this.onHighLevelDelegate, value); }
		}

		#endregion

		// Call delegates

		#region Call Delegate Event Methods

		internal void RaiseOnClickEvent(object sender, EventArgs e)
		{
			// Each Raise method invokes its delegate only when at least one handler is subscribed;
			// with none it does nothing. They are internal, so only code in this assembly can fire
			// these events.
			if (this.onClickEventDelegate != null) this.onClickEventDelegate(sender, e);
		}

		internal void RaiseOnDblClick(object sender, EventArgs e)
		{
			if (this.onDblClickEventDelegate != null) this.onDblClickEventDelegate(sender, e);
		}

		internal void RaiseOnMouseDownEvent(object sender, __LevelMeter_MouseDownEvent e)
		{
			if (this.onMouseDownEventDelegate != null) this.onMouseDownEventDelegate(sender, e);
		}

		internal void RaiseOnMouseUpEvent(object sender, __LevelMeter_MouseUpEvent e)
		{
			if (this.onMouseUpEventDelegate != null) this.onMouseUpEventDelegate(sender, e);
		}

		internal void RaiseOnMouseMoveEvent(object sender, __LevelMeter_MouseMoveEvent e)
		{
			if (this.onMouseMoveEventDelegate != null) this.onMouseMoveEventDelegate(sender, e);
		}

		internal void RaiseOnChange(object sender, __LevelMeter_ChangeEvent e)
		{
			if (this.onChangeDelegate != null) this.onChangeDelegate(sender, e);
		}

		internal void RaiseOnClipped(object sender, EventArgs e)
		{
			if (this.onClippedDelegate != null) this.onClippedDelegate(sender, e);
		}

		internal void RaiseOnHighLevel(object sender, EventArgs e)
		{
			if (this.onHighLevelDelegate != null) this.onHighLevelDelegate(sender, e);
		}

		#endregion
	}
	/// <summary>
	/// Plain data holder. The constructor copies its four arguments into public fields without
	/// checking them, and handlers may change the fields.
	/// </summary>
	public class __LevelMeter_MouseDownEvent
	{
		public short button;
		public short shift;
		public float x;
		public float y;
		public __LevelMeter_MouseDownEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	/// <summary>
	/// Same layout as the mouse-down arguments, used by MouseUpEvent.
	/// </summary>
	public class __LevelMeter_MouseUpEvent
	{
		public short button;
		public short shift;
		public float x;
		public float y;
		public __LevelMeter_MouseUpEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	/// <summary>
	/// Same layout again, used by MouseMoveEvent.
	/// </summary>
	public class __LevelMeter_MouseMoveEvent
	{
		public short button;
		public short shift;
		public float x;
		public float y;
		public __LevelMeter_MouseMoveEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	/// <summary>
	/// Carries a single short value for the Change event.
	/// </summary>
	public class __LevelMeter_ChangeEvent
	{
		public short level;
		public __LevelMeter_ChangeEvent(short level)
		{
			this.level = level;
		}
	}
	/// <summary>
	/// Signatures for the custom events. Each passes the sender together with one of the argument
	/// classes above.
	/// </summary>
	public delegate void __LevelMeter_ChangeEventHandler(object sender, __LevelMeter_ChangeEvent e);
	public delegate void __LevelMeter_MouseDownEventHandler(object sender, __LevelMeter_MouseDownEvent e);
	public delegate void __LevelMeter_MouseMoveEventHandler(object sender, __LevelMeter_MouseMoveEvent e);
	public delegate void __LevelMeter_MouseUpEventHandler(object sender, __LevelMeter_MouseUpEvent e);
}
