/*
 * Swaps a custom helper chain into a BarManager so that creating an MDI child's system menu does
 * nothing. The manager builds its helpers object on first use, and that object supplies an MDI
 * helper with an empty CreateMdiChildSystemMenu override.
 */
using DevExpress.XtraBars;
using DevExpress.XtraBars.Utils;
using System.Windows.Forms;

namespace PQDifTool
{
    class MyBarManager : BarManager
    {
        MyBarManagerHelpers helpers;
        
        public MyBarManager()
            : base()
        {
            
        }
        public MyBarManager(System.ComponentModel.IContainer container)
            :this()
        {
            // Adding the manager to the container ties its disposal to the container's, which is
            // usually the form's components.
            container.Add(this);
        }
        protected override BarManagerHelpers Helper 
        {
            get 
            {
                // Built on the first read, then the same instance is returned on every later read.
                if (helpers == null)
                {
                    helpers = new MyBarManagerHelpers(this);
                }

                return helpers;
            }
        }
    }

    class MyBarManagerHelpers : BarManagerHelpers
    {
        MyBarMdiHelper mdiHelper;

        public MyBarManagerHelpers(BarManager manager)
            : base(manager)
        {
            // The MdiHelper property returns this same instance each time.
            mdiHelper = new MyBarMdiHelper(manager);
        }

        public override BarMdiHelper MdiHelper 
        {
            get 
            {
                return mdiHelper;
            }
        }
    }

    class MyBarMdiHelper : BarMdiHelper
    {
        public MyBarMdiHelper(BarManager manager)
            : base(manager)
        {
        }

        /// <summary>
        /// The empty body means no system menu is built for any child form.
        /// </summary>
        protected override void CreateMdiChildSystemMenu(Form childForm)
        {
        }
    }

}
