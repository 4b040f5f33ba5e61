// A replacement for DevExpress XtraBars' BarManager, BarManagerHelpers and BarMdiHelper, not the real
// library: the manager watches its Form's MDI area and asks Helper.MdiHelper to create a system menu
// for each child shown there; the base helper gives the child a ContextMenuStrip with the window
// commands.
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars.Utils;

namespace DevExpress.XtraBars.Utils
{
    public class BarManagerHelpers
    {
        BarMdiHelper mdiHelper;

        public BarManagerHelpers(BarManager manager) { Manager = manager; }

        public BarManager Manager { get; }

        public virtual BarMdiHelper MdiHelper
        {
            get { return mdiHelper ?? (mdiHelper = new BarMdiHelper(Manager)); }
        }
    }

    public class BarMdiHelper
    {
        public BarMdiHelper(BarManager manager) { Manager = manager; }

        public BarManager Manager { get; }

        protected internal virtual void CreateMdiChildSystemMenu(Form childForm)
        {
            var menu = new ContextMenuStrip();
            menu.Items.Add("Restore", null, (s, e) => childForm.WindowState = FormWindowState.Normal);
            menu.Items.Add("Minimize", null, (s, e) => childForm.WindowState = FormWindowState.Minimized);
            menu.Items.Add("Maximize", null, (s, e) => childForm.WindowState = FormWindowState.Maximized);
            menu.Items.Add("Close", null, (s, e) => childForm.Close());
            childForm.ContextMenuStrip = menu;
        }
    }
}

namespace DevExpress.XtraBars
{
    public class BarManager : Component
    {
        BarManagerHelpers helpers;
        Form form;

        public BarManager() { }

        protected internal virtual BarManagerHelpers Helper
        {
            get { return helpers ?? (helpers = new BarManagerHelpers(this)); }
        }

        /// <summary>The form whose MDI children get a system menu.</summary>
        public Form Form
        {
            get { return form; }
            set
            {
                form = value;
                var client = form?.Controls.OfType<MdiClient>().FirstOrDefault();
                if (client == null) return;
                client.ControlAdded += (s, e) => AddChild(e.Control as Form);
                foreach (var child in form.MdiChildren) AddChild(child);
            }
        }

        void AddChild(Form child)
        {
            if (child != null) Helper.MdiHelper.CreateMdiChildSystemMenu(child);
        }
    }
}
