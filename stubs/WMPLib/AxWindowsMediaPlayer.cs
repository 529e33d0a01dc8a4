// Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer) and the WMPLib
// types its callers use. AxHost controls can't be created under Mono, so this is a plain Control that keeps
// the player's state: it plays once URL is set, its position runs with the clock, and it holds the volume.
// No sound is made.
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Windows.Forms;

namespace WMPLib
{
    public enum WMPPlayState
    {
        wmppsUndefined = 0,
        wmppsStopped = 1,
        wmppsPaused = 2,
        wmppsPlaying = 3,
        wmppsScanForward = 4,
        wmppsScanReverse = 5,
        wmppsBuffering = 6,
        wmppsWaiting = 7,
        wmppsMediaEnded = 8,
        wmppsTransitioning = 9,
        wmppsReady = 10,
        wmppsReconnecting = 11
    }

    /// <summary>The player's settings (volume 0-100).</summary>
    public class PlayerSettings
    {
        public int volume { get; set; } = 50;
    }

    /// <summary>Transport of the player: stop and the play position in seconds.</summary>
    public class PlayerControls
    {
        internal WMPPlayState State = WMPPlayState.wmppsUndefined;
        private readonly Stopwatch clock = new Stopwatch();
        private double startAt;

        internal void Play()
        {
            startAt = 0;
            clock.Restart();
            State = WMPPlayState.wmppsPlaying;
        }

        public void stop()
        {
            clock.Reset();
            startAt = 0;
            State = WMPPlayState.wmppsStopped;
        }

        public double currentPosition
        {
            get { return startAt + clock.Elapsed.TotalSeconds; }
            set
            {
                startAt = value;
                if (State == WMPPlayState.wmppsPlaying) clock.Restart(); else clock.Reset();
            }
        }
    }
}

namespace AxWMPLib
{
    public class AxWindowsMediaPlayer : Control, ISupportInitialize
    {
        private string url = "";
        private readonly WMPLib.PlayerSettings playerSettings = new WMPLib.PlayerSettings();
        private readonly WMPLib.PlayerControls controls = new WMPLib.PlayerControls();

        /// <summary>What the designer stored for the control (kept, not used).</summary>
        [Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public AxHost.State OcxState { get; set; }

        /// <summary>Setting a non-empty URL starts playing it from the beginning.</summary>
        public string URL
        {
            get { return url; }
            set
            {
                url = value ?? "";
                if (url == "") controls.stop(); else controls.Play();
            }
        }

        [Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public WMPLib.PlayerSettings settings { get { return playerSettings; } }

        [Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public WMPLib.PlayerControls Ctlcontrols { get { return controls; } }

        [Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public WMPLib.WMPPlayState playState { get { return controls.State; } }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
