// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System;
using System.Collections.Generic;
using System.IO;
using ValreVo;

namespace Renvonix
{
    /// <summary>
    /// Keeps sketches and their figures in memory as text: AddSketch stores each new sketch in the
    /// order it is added, SketchFigures records every rectangle or circle as a line naming the
    /// shape with its numbers, and Write prints each sketch with its plane's name, followed by its
    /// figures indented two spaces further.
    /// </summary>
    public class Sketches : IADSketches
    {
        readonly List<Sketch> added = new List<Sketch>();

        public IADSketch Item(object index) => Items.Find(added, index, sketch => sketch.Name);

        public IADSketch AddSketch(IADOccurrence occurrence, object plane, string name)
        {
            var sketch = new Sketch(name, (DesignPlane)plane);
            added.Add(sketch);
            return sketch;
        }

        internal void Write(TextWriter file, string indent)
        {
            foreach (var sketch in added)
            {
                file.WriteLine(indent + "Sketch " + sketch.Name + " on " + sketch.Plane.Name);
                foreach (var figure in sketch.RecordedFigures.Added)
                    file.WriteLine(indent + "  " + figure);
            }
        }
    }

    public class Sketch : IADSketch
    {
        internal readonly DesignPlane Plane;
        internal readonly SketchFigures RecordedFigures = new SketchFigures();

        public Sketch(string name, DesignPlane plane)
        {
            Name = name;
            Plane = plane;
        }

        public string Name { get; set; }

        public IADSketchFigures Figures => RecordedFigures;

        // Figures are recorded as they are added, so edit mode has nothing to begin or commit.
        public void BeginChange() { }

        public void EndChange() { }

        public ADObjectType Type => throw new NotSupportedException();
        public IADRoot Root => throw new NotSupportedException();
        public IADDesignSession Session => throw new NotSupportedException();
        public bool IsClosed => throw new NotSupportedException();
        public IADVector SketchPlaneNormal => throw new NotSupportedException();
        public IADTargetProxy SketchPlane => throw new NotSupportedException();
        public bool IsConsumed => throw new NotSupportedException();
        public IADPartFeature ConsumingFeature => throw new NotSupportedException();
        public void Delete() => throw new NotSupportedException();
        public void BeginChangeEx(IADPoint pOrigin, IADVector pXAxis, IADVector pYDirection) => throw new NotSupportedException();
        public void MapFromWorldToSketch(IADPoint xyzPoint, out double uCoord, out double vCoord) => throw new NotSupportedException();
        public IADDimensions Dimensions => throw new NotSupportedException();
        public void GetExtents(out IAD2DPoint ppLower, out IAD2DPoint ppUpper) => throw new NotSupportedException();
        public IAnalyzedSketchData Analyze(bool bDisjointEnds, bool bOpenLoops, bool bOverLaps, bool bSelfIntersections, bool bDegenerateFigures, bool bHealSketch, double dblHealingTolerance) => throw new NotSupportedException();
        public void MapFromSketchToWorld(double uCoord, double vCoord, out IADPoint xyzPoint) => throw new NotSupportedException();
        public Array Key => throw new NotSupportedException();
        public bool IsSuppressed => throw new NotSupportedException();
        public bool IsActive => throw new NotSupportedException();
    }

    /// <summary>
    /// The figures of a sketch, each recorded with its numbers.
    /// </summary>
    public class SketchFigures : IADSketchFigures
    {
        internal readonly List<string> Added = new List<string>();

        public void AddRectangle(double x1, double y1, double x2, double y2) => Added.Add("Rectangle " + Items.Numbers(new[] { x1, y1, x2, y2 }));

        public void AddCircle(double centerX, double centerY, double radius) => Added.Add("Circle " + Items.Numbers(new[] { centerX, centerY, radius }));
    }
}
