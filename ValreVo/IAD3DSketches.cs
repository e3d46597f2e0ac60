using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IAD3DSketches
    [ComVisible(true)]
    [Guid("EEDBFB2E-1EF9-468E-AAA9-DA7540AD1F14")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IAD3DSketches interface")]
    public interface IAD3DSketches
    {
    }
}
