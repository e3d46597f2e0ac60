/*
 * Declares a COM collection of repositories that late-bound callers can iterate, index and count.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Collections;

namespace ValreVo
{
    // Interface IADRepositories
    [ComVisible(true)]
    [Guid("C5E87CF5-27B2-4ea8-9098-2F255E5C7269")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADRepositories Interface")]
    public interface IADRepositories
    {
        /// <summary>
        /// DispId -4 is the standard new-enumerator id. It lets For Each loops in late-bound
        /// languages walk the collection.
        /// </summary>
        [Description("Returns an enumerator for the collection")]
        [DispId(-4)]
        IEnumerator GetEnumerator();


        /// <summary>
        /// DispId 0 makes Item the default member, so a script can write coll(key). The object
        /// parameter accepts either a name or an index.
        /// </summary>
        [Description("Given a repository name or index, returns the repository's interface")]
        [DispId(0)]
        IADRepository Item(object index);

        [Description("Returns the number of repositories in this collection")]
        [DispId(1)]
        int Count { get; }

        [Description("Returns an enumerator for the collection")]
        [DispId(2)]
        DIEnum Enum { get; }

    }
}
