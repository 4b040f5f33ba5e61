using System;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Arction.WinForms.Charting.SeriesXY;
using DevExpress.XtraEditors;
using PQDifTool;

namespace Example
{
    static class Program
    {
        /// <summary>
        /// Example [file.cfg] [--ok-after SECONDS]: loads the record (sample.cfg beside the program
        /// by default), prints its figures, then opens the series-colour dialog in an MDI parent and
        /// prints the colours on OK. --ok-after presses OK by itself, for a run with nobody at the screen.
        /// </summary>
        [STAThread]
        static int Main(string[] args)
        {
            var cfgFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.cfg");
            int okAfter = 0;
            for (int i = 0; i < args.Length; i++)
            {
                if (args[i] == "--ok-after" && i + 1 < args.Length) okAfter = int.Parse(args[++i]);
                else cfgFile = args[i];
            }

            var record = new ComTradeHelper(cfgFile);
            record.LoadCfgFile();
            record.LoadDataFile();

            Console.WriteLine("Station: " + record.StationName + ", device " + record.DeviceId);
            foreach (var a in record.AnalogChannels)
                Console.WriteLine("Analog " + a.An + ": " + a.Ch_id + ", phase " + a.ph + ", " + a.uu + ", colour " + Rgb(a.MyColor));
            foreach (var d in record.DigitalChannels)
                Console.WriteLine("Digital " + d.Dn + ": " + d.Ch_id + ", colour " + Rgb(d.MyColor));

            var rows = record.MyDataTable.Rows;
            record.CalcRMS((DateTime)rows[0][ComTradeHelper.COL_DATETIME], (DateTime)rows[rows.Count - 1][ComTradeHelper.COL_DATETIME]);
            Console.WriteLine("RMS over " + rows.Count + " samples:");
            foreach (var a in record.AnalogChannels)
                Console.WriteLine("  " + a.Ch_id + " = " + record.getRMSValue(a.Ch_id).ToString("0.00") + " " + a.uu);

            var series = record.AnalogChannels.Select(a =>
            {
                var s = new PointLineSeries();
                s.Title.Text = a.Ch_id;
                s.LineStyle.Color = a.MyColor;
                return s;
            }).ToList();

            var components = new Container();
            var parent = new Form { IsMdiContainer = true, Text = "PQDifTool example", Size = new Size(640, 480) };
            new MyBarManager(components).Form = parent;
            var child = new Form { MdiParent = parent, Text = record.StationName };
            parent.Shown += (sender, e) =>
            {
                child.Show();
                using (var dialog = new FSeriesColor())
                {
                    dialog.InitSeriesColor(series);
                    if (okAfter > 0)
                    {
                        var timer = new Timer { Interval = okAfter * 1000 };
                        timer.Tick += (s, _) => { timer.Stop(); dialog.AcceptButton.PerformClick(); };
                        timer.Start();
                    }
                    if (dialog.ShowDialog(parent) == DialogResult.OK)
                    {
                        Console.WriteLine("Colours chosen:");
                        for (int i = 0; i < series.Count; i++)
                            Console.WriteLine("  " + series[i].Title.Text + " = " + Rgb((Color)((ColorPickEdit)dialog.TheColorPickerList[i].Control).EditValue));
                    }
                }
                parent.Close();
            };
            Application.Run(parent);
            components.Dispose();
            return 0;
        }

        static string Rgb(Color c)
        {
            return c.R + ", " + c.G + ", " + c.B;
        }
    }
}
