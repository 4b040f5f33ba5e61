// A replacement for DevExpress.Utils.DefaultBoolean, not the real library.
namespace DevExpress.Utils
{
    public enum DefaultBoolean { Default, True, False }
}
