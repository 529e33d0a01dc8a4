/*
 * Receives the level meter control's COM events through the levelm.__LevelMeter sink interface and
 * re-raises each one on the owning AxLevelMeter, passing that parent as the sender. Events with
 * by-reference arguments are wrapped in an event-args object, raised, then the fields are copied
 * back so that handler changes reach the control.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms.Design;
using AxHost = System.Windows.Forms.AxHost;
using _Delegate = System.Delegate;

namespace Axlevelm
{
	[ClassInterface(ClassInterfaceType.None)]
	public class AxLevelMeterEventMulticaster : levelm.__LevelMeter
	{
		/// <summary>
		/// Every event is forwarded to this wrapper, so it must be set before any event arrives.
		/// </summary>
		private AxLevelMeter parent;

		public AxLevelMeterEventMulticaster(AxLevelMeter parent)
		{
			this.parent = parent;
		}

		public virtual void Click()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnClickEvent(parent, e);
		}

		public virtual void DblClick()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnDblClick(parent, e);
		}

		public virtual void MouseDown(ref short button, ref short shift, ref float x, ref float y)
		{
			__LevelMeter_MouseDownEvent e = new __LevelMeter_MouseDownEvent(button, shift, x, y);
			parent.RaiseOnMouseDownEvent(parent, e);
			// This write-back lets a handler change what the control sees; a handler that sets x
			// to 0 returns 0 through the ref parameter.
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}

		public virtual void MouseUp(ref short button, ref short shift, ref float x, ref float y)
		{
			__LevelMeter_MouseUpEvent e = new __LevelMeter_MouseUpEvent(button, shift, x, y);
			parent.RaiseOnMouseUpEvent(parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}

		public virtual void MouseMove(ref short button, ref short shift, ref float x, ref float y)
		{
			__LevelMeter_MouseMoveEvent e = new __LevelMeter_MouseMoveEvent(button, shift, x, y);
			parent.RaiseOnMouseMoveEvent(parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}

		public virtual void Change(ref short level)
		{
			__LevelMeter_ChangeEvent e = new __LevelMeter_ChangeEvent(level);
			parent.RaiseOnChange(parent, e);
			// A handler's change to level is returned to the control the same way.
			level = e.level;
		}

		public virtual void Clipped()
		{
			// Events without arguments get a new empty EventArgs and return nothing.
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnClipped(parent, e);
		}

		public virtual void HighLevel()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnHighLevel(parent, e);
		}
	}
}
