/*
 * Draws an integer sample array as a line graph in a Windows Forms control that lets its parent
 * show through. Setting Wave stores the samples, recomputes their rounded mean and invalidates the
 * parent area under the control. OnPaint then plots each sample's distance from that mean around
 * the vertical centre, and generates 400 random samples first when none were set. Opacity,
 * BackColor and the designer's drag flag decide how the background is filled. The designer class
 * sets that flag while the control is dragged on the design surface and clears it when the mouse
 * leaves.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using System.Drawing.Drawing2D;
using System.Drawing;

using System.ComponentModel;
using System.Windows.Forms.Design;

namespace WaveGraphDLL
{
    [Designer(typeof(WaveGraphDesigner))]
    public class WaveGraph : Control
    {
        int alpha; // прозрачность
        private int[] wave;
        private int a;
        /// <summary>
        /// Set by WaveGraphDesigner during a design-time drag; while true, OnPaint paints an opaque
        /// blend of BackColor over the parent colour instead of a semi-transparent fill.
        /// </summary>
        public bool drag = false;
        public bool enab = false;
        /// <summary>
        /// Percentage; the Opacity getter clamps it into 1..100 and writes the clamped value back.
        /// </summary>
        private int opacity = 100;

        private int IntroMeasure = 0;
        /// <summary>
        /// Sample indexes below IntroMeasure and above OutroMeasure get their own colours; 399 is
        /// the last index of the 400-sample generated wave.
        /// </summary>
        private int OutroMeasure = 399;

        public WaveGraph()
            : base()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            // With Opaque set the control paints no background of its own, so only OnPaint's
            // FillRectangle fills it.
            SetStyle(ControlStyles.Opaque, true);
            BackColor = Color.Transparent;
        }

        public int WaveAverage 
        {
            get
            {
                return a;
            }
            private set
            {
                a = value;
            }
        }

        public int[] Wave
        {
            get
            {
                return this.wave;
            }
            set
            {
                this.wave = value;
                // The mean is the zero line of the graph, so it must be recomputed whenever the
                // samples change.
                WaveAverage = (int)Math.Round(wave.Average());
                // The parent region under the control is invalidated together with its children,
                // so what lies behind the transparent control is redrawn before the graph.
                if (Parent != null) Parent.Invalidate(this.Bounds, true);
            }
        }

        public int Opacity
        {
            get
            {
                if (opacity > 100)
                {
                    opacity = 100;
                }
                else if (opacity < 1)
                {
                    opacity = 1;
                }
                return opacity;
            }
            set
            {
                this.opacity = value;
                if (Parent != null)
                {
                    Parent.Invalidate(this.Bounds, true);
                }
            }
        }

        public int IntroMeasures
        {
            set
            {
                this.IntroMeasure = value;
            }
        }

        public int OutroMeasures
        {
            set
            {
                this.OutroMeasure = value;
            }
        }

        protected override CreateParams CreateParams
        {
            get
            {
                // add the WS_EX_TRANSPARENT extended window style to make
                // the control transparent
                CreateParams cp = base.CreateParams;
                cp.ExStyle |= 0x20;
                return cp;
            }
        }

        
        protected override void OnPaint(PaintEventArgs e)
        {
            if (wave == null)
            {
                GenerateSampleWave();
            }
            // An empty array skips all drawing, including base.OnPaint.
            if (wave.Length > 0)
            {
                Graphics g = e.Graphics;
                Rectangle wcr = new Rectangle(0, 0, Width - 1, Height - 1);
                Color parentColor = Parent.BackColor;
                // Maps the 1..100 percentage onto a 0..255 alpha with integer division, e.g. 50
                // gives 127.
                alpha = Opacity * 255 / 100;

                Brush backColorBrush;
                if (drag)
                {
                    if (BackColor != Color.Transparent)
                    {
                        // Blends each channel by hand, e.g. alpha 127, BackColor red 255 over
                        // parent red 0 gives 127, so the fill can then be drawn fully opaque.
                        int R = BackColor.R * alpha / 255 + parentColor.R * (255 - alpha) / 255;
                        int G = BackColor.G * alpha / 255 + parentColor.G * (255 - alpha) / 255;
                        int B = BackColor.B * alpha / 255 + parentColor.B * (255 - alpha) / 255;
                        parentColor = Color.FromArgb(R, G, B);
                    }
                    alpha = 255;
                    backColorBrush = new SolidBrush(Color.FromArgb(alpha, parentColor));
                }
                else
                {
                    backColorBrush = new SolidBrush(Color.FromArgb(alpha, BackColor));
                }
                Pen pen = new Pen(ForeColor);
                // A transparent BackColor outside a drag gets no fill at all, leaving the parent
                // visible.
                if ((BackColor != Color.Transparent) || (drag))
                {
                    g.FillRectangle(backColorBrush, wcr);
                }

                // Vertical centre line; e.g. Height 101 gives a 100-pixel-high rectangle and a
                // centre at 50. Screen y grows downward, so samples above the mean are drawn below
                // it.
                int X0 = wcr.Top + (int)Math.Round((double)wcr.Height / 2);
                // Vertical scale maps the largest distance from the average onto half the height;
                // e.g. height 100 with max deviation 50 gives 1.0. A flat wave (all samples equal
                // the average) uses a divisor of one.
                double scaleFactor = Math.Floor(wcr.Height / 2.0) / Math.Max(1, wave.Max(i => Math.Abs(i - WaveAverage)));
                // Samples per pixel column, e.g. 400 samples on a 200-pixel-wide control give 2.0;
                // 800 pixels give 0.5 and take the one-sample-per-column branch.
                double step = (double)wave.Length / (wcr.Width + 1);
                int discreteStep = (int)Math.Ceiling(step);
                int x1stDiscretePos = 0;

                if (discreteStep == 1)
                {
                    int curY = X0 + (int)Math.Round((wave[0] - WaveAverage) * scaleFactor);
                    int y = curY;
                    for (int i = wcr.Left + 1; i <= wcr.Right; i++)
                    {
                        int waveIndex = (int)Math.Floor((i - wcr.Left) * step);
                        // Only this branch colours by index: yellow before the intro, red after
                        // the outro when OutroMeasure is positive, green in between; the other
                        // branch keeps ForeColor.
                        if (waveIndex < IntroMeasure)
                        {
                            pen.Color = Color.Yellow;
                        }
                        else if (waveIndex > OutroMeasure && OutroMeasure > 0)
                        {
                            pen.Color = Color.Red;
                        }
                        else
                        {
                            pen.Color = Color.Green;
                        }
                        // Several columns can map to the same sample; y changes only when a new
                        // index is reached, so those columns draw a flat run.
                        if (waveIndex > x1stDiscretePos)
                        {
                            x1stDiscretePos = waveIndex;
                            y = X0 + (int)Math.Round((wave[waveIndex] - WaveAverage) * scaleFactor);
                        }
                        g.DrawLine(pen, new Point(i - 1, curY), new Point(i, y));
                        curY = y;
                    }
                }

                else
                {
                    int curY = X0 + (int)Math.Round((wave[0] - WaveAverage) * scaleFactor);
                    int y = curY;
                    for (int i = wcr.Left + 1; i <= wcr.Right; i++)
                    {
                        int waveIndex = (int)Math.Floor((i - wcr.Left) * step);
                        y = X0 + (int)Math.Round((wave[waveIndex] - WaveAverage) * scaleFactor);
                        if (waveIndex - x1stDiscretePos > 1)
                        {
                            // Collects every sample skipped since the previous column, e.g. step 2
                            // at column 1 gives index 2 and copies wave[1] and wave[2].
                            int[] arr = new int[waveIndex - x1stDiscretePos];
                            Array.Copy(wave, x1stDiscretePos + 1, arr, 0, waveIndex - x1stDiscretePos);
                            int maxY = (int)Math.Round((arr.Max() - WaveAverage) * scaleFactor);
                            int minY = (int)Math.Round((arr.Min() - WaveAverage) * scaleFactor);
                            // If the skipped samples round to one pixel row, a line joins from the
                            // previous column; otherwise a vertical bar spans their min to max.
                            if (maxY == minY)
                                g.DrawLine(pen, new Point(i-1, curY), new Point(i, X0+maxY));
                                else
                            g.DrawLine(pen, new Point(i, X0 + minY), new Point(i, X0 + maxY));
                        }
                        else
                        {
                            g.DrawLine(pen, new Point(i - 1, curY), new Point(i, y));
                        }
                        // Remembering the last index lets the next column find which samples it
                        // skipped.
                        x1stDiscretePos = waveIndex;
                        curY = y;
                    }
                }

                pen.Dispose();
                backColorBrush.Dispose();

                base.OnPaint(e);
            }
        }

        protected override void OnBackColorChanged(EventArgs e)
        {
            if (Parent != null) Parent.Invalidate(this.Bounds, true);
            base.OnBackColorChanged(e);
        }

        protected override void OnParentBackColorChanged(EventArgs e)
        {
            // The control repaints itself because its drag-mode fill is blended with the parent's
            // colour.
            Invalidate();
            base.OnParentBackColorChanged(e);
        }

        private void GenerateSampleWave()
        {
            Random rnd = new Random();
            // Random.Next returns non-negative values, so the sample wave is all positive; the
            // mean is recomputed to match.
            wave = new int[400];
            for (int i = 0; i < wave.Length; i++)
            {
                wave[i] = rnd.Next();
            }
            WaveAverage = (int)Math.Round(wave.Average());
        }
 
    }

    class WaveGraphDesigner : ControlDesigner
    {
        // Hold a reference to the control. 
        WaveGraph myControl;

        protected override void OnMouseDragMove(int x, int y)
        {
            // The control reference is taken fresh from the designer on each call rather than
            // cached once.
            myControl = (WaveGraph)Control;
            myControl.drag = true;
            base.OnMouseDragMove(x, y);
        }

        protected override void OnMouseLeave()
        {
            myControl = (WaveGraph)Control;
            // Ends drag mode so the next paint returns to the semi-transparent or empty
            // background.
            myControl.drag = false;
            base.OnMouseLeave();
        }
    }

}
