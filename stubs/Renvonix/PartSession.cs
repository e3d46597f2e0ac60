// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System;
using System.IO;
using ValreVo;

namespace Renvonix
{
    public class PartSession : Session, IADPartSession
    {
        readonly DesignPlanes designPlanes = new DesignPlanes();
        readonly Sketches sketches = new Sketches();
        readonly PartFeatures features = new PartFeatures();

        public PartSession(string name, bool isSheetMetal) : base(name)
        {
            // This stub throws for sheet metal, whereas the IADOccurrences.AddEmptyPart
            // description has the application create a sheet metal part when isSheetMetal is true.
            if (isSheetMetal) throw new NotSupportedException("Sheet metal parts are not supported");
        }

        public override ADObjectSubType SessionType => ADObjectSubType.ADOBJTYPE_PART_SUBTYPE;

        public IADDesignPlanes DesignPlanes => designPlanes;

        public IADSketches Sketches => sketches;

        public IADPartFeatures Features => features;

        internal override void Write(TextWriter file, string indent)
        {
            file.WriteLine(indent + "Part " + Name);
            sketches.Write(file, indent);
            features.Write(file, indent);
        }

        public Array FacetData => throw new NotSupportedException();
        public int Color { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        public int Transparency { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        public int Reflectivity { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        public int FeatureCount => throw new NotSupportedException();
        public void RegenerateAll() => throw new NotSupportedException();
        public void UnSuppressAll() => throw new NotSupportedException();
        public IADBodies Bodies => throw new NotSupportedException();
        public IADDesignSurfaces DesignSurfaces => throw new NotSupportedException();
        public IAD3DSketches Sketches3D => throw new NotSupportedException();
        public Array FacetDataForConfiguration(IADConfiguration pConfiguration) => throw new NotSupportedException();
        public void GetMeshDefinition(IADConfiguration pConfiguration, ref int pFaceDataSize, ref int pVertexDataSize) => throw new NotSupportedException();
        public void GetMeshData(IADConfiguration pConfiguration, ref Array faceData, ref Array vertexData) => throw new NotSupportedException();
        public void GetMeshDefinitionEx(IADConfiguration pConfiguration, int minCircularFacets, ref int pFaceDataSize, ref int pVertexDataSize, ref int pNormalDataSize) => throw new NotSupportedException();
        public void GetMeshDataEx(IADConfiguration pConfiguration, ref Array faceData, ref Array vertexData, ref Array normalData) => throw new NotSupportedException();
    }
}
