// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System;
using System.Linq;
using ValreVo;

namespace Renvonix
{
    public class GeometryFactory : IADGeometryFactory
    {
        public IADTransformation CreateTransform(ref Array matrix) => new Transformation(matrix.Cast<double>().ToArray());
    }

    /// <summary>
    /// The 16 numbers of a 4x4 matrix, as they were given.
    /// </summary>
    public class Transformation : IADTransformation
    {
        internal readonly double[] Matrix;

        public Transformation(double[] matrix)
        {
            Matrix = matrix;
        }
    }
}
