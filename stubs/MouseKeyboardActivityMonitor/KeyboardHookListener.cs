// Stand-in for the outside MouseKeyboardActivityMonitor library (KeyboardHookListener over WinApi.GlobalHooker),
// which no registry serves. A global hook belongs to the operating system; this stand-in delivers the key presses
// that reach the program's own windows: Start() adds a message filter, and each WM_KEYDOWN / WM_SYSKEYDOWN raises
// KeyDown with the key and the modifier keys held. A handler that sets Handled or SuppressKeyPress swallows the key.
using System.Windows.Forms;

namespace MouseKeyboardActivityMonitor
{
    public class KeyboardHookListener : IMessageFilter
    {
        private const int WM_KEYDOWN = 0x100;
        private const int WM_SYSKEYDOWN = 0x104;
        private bool started;

        public KeyboardHookListener(WinApi.GlobalHooker hooker)
        {
        }

        public event KeyEventHandler KeyDown;

        public void Start()
        {
            if (started) return;
            Application.AddMessageFilter(this);
            started = true;
        }

        bool IMessageFilter.PreFilterMessage(ref Message m)
        {
            if (m.Msg != WM_KEYDOWN && m.Msg != WM_SYSKEYDOWN) return false;
            var e = new KeyEventArgs((Keys)((int)(long)m.WParam & 0xFFFF) | Control.ModifierKeys);
            KeyDown?.Invoke(this, e);
            return e.Handled || e.SuppressKeyPress;
        }
    }
}

namespace MouseKeyboardActivityMonitor.WinApi
{
    // The source of the key presses; in this stand-in, the program's own message loop.
    public class GlobalHooker
    {
    }
}
