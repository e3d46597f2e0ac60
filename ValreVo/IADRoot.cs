/*
 * Declares the top-level dual COM interface of the automation client, from which the other
 * interfaces are reached. It finds repositories by collection or name and resolves repository
 * reference strings to objects. It imports or opens files into new sessions, creates empty parts
 * and assemblies, and manages users, teams and messages. It also hands out new helper objects,
 * namely object collectors and permission and notification selectors. Other calls, such as
 * IADRepository.Publish and SendMessage here, take these objects as input.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADRoot
    [ComVisible(true)]
    [Guid("4C6B6C09-7A65-4E2C-89E8-0A08C1684ECD")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("The automation root")]
    public interface IADRoot
    {
        [Description("Returns a pre-defined constant that identifies the type of this object")]
        [DispId(1)]
        ADObjectType Type { get; }

        [Description("Returns a collection of accessible repositories")]
        [DispId(2)]
        IADRepositories Repositories
        {
            get;
        }

        /// <summary>
        /// A direct lookup by name. The Repositories collection's Item also accepts a name.
        /// </summary>
        [Description("Returns an interface to the repository identified by name")]
        [DispId(3)]
        IADRepository GetRepositoryByName([In] string name);

        /// <summary>
        /// The result is marshaled as IDispatch so late-bound callers can use it whatever its kind.
        /// The caller states the expected kind through objectType. Early-bound code must cast the
        /// returned object to the matching interface.
        /// </summary>
        [Description("Returns Object of specified ADObjectType represented by the repository reference")]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object BindReferenceToObject([In] string referenceString, [In] ADObjectType objectType);

        /// <summary>
        /// STEP import can yield either a design or a drawing session, so the returned IADSession
        /// may need testing for its kind before it is cast.
        /// </summary>
        [Description("Creates a new design or drawing session from contents of input STEP file")]
        [DispId(5)]
        IADSession ImportSTEPFile([In] string filePath);

        [Description("Creates a new design session from contents of input SAT file")]
        [DispId(6)]
        IADSession ImportSATFile([In] string filePath);

        [Description("Creates a new design session from contents of input IGES file")]
        [DispId(7)]
        IADSession ImportIGESFile([In] string filePath);

        /// <summary>
        /// The last two parameters declare defaults of AD_UNITLESS and true, and DXF import below
        /// follows the same pattern.
        /// </summary>
        [Description("Creates a new drawing session from contents of input DWG file")]
        [DispId(8)]
        IADSession ImportDWGFile([In] string filePath, [In, DefaultParameterValue(ADUnits.AD_UNITLESS)] ADUnits overridingUnit, [In, DefaultParameterValue(true)] bool maintainProjection);

        [Description("Creates a new drawing session from contents of input DXF file")]
        [DispId(9)]
        IADSession ImportDXFFile([In] string filePath, [In, DefaultParameterValue(ADUnits.AD_UNITLESS)] ADUnits overridingUnit, [In, DefaultParameterValue(true)] bool maintainProjection);

        [Description("Returns a collection of open design and drawing sessions")]
        [DispId(10)]
        IADSessions Sessions
        {
            get;
        }

        [Description("Terminates the Automation client")]
        [DispId(11)]
        void Terminate();

        [Description("Returns interface describing user who initiated the client")]
        [DispId(12)]
        IADUser User
        {
            get;
        }

        [Description("Returns a collection of accessible teams")]
        [DispId(13)]
        IADTeams Teams
        {
            get;
        }

        [Description("Returns a collection of users available for collaboration")]
        [DispId(14)]
        IADUsers ListedUsers
        {
            get;
        }

        [Description("Creates an arbitrary user given a name")]
        [DispId(15)]
        IADUser CreateUser([In] string name);

        [Description("Returns interface describing existing user identified by name")]
        [DispId(16)]
        IADUser GetUserByName([In] string name);

        [Description("Creates a new team and automatically adds the owner to it")]
        [DispId(17)]
        IADTeam CreateTeam([In] string name);

        [Description("Returns interface describing existing team identified by name")]
        [DispId(18)]
        IADTeam GetTeamByName([In] string name);

        /// <summary>
        /// Recipients come as two collectors, one for users and one for teams, each built from
        /// NewObjectCollector.
        /// </summary>
        [Description("Sends a notification message to a collection of teams and/or users")]
        [DispId(19)]
        void SendMessage([In] IObjectCollector pUsers, [In] IObjectCollector pTeams, [In] string message);

        /// <summary>
        /// Creates a new, empty collector on each call, so a collector filled for one call does not
        /// carry into the next one.
        /// </summary>
        [Description("Creates a new empty collection object used for building a collection of objects")]
        [DispId(20)]
        IObjectCollector NewObjectCollector();

        [Description("Creates a new permission selector object used for setting access rights to a repository resource")]
        [DispId(21)]
        IPermissionSelector NewPermissionSelector();

        [Description("Creates a new notification selector object used for specifying the notifications associated with a repository resource")]
        [DispId(22)]
        INotificationSelector NewNotificationSelector();

        [Description("")]
        [DispId(23)]
        void SetAgentProperty([In] string name, [In] string value);

        [Description("")]
        [DispId(24)]
        string GetAgentProperty([In] string name);

        /// <summary>
        /// The agent bytes are marshaled as a SAFEARRAY of unsigned bytes (VT_UI1).
        /// </summary>
        [Description("")]
        [DispId(25)]
        void RegisterAgent([In, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_UI1)] ref Array pAgentBytes);

        [Description("")]
        [DispId(26)]
        void RunAgent([In] string className);

        /// <summary>
        /// Both this call and GetRepositoryReference take the file's full disk path. This one lets
        /// a caller check before asking for a reference.
        /// </summary>
        [Description("Determines if a file(specified by its full disk path), is opened from the repository")]
        [DispId(27)]
        bool IsOpenedFromRepository([In] string filePathOnDisk);

        [Description("Returns the repository reference for a given file(specified by its full disk path),if it exists in the repository")]
        [DispId(28)]
        string GetRepositoryReference([In] string filePathOnDisk);

        [Description("Opens an Renvonix file from the file system")]
        [DispId(29)]
        IADSession OpenFile([In] string filePath);

        [Description("Returns the version number of the application")]
        [DispId(30)]
        string Version
        {
            get;
        }

        /// <summary>
        /// The isSheetMetal flag chooses between a plain part and a sheet metal part. Either way
        /// the result is typed as IADPartSession.
        /// </summary>
        [Description("Creates an empty part if the isSheetMetal is false else creates an empty sheet metal part")]
        [DispId(31)]
        IADPartSession CreateEmptyPart([In] string name, [In] bool isSheetMetal);

        [Description("Creates an empty assembly")]
        [DispId(32)]
        IADAssemblySession CreateEmptyAssembly([In] string name);

        [Description("Returns the event manager object used for registering event callbacks")]
        [DispId(33)]
        object EventManager
        {
            // The manager is typed as object and marshaled as a raw IUnknown. The caller must
            // query it for the event-registration interface it needs before use.
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }

        [Description("Generates an encrypted password from a plain text one")]
        [DispId(34)]
        string EncryptPassword([In] string plainTextPassword);

        [Description("Creates a new design session from contents of input Open Nurbs file")]
        [DispId(35)]
        IADSession Import3DMFile([In] string filePath);

        /// <summary>
        /// The paths are marshaled as a SAFEARRAY of BSTR strings, and one call builds a single
        /// drawing session from all of them.
        /// </summary>
        [Description("Creates a new drawing session with the image files as sheets")]
        [DispId(36)]
        IADSession ImportImages([In, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_BSTR)] ref Array pFilePaths);

        /// <summary>
        /// Unlike OpenFile, this returns no session, so a caller that needs the opened session must
        /// look for it, for example through Sessions.
        /// </summary>
        [Description("Opens a file from the file system when Renvonix's UI is running; this method will show the version status page when constituents are out of date or missing")]
        [DispId(37)]
        void OpenFileWithUI([In] string filePath);

        [Description("Returns the language Renvonix currently running on")]
        [DispId(38)]
        string LanguageForResources
        {
            get;
        }

        [DispId(39)]
        IADSession TopmostSession
        {
            get;
        }

        /// <summary>
        /// The Ex imports add two flags, applyImportOptions and openEditor, to the plain STEP, SAT
        /// and IGES imports above.
        /// </summary>
        [Description("Creates a new design or drawing session from contents of the input STEP file.")]
        [DispId(40)]
        IADSession ImportSTEPFileEx([In] string filePath, [In] bool applyImportOptions, [In] bool openEditor);

        [Description("Creates a new design session from contents of the input SAT file")]
        [DispId(41)]
        IADSession ImportSATFileEx([In] string filePath, [In] bool applyImportOptions, [In] bool openEditor);

        [Description("Creates a new design session from contents of the input IGES file")]
        [DispId(42)]
        IADSession ImportIGESFileEx([In] string filePath, [In] bool applyImportOptions, [In] bool openEditor);

        [Description("Returns the Vault Information interface.")]
        [DispId(43)]
        IADVaultInfo VaultInfo
        {
            get;
        }

    }
}
