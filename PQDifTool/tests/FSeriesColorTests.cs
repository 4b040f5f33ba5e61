using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Arction.WinForms.Charting.SeriesXY;
using DevExpress.Charts.Native;
using DevExpress.XtraCharts;
using DevExpress.XtraEditors;
using DevExpress.XtraLayout.Utils;
using Xunit;

namespace PQDifTool.Tests
{
    public class FSeriesColorTests
    {
        static readonly string[] Names = { "IA", "IB", "IC" };
        static readonly Color[] Colors = { Color.Red, Color.Green, Color.Blue };

        // Rows first .. first + count - 1 show the names and colours in order; every other row is hidden.
        static void AssertRows(FSeriesColor f, int first, int count)
        {
            for (int i = 0; i < f.TheColorPickerList.Count; i++)
            {
                var item = f.TheColorPickerList[i];
                bool shown = i >= first && i < first + count;
                Assert.Equal(shown ? LayoutVisibility.Always : LayoutVisibility.Never, item.Visibility);
                if (!shown) continue;
                Assert.Equal(Names[i - first], item.Text);
                Assert.Equal(Colors[i - first], ((ColorPickEdit)item.Control).EditValue);
            }
        }

        [Fact]
        public void ChartSeriesFillRowsAfterTheFirst()
        {
            var series = new List<ISeries> { new Series { Name = "Time" } };
            for (int i = 0; i < 3; i++)
            {
                var s = new Series { Name = Names[i] };
                s.View.Color = Colors[i];
                series.Add(s);
            }
            using (var f = new FSeriesColor())
            {
                f.InitSeriesColor(series);

                AssertRows(f, 1, 3);
                Assert.Equal(80 + 4 * 24, f.Height);
            }
        }

        [Fact]
        public void PointLineSeriesFillRowsFromTheFirst()
        {
            var series = Names.Take(2).Select((n, i) =>
            {
                var s = new PointLineSeries();
                s.Title.Text = n;
                s.LineStyle.Color = Colors[i];
                return s;
            }).ToList();
            using (var f = new FSeriesColor())
            {
                f.InitSeriesColor(series);

                AssertRows(f, 0, 2);
                Assert.Equal(100 + 2 * 24, f.Height);
            }
        }

        [Theory]
        [InlineData("OK", DialogResult.OK)]
        [InlineData("Cancel", DialogResult.Cancel)]
        public void ButtonClosesWithItsResult(string button, DialogResult result)
        {
            using (var f = new FSeriesColor())
            {
                f.Shown += (s, e) => f.Controls[0].Controls.OfType<Button>().Single(b => b.Text == button).PerformClick();

                Assert.Equal(result, f.ShowDialog());
                Assert.False(f.Visible);
            }
        }
    }
}
