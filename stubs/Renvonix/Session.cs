// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System;
using System.IO;
using ValreVo;

namespace Renvonix
{
    /// <summary>
    /// What assembly and part sessions share.
    /// </summary>
    public abstract class Session : IADSession
    {
        protected Session(string name)
        {
            Name = name;
        }

        public string Name { get; }

        public abstract ADObjectSubType SessionType { get; }

        public IADGeometryFactory GeometryFactory { get; } = new GeometryFactory();

        public void Close(bool saveSession) => AutomationHook.Running.OpenSessions.Close(this);

        /// <summary>
        /// Writes the session as plain text to a file named after the item in the destination
        /// folder, which is made where missing.
        /// </summary>
        public void SaveAs(ref object pDestination, string itemName)
        {
            var folder = (string)pDestination;
            Directory.CreateDirectory(folder);
            using (var file = new StreamWriter(Path.Combine(folder, itemName + ".txt")))
                Write(file, "");
        }

        internal abstract void Write(TextWriter file, string indent);

        public ADObjectType Type => throw new NotSupportedException();
        public IADRoot Root => throw new NotSupportedException();
        public void Save() => throw new NotSupportedException();
        public string Identifier => throw new NotSupportedException();
        public IADParameters Parameters => throw new NotSupportedException();
        public object BindKeyToItem(ref Array pKey, ADObjectType objectType) => throw new NotSupportedException();
        public IObjectCollector SelectedObjects => throw new NotSupportedException();
        public bool IsGUIVisible => throw new NotSupportedException();
        public void SaveNew(ref object pDestination) => throw new NotSupportedException();
        public object PreviewSnapshot => throw new NotSupportedException();
        public void Select(IObjectCollector pEntities) => throw new NotSupportedException();
        public IADTargetProxy NewTargetProxy(IADOccurrence poccurrence, object ptarget) => throw new NotSupportedException();
        public void Highlight(object pTarget) => throw new NotSupportedException();
        public void SaveCurrentViewSnapshot(string fullImagePath, int width, int height, bool bUseCanvasAspectRatio, bool bUseCanvasWidthAndHeight) => throw new NotSupportedException();
        public IObjectCollector SelectedObjectsEx(ref IADPoint lastSelectedPoint) => throw new NotSupportedException();
        public void SaveAll(string destination) => throw new NotSupportedException();
    }
}
