// A replacement for Arction LightningChart's PointLineSeries (Arction.WinForms.Charting.SeriesXY), not
// the real library: a series is a title and a line colour, nothing is drawn.
using System.Drawing;

namespace Arction.WinForms.Charting
{
    public class SeriesTitle
    {
        public string Text { get; set; }
    }

    public class LineStyle
    {
        public Color Color { get; set; }
    }
}

namespace Arction.WinForms.Charting.SeriesXY
{
    public class PointLineSeries
    {
        public SeriesTitle Title { get; } = new SeriesTitle();
        public LineStyle LineStyle { get; } = new LineStyle();
    }
}
