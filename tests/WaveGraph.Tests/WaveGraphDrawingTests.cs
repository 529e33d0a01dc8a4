/*
 * Checks WaveGraph rendering by painting the control straight into a bitmap and reading pixel
 * colours. Each graph is 100 by 40 pixels, with a white back colour and a blue fore colour. It is
 * added to a grey panel before its Wave is set, then painted and sampled column by column.
 */
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using WaveGraphDLL;
using Xunit;

public class WaveGraphDrawingTests
{
    // Paints the control into a bitmap the way a window would, through its own OnPaint.
    class PaintedGraph : WaveGraph
    {
        public Bitmap PaintToBitmap()
        {
            // Because the bitmap is the control's size, bitmap coordinates match client
            // coordinates.
            var bmp = new Bitmap(Width, Height);
            OnPaint(new PaintEventArgs(Graphics.FromImage(bmp), ClientRectangle));
            return bmp;
        }
    }

    static PaintedGraph OnParent(int[] wave)
    {
        var graph = new PaintedGraph { Width = 100, Height = 40, BackColor = Color.White, ForeColor = Color.Blue };
        new Panel { BackColor = Color.Gray }.Controls.Add(graph);
        graph.Wave = wave;
        return graph;
    }

    /// <summary>
    /// Reads one pixel column from top to bottom.
    /// </summary>
    static Color[] Column(Bitmap bmp, int x) => Enumerable.Range(0, bmp.Height).Select(y => bmp.GetPixel(x, y)).ToArray();

    [Fact]
    public void IntroIsYellowBodyGreenOutroRed()
    {
        // 100 samples over 100 pixel columns gives about one sample per column, alternating
        // between +10 and -10.
        var wave = Enumerable.Range(0, 100).Select(i => i % 2 == 0 ? 10 : -10).ToArray();
        var graph = OnParent(wave);
        // With markers at 20 and 80, column 10 falls in the intro, column 50 in the body and
        // column 90 in the outro.
        graph.IntroMeasures = 20;
        graph.OutroMeasures = 80;
        var bmp = graph.PaintToBitmap();
        Assert.Contains(Color.Yellow.ToArgb(), Column(bmp, 10).Select(c => c.ToArgb()));
        Assert.Contains(Color.Green.ToArgb(), Column(bmp, 50).Select(c => c.ToArgb()));
        Assert.Contains(Color.Red.ToArgb(), Column(bmp, 90).Select(c => c.ToArgb()));
        // The top row at column 50 must stay the back colour, so the small ±10 trace does not fill
        // the column.
        Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(50, 0).ToArgb());
    }

    [Fact]
    public void ManySamplesAColumnDrawBarsInTheForeColour()
    {
        // 800 samples over 100 columns gives 8 samples per column, in the repeating pattern 100,
        // 100, -100, -100.
        var wave = Enumerable.Range(0, 800).Select(i => i % 4 < 2 ? 100 : -100).ToArray();
        var bmp = OnParent(wave).PaintToBitmap();
        var column = Column(bmp, 50).Select(c => c.ToArgb()).ToArray();
        // The bar spans the samples' range: from near the top to near the bottom.
        Assert.Equal(Color.Blue.ToArgb(), column[2]);
        Assert.Equal(Color.Blue.ToArgb(), column[37]);
    }

    [Fact]
    public void SilenceDrawsAFlatLineAcrossTheMiddle()
    {
        var bmp = OnParent(new int[100]).PaintToBitmap();
        // Row 20 is the middle of the 40-pixel height. Silence is expected there as a green line.
        Assert.Equal(Color.Green.ToArgb(), bmp.GetPixel(50, 20).ToArgb());
    }
}
