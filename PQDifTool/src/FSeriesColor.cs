/*
 * Shows one labelled color picker row per chart series, prefilled with that series' current color,
 * and returns OK or Cancel as the dialog result. Each InitSeriesColor overload hides every row,
 * fills rows in series order, then resizes the form to the number of rows used.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Charts.Native;
using DevExpress.XtraCharts;
using DevExpress.XtraEditors;
using DevExpress.XtraLayout;
using DevExpress.XtraLayout.Utils;
using Arction.WinForms.Charting;
using Arction.WinForms.Charting.SeriesXY;

namespace PQDifTool
{
    public partial class FSeriesColor : Form
    {
        /// <summary>
        /// Filled in the constructor in lcItem1 to lcItem12 order, so index i is the row at y =
        /// 24*i in the layout. With 12 entries, a series list longer than 12 indexes past the end.
        /// </summary>
        public List<LayoutControlItem> TheColorPickerList = new List<LayoutControlItem>();
        public FSeriesColor()
        {
            InitializeComponent();
            TheColorPickerList.Add(lcItem1);
            TheColorPickerList.Add(lcItem2);
            TheColorPickerList.Add(lcItem3);
            TheColorPickerList.Add(lcItem4);
            TheColorPickerList.Add(lcItem5);
            TheColorPickerList.Add(lcItem6);
            TheColorPickerList.Add(lcItem7);
            TheColorPickerList.Add(lcItem8);
            TheColorPickerList.Add(lcItem9);
            TheColorPickerList.Add(lcItem10);
            TheColorPickerList.Add(lcItem11);
            TheColorPickerList.Add(lcItem12);
        }

        private void btnCancel_Click(object sender, EventArgs e)
        {
            DialogResult = DialogResult.Cancel;
            Close();
        }

        private void btnOK_Click(object sender, EventArgs e)
        {
            DialogResult = DialogResult.OK;
            Close();
        }

        internal void InitSeriesColor(List<ISeries> theSeries)
        {
            int i = 0; int height = 80;
            foreach (var item in TheColorPickerList)
            {
                // Hiding every row first clears rows left over from an earlier call on the same
                // form instance.
                item.Visibility = LayoutVisibility.Never;
            }
            foreach (Series item in theSeries)
            {
                // the first will be hidden
                if (i == 0)
                {
                    i += 1;
                }
                else
                {
                    // Row i holds series i, so row 0 stays hidden and each label lines up with its
                    // series' position.
                    TheColorPickerList[i].Text = item.Name;
                    TheColorPickerList[i].Visibility = LayoutVisibility.Always;
                    ColorPickEdit thePicker = TheColorPickerList[i].Control as ColorPickEdit;
                    thePicker.EditValue = item.View.Color;
                    i += 1;
                }
            }

            // i also counts the skipped first series, so four series give a height of 80 + 4*24 =
            // 176.
            height += i * 24;
            Size = new Size(Width, height);
        }

        internal void InitSeriesColor(List<PointLineSeries> theSeries)
        {
            int i = 0; int height = 100;
            foreach (var item in TheColorPickerList)
            {
                item.Visibility = LayoutVisibility.Never;
            }
            foreach (PointLineSeries item in theSeries)
            {
                // Unlike the other overload, every series is shown, starting at row 0.
                TheColorPickerList[i].Text = item.Title.Text;
                TheColorPickerList[i].Visibility = LayoutVisibility.Always;
                ColorPickEdit thePicker = TheColorPickerList[i].Control as ColorPickEdit;
                thePicker.EditValue = item.LineStyle.Color;
                i += 1;
            }

            // Three series give a height of 100 + 3*24 = 172.
            height += i * 24;
            Size = new Size(Width, height);
        }
    }
}
