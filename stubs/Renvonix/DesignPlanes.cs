// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System.Collections.Generic;
using ValreVo;

namespace Renvonix
{
    /// <summary>
    /// The base planes of a part.
    /// </summary>
    public class DesignPlanes : IADDesignPlanes
    {
        readonly List<DesignPlane> planes = new List<DesignPlane> { new DesignPlane("XY-Plane"), new DesignPlane("YZ-Plane"), new DesignPlane("ZX-Plane") };

        public IADDesignPlane Item(object index) => Items.Find(planes, index, plane => plane.Name);
    }

    public class DesignPlane : IADDesignPlane
    {
        internal readonly string Name;

        public DesignPlane(string name)
        {
            Name = name;
        }
    }
}
