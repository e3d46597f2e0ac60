// Stand-in for Renvonix Design, the CAD application that PartInsertAssemblySave drives: not the
// application, only enough of it for the program's own code to run (see README.md).
using System;
using ValreVo;

namespace Renvonix
{
    public class Root : IADRoot
    {
        internal readonly Sessions OpenSessions = new Sessions();

        /// <summary>
        /// Opens the sessions that RENVONIX_SESSIONS names, such as "assembly:Gearbox;part:Bracket",
        /// so that the program can be started with an assembly open.
        /// </summary>
        internal Root()
        {
            var named = Environment.GetEnvironmentVariable("RENVONIX_SESSIONS");
            if (string.IsNullOrEmpty(named)) return;
            foreach (var session in named.Split(';'))
            {
                var kindAndName = session.Split(new[] { ':' }, 2);
                if (kindAndName[0] == "assembly") CreateEmptyAssembly(kindAndName[1]);
                else if (kindAndName[0] == "part") CreateEmptyPart(kindAndName[1], false);
                else throw new ArgumentException("Unknown session kind in RENVONIX_SESSIONS: " + session);
            }
        }

        public IADSessions Sessions => OpenSessions;

        public IADPartSession CreateEmptyPart(string name, bool isSheetMetal) => OpenSessions.Open(new PartSession(name, isSheetMetal));

        public IADAssemblySession CreateEmptyAssembly(string name) => OpenSessions.Open(new AssemblySession(name));

        public ADObjectType Type => throw new NotSupportedException();
        public IADRepositories Repositories => throw new NotSupportedException();
        public IADRepository GetRepositoryByName(string name) => throw new NotSupportedException();
        public object BindReferenceToObject(string referenceString, ADObjectType objectType) => throw new NotSupportedException();
        public IADSession ImportSTEPFile(string filePath) => throw new NotSupportedException();
        public IADSession ImportSATFile(string filePath) => throw new NotSupportedException();
        public IADSession ImportIGESFile(string filePath) => throw new NotSupportedException();
        public IADSession ImportDWGFile(string filePath, ADUnits overridingUnit, bool maintainProjection) => throw new NotSupportedException();
        public IADSession ImportDXFFile(string filePath, ADUnits overridingUnit, bool maintainProjection) => throw new NotSupportedException();
        public void Terminate() => throw new NotSupportedException();
        public IADUser User => throw new NotSupportedException();
        public IADTeams Teams => throw new NotSupportedException();
        public IADUsers ListedUsers => throw new NotSupportedException();
        public IADUser CreateUser(string name) => throw new NotSupportedException();
        public IADUser GetUserByName(string name) => throw new NotSupportedException();
        public IADTeam CreateTeam(string name) => throw new NotSupportedException();
        public IADTeam GetTeamByName(string name) => throw new NotSupportedException();
        public void SendMessage(IObjectCollector pUsers, IObjectCollector pTeams, string message) => throw new NotSupportedException();
        public IObjectCollector NewObjectCollector() => throw new NotSupportedException();
        public IPermissionSelector NewPermissionSelector() => throw new NotSupportedException();
        public INotificationSelector NewNotificationSelector() => throw new NotSupportedException();
        public void SetAgentProperty(string name, string value) => throw new NotSupportedException();
        public string GetAgentProperty(string name) => throw new NotSupportedException();
        public void RegisterAgent(ref Array pAgentBytes) => throw new NotSupportedException();
        public void RunAgent(string className) => throw new NotSupportedException();
        public bool IsOpenedFromRepository(string filePathOnDisk) => throw new NotSupportedException();
        public string GetRepositoryReference(string filePathOnDisk) => throw new NotSupportedException();
        public IADSession OpenFile(string filePath) => throw new NotSupportedException();
        public string Version => throw new NotSupportedException();
        public object EventManager => throw new NotSupportedException();
        public string EncryptPassword(string plainTextPassword) => throw new NotSupportedException();
        public IADSession Import3DMFile(string filePath) => throw new NotSupportedException();
        public IADSession ImportImages(ref Array pFilePaths) => throw new NotSupportedException();
        public void OpenFileWithUI(string filePath) => throw new NotSupportedException();
        public string LanguageForResources => throw new NotSupportedException();
        public IADSession TopmostSession => throw new NotSupportedException();
        public IADSession ImportSTEPFileEx(string filePath, bool applyImportOptions, bool openEditor) => throw new NotSupportedException();
        public IADSession ImportSATFileEx(string filePath, bool applyImportOptions, bool openEditor) => throw new NotSupportedException();
        public IADSession ImportIGESFileEx(string filePath, bool applyImportOptions, bool openEditor) => throw new NotSupportedException();
        public IADVaultInfo VaultInfo => throw new NotSupportedException();
    }
}
