using System.Windows.Forms;
using DevExpress.XtraBars;
using Xunit;

namespace PQDifTool.Tests
{
    public class MyBarManagerTests
    {
        static ContextMenuStrip ChildSystemMenu(BarManager manager)
        {
            using (var parent = new Form { IsMdiContainer = true })
            {
                manager.Form = parent;
                parent.Show();
                var child = new Form { MdiParent = parent };
                child.Show();
                return child.ContextMenuStrip;
            }
        }

        [Fact]
        public void MdiChildGetsNoSystemMenu()
        {
            Assert.Null(ChildSystemMenu(new MyBarManager()));
            Assert.NotNull(ChildSystemMenu(new BarManager()));
        }
    }
}
