// A replacement for DevExpress XtraLayout's LayoutControl, LayoutControlGroup and LayoutControlItem,
// not the real library: the control stacks the visible items of its Root group in rows by their
// Location.Y, each item's caption in a Label left of its control; hidden items take no room.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never }
}

namespace DevExpress.XtraLayout
{
    public class BaseLayoutItem : ISupportInitialize
    {
        public string Name { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }
        public bool TextVisible { get; set; } = true;
        public virtual string Text { get; set; }
        public virtual LayoutVisibility Visibility { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class LayoutControlItem : BaseLayoutItem
    {
        LayoutVisibility visibility;
        internal readonly Label Caption = new Label { AutoEllipsis = true, TextAlign = ContentAlignment.MiddleLeft };

        public Control Control { get; set; }
        public Size TextSize { get; set; }

        public override string Text
        {
            get { return Caption.Text; }
            set { Caption.Text = value; }
        }

        public override LayoutVisibility Visibility
        {
            get { return visibility; }
            set
            {
                visibility = value;
                Caption.Visible = value != LayoutVisibility.Never && TextVisible;
                if (Control == null) return;
                Control.Visible = value != LayoutVisibility.Never;
                Control.Parent?.PerformLayout();
            }
        }
    }

    public class LayoutControlGroup : BaseLayoutItem
    {
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        public bool GroupBordersVisible { get; set; }
        public List<BaseLayoutItem> Items { get; } = new List<BaseLayoutItem>();
    }

    public class LayoutControl : Panel, ISupportInitialize
    {
        const int Indent = 12;

        public LayoutControlGroup Root { get; set; }

        public void BeginInit() { }

        public void EndInit()
        {
            foreach (var item in Root.Items.OfType<LayoutControlItem>())
            {
                item.Caption.Visible = item.TextVisible && item.Visibility != LayoutVisibility.Never;
                Controls.Add(item.Caption);
            }
            PerformLayout();
        }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            if (Root == null) return;
            int y = Indent;
            var shown = Root.Items.OfType<LayoutControlItem>().Where(i => i.Visibility != LayoutVisibility.Never);
            foreach (var row in shown.GroupBy(i => i.Location.Y).OrderBy(r => r.Key))
            {
                foreach (var item in row)
                {
                    int x = Indent + item.Location.X;
                    int textWidth = item.TextVisible ? item.TextSize.Width + 4 : 0;
                    item.Caption.SetBounds(x, y, textWidth, item.Size.Height);
                    item.Control?.SetBounds(x + textWidth, y + 2, item.Size.Width - textWidth, item.Control.Height);
                }
                y += row.Max(i => i.Size.Height);
            }
        }
    }
}
