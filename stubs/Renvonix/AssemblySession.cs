// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System.IO;
using ValreVo;

namespace Renvonix
{
    public class AssemblySession : Session, IADAssemblySession
    {
        readonly Occurrence rootOccurrence;

        public AssemblySession(string name) : base(name)
        {
            rootOccurrence = new Occurrence(name, null, null);
        }

        public override ADObjectSubType SessionType => ADObjectSubType.ADOBJTYPE_ASSEMBLY_SUBTYPE;

        public IADOccurrence RootOccurrence => rootOccurrence;

        internal override void Write(TextWriter file, string indent)
        {
            file.WriteLine(indent + "Assembly " + Name);
            rootOccurrence.WriteOccurrences(file, indent);
        }
    }
}
