// A replacement for DevExpress XtraEditors' SimpleButton and ColorPickEdit, not the real library:
// a plain Button, and a panel showing the colour held in EditValue as a swatch and its name, with a
// "..." box per EditorButton that opens a ColorDialog.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors.Controls
{
    public enum ButtonPredefines { Combo }

    public class EditorButton
    {
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        public ButtonPredefines Kind { get; }
    }

    public class EditorButtonCollection : Collection<EditorButton>
    {
        internal Action<EditorButton> Added;

        public void AddRange(EditorButton[] buttons)
        {
            foreach (var b in buttons) Add(b);
        }

        protected override void InsertItem(int index, EditorButton item)
        {
            base.InsertItem(index, item);
            Added?.Invoke(item);
        }
    }
}

namespace DevExpress.XtraEditors
{
    public class SimpleButton : Button
    {
        public object StyleController { get; set; }
    }

    public class ColorPickEditProperties : ISupportInitialize
    {
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ColorPickEdit : Panel
    {
        readonly Panel swatch = new Panel { Dock = DockStyle.Left, Width = 30, BorderStyle = BorderStyle.FixedSingle };
        readonly Label name = new Label { Dock = DockStyle.Fill, TextAlign = ContentAlignment.MiddleLeft };
        object editValue = Color.Empty;

        public ColorPickEdit()
        {
            BorderStyle = BorderStyle.FixedSingle;
            Controls.Add(name);
            Controls.Add(swatch);
            Properties.Buttons.Added = b => AddButton();
        }

        public ColorPickEditProperties Properties { get; } = new ColorPickEditProperties();
        public object StyleController { get; set; }

        public object EditValue
        {
            get { return editValue; }
            set
            {
                editValue = value;
                var c = value is Color ? (Color)value : Color.Empty;
                swatch.BackColor = c.IsEmpty ? SystemColors.Window : c;
                name.Text = c.IsEmpty ? "" : c.IsNamedColor ? c.Name : c.R + ", " + c.G + ", " + c.B;
            }
        }

        void AddButton()
        {
            var b = new Label { Dock = DockStyle.Right, Width = 24, Text = "...", TextAlign = ContentAlignment.MiddleCenter, BorderStyle = BorderStyle.FixedSingle };
            b.Click += (s, e) =>
            {
                using (var d = new ColorDialog())
                {
                    if (EditValue is Color) d.Color = (Color)EditValue;
                    if (d.ShowDialog(FindForm()) == DialogResult.OK) EditValue = d.Color;
                }
            };
            Controls.Add(b);
        }
    }
}
