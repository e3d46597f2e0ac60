// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System.Collections.Generic;
using System.IO;
using ValreVo;

namespace Renvonix
{
    public class PartFeatures : IADPartFeatures
    {
        readonly List<string> added = new List<string>();

        public IADPartFeature AddExtrudedBoss(IADSketch sketch, double depth, ADPartFeatureEndCondition endConditionType, IADOccurrence endConditionOccurrence, object endCondition, double toGeometryOffset, ADDirectionType directionType, IADOccurrence directionOccurrence, object direction, bool isDirectionReversed, double draftAngle, bool isOutwardDraft, string featureName, string depthParameterName, string draftParameterName)
        {
            added.Add($"Feature {featureName} ExtrudedBoss on {sketch.Name} depth {Items.Numbers(new[] { depth })} {endConditionType}");
            return new PartFeature();
        }

        internal void Write(TextWriter file, string indent)
        {
            foreach (var feature in added)
                file.WriteLine(indent + feature);
        }
    }

    public class PartFeature : IADPartFeature
    {
    }
}
