/*
 * Declares a dual COM interface for one repository: its type code, name, top folder and the
 * automation root it belongs to. It also carries calls that grant or withdraw access for the whole
 * repository. Publish and UnPublish each take three collector objects, for users, teams and roles.
 * The IsPublished queries check access overall or for a single user, team or role.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADRepository
    [ComVisible(true)]
    [Guid("4390925E-605C-4ec3-87C1-1E771A7D1C5E")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADRepository interface")]
    public interface IADRepository
    {
        [Description("Returns a pre-defined constant that identifies the type of this object")]
        [DispId(1)]
        ADObjectType Type { get; }

        [Description("Returns the repository's name")]
        [DispId(2)]
        string Name
        {
            get;
        }

        [Description("Returns interface to the repository's top most folder")]
        [DispId(3)]
        IADFolder RootFolder
        {
            get;
        }

        [Description("Returns the automation root")]
        [DispId(4)]
        IADRoot Root
        {
            get;
        }

        /// <summary>
        /// IADRoot.NewObjectCollector returns the IObjectCollector type that each of these three
        /// parameters takes.
        /// </summary>
        [Description("Makes the entire repository accessible to specified users, teams and roles")]
        [DispId(5)]
        void Publish([In] IObjectCollector pUsers, [In] IObjectCollector pTeams, [In] IObjectCollector pRoles);

        [Description("Makes the entire repository inaccessible to specified users, teams and roles")]
        [DispId(6)]
        void UnPublish([In] IObjectCollector pUsers, [In] IObjectCollector pTeams, [In] IObjectCollector pRoles);

        /// <summary>
        /// Takes no collectors. Afterwards, IsPublished is the query that reports whether anyone
        /// other than the owner still has access.
        /// </summary>
        [Description("Makes the entire repository inaccessible to All, other than the owner")]
        [DispId(7)]
        void UnPublishToAll();

        [Description("Determines if the repository is accessible to anyone other than the owner")]
        [DispId(8)]
        bool IsPublished();

        [Description("Determines if the repository is accessible to the specified Team")]
        [DispId(9)]
        bool IsPublishedToTeam([In] IADTeam pTeam);

        [Description("Determines if the repository is accessible to the specified User")]
        [DispId(10)]
        bool IsPublishedToUser([In] IADUser pUser);

        [Description("Determines if the repository is accessible to the specified Role")]
        [DispId(11)]
        bool IsPublishedToRole([In] IADTeamRole pRole);
    }
}
