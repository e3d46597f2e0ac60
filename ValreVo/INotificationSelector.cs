using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface INotificationSelector
    [ComVisible(true)]
    [Guid("A0E3AA37-0166-43F6-99EF-3035C354C916")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("INotificationSelector interface")]
    public interface INotificationSelector
    {
    }
}
