using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADUsers
    [ComVisible(true)]
    [Guid("431FF933-940D-4274-A00F-B6D4D4944AC4")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADUsers interface")]
    public interface IADUsers
    {
    }
}
