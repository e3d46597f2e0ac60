// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System;
using System.Collections;
using System.Collections.Generic;
using ValreVo;

namespace Renvonix
{
    /// <summary>
    /// The open top-level sessions, in the order they were opened.
    /// </summary>
    public class Sessions : IADSessions
    {
        readonly List<Session> opened = new List<Session>();

        internal T Open<T>(T session) where T : Session
        {
            opened.Add(session);
            return session;
        }

        internal void Close(Session session) => opened.Remove(session);

        public IEnumerator GetEnumerator() => opened.GetEnumerator();

        public IADSession Item(object index) => Items.Find(opened, index, session => session.Name);

        public int Count => opened.Count;

        public DIEnum Enum => throw new NotSupportedException();
    }
}
