// A replacement for DevExpress XtraCharts' Series and DevExpress.Charts.Native.ISeries, not the real
// library: a series is a name and a view colour, nothing is drawn.
using System.Drawing;

namespace DevExpress.Charts.Native
{
    public interface ISeries { }
}

namespace DevExpress.XtraCharts
{
    public class SeriesViewBase
    {
        public Color Color { get; set; }
    }

    public class Series : DevExpress.Charts.Native.ISeries
    {
        public string Name { get; set; }
        public SeriesViewBase View { get; } = new SeriesViewBase();
    }
}
