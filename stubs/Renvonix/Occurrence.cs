// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System.Collections.Generic;
using System.IO;
using ValreVo;

namespace Renvonix
{
    /// <summary>
    /// A part placed in an assembly by a transformation, or the root occurrence of an assembly,
    /// which has no part and no placement of its own.
    /// </summary>
    public class Occurrence : IADOccurrence
    {
        readonly string name;
        readonly Transformation placement;
        readonly PartSession part;
        readonly Occurrences occurrences = new Occurrences();

        public Occurrence(string name, Transformation placement, PartSession part)
        {
            this.name = name;
            this.placement = placement;
            this.part = part;
        }

        public IADOccurrences Occurrences => occurrences;

        public IADDesignSession DesignSession => part;

        internal void Write(TextWriter file, string indent)
        {
            file.WriteLine(indent + "Occurrence " + name);
            file.WriteLine(indent + "  Transform " + Items.Numbers(placement.Matrix));
            part.Write(file, indent + "  ");
            WriteOccurrences(file, indent + "  ");
        }

        internal void WriteOccurrences(TextWriter file, string indent)
        {
            foreach (var occurrence in occurrences.Added)
                occurrence.Write(file, indent);
        }
    }

    public class Occurrences : IADOccurrences
    {
        internal readonly List<Occurrence> Added = new List<Occurrence>();

        public IADOccurrence AddEmptyPart(string name, bool isSheetMetal, IADTransformation transformation)
        {
            var occurrence = new Occurrence(name, (Transformation)transformation, new PartSession(name, isSheetMetal));
            Added.Add(occurrence);
            return occurrence;
        }
    }
}
