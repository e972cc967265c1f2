/*
 * Declares typed interfaces that bind each component interface to its class through CoClass, so
 * code can write new wodAppUpdateCom() and get a wodAppUpdateComClass. The wodAppUpdateComClass
 * constructor does the real setup: it searches the wodAppUpdate assembly for an exported type with
 * the same Guid that implements wodAppUpdateCom, creates it, and keeps it in a readonly field. Its
 * properties and events then pass straight through to that object. UpdFileClass and UpdFilesClass
 * add only extern getters with no managed body.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace MelviTix
{
    /// <summary>
    /// Coclass interface of the component: its methods, the properties the dump of IwodAppUpdateCom
    /// lacks, and its events.
    /// </summary>
    [ComImport]
    [Guid("F010706B-267E-44A3-A673-68BE63886D2F")]
    [CoClass(typeof(wodAppUpdateComClass))]
    public interface wodAppUpdateCom : IwodAppUpdateCom, _IwodAppUpdateComEvents_Event
    {
        string LicenseKey { get; set; }

        /// <summary>Name of the process that replaces files the running program holds.</summary>
        string UpdaterName { get; set; }

        /// <summary>The files the last Check listed.</summary>
        UpdFiles Files { get; }
    }

    /// <summary>
    /// One file of the update: Name as listed, local Path and its Date, MyVersion (Nothing when the
    /// file is not there), NewVersion offered, NeedReplace when the offered file is newer, Size in bytes.
    /// </summary>
    [ComImport]
    [Guid("83A355DB-3C8D-4ADB-9594-666538C9E043")]
    [CoClass(typeof(UpdFileClass))]
    public interface UpdFile : IUpdFile
    {
        string Name { get; }
        string Path { get; }
        DateTime Date { get; }
        /// <summary>
        /// Typed object rather than string, so callers must check for null and for the runtime type
        /// before converting it.
        /// </summary>
        object MyVersion { get; }
        string NewVersion { get; }
        bool NeedReplace { get; }
        int Size { get; }
    }

    /// <summary>
    /// Collection type returned by Files, read through Count and the indexer; UpdFilesClass adds
    /// enumeration on top of it.
    /// </summary>
    [ComImport]
    [Guid("B165AF8F-AFD2-44FF-951F-22C3FCD8D26B")]
    [CoClass(typeof(UpdFilesClass))]
    public interface UpdFiles : IUpdFiles
    {
        int Count { get; }

        /// <summary>
        /// The index is an object, so a position or another kind of key can be passed; which kinds
        /// work is decided by the implementing class.
        /// </summary>
        UpdFile this[object Index] { get; }
    }

    /// <summary>
    /// Adds no members to IUpdMessages; it exists for the CoClass binding, which lets new
    /// UpdMessages() construct UpdMessagesClass, and the two interfaces below follow the same
    /// pattern.
    /// </summary>
    [ComImport]
    [Guid("0BC62131-6232-4AB6-B0CE-E5B8750D7A73")]
    [CoClass(typeof(UpdMessagesClass))]
    public interface UpdMessages : IUpdMessages
    {
    }

    [ComImport]
    [Guid("DB82527F-B8AC-4D8E-B999-E38A3A828FC0")]
    [CoClass(typeof(UpdProcessClass))]
    public interface UpdProcess : IUpdProcess
    {
    }

    [ComImport]
    [Guid("2E2CBD37-56E1-4441-865F-DB1C50551AC8")]
    [CoClass(typeof(UpdProcessesClass))]
    public interface UpdProcesses : IUpdProcesses
    {
    }

    /// <summary>
    /// The component's events as .NET events.
    /// </summary>
    [ComEventInterface(typeof(_IwodAppUpdateComEvents), typeof(_IwodAppUpdateComEvents_EventProvider))]
    [TypeLibType(16)]
    [ComVisible(false)]
    public interface _IwodAppUpdateComEvents_Event
    {
        /// <summary>
        /// On wodAppUpdateComClass every one of these events forwards add and remove to the server
        /// object, so the server is the one that raises them.
        /// </summary>
        event _IwodAppUpdateComEvents_CloseAppEventHandler CloseApp;
        event _IwodAppUpdateComEvents_CheckDoneEventHandler CheckDone;
        event _IwodAppUpdateComEvents_StateChangeEventHandler StateChange;
        event _IwodAppUpdateComEvents_UpdateDoneEventHandler UpdateDone;
        event _IwodAppUpdateComEvents_FileStartEventHandler FileStart;
        event _IwodAppUpdateComEvents_FileProgressEventHandler FileProgress;
        event _IwodAppUpdateComEvents_FileDoneEventHandler FileDone;
        event _IwodAppUpdateComEvents_DownloadDoneEventHandler DownloadDone;
        event _IwodAppUpdateComEvents_PrevDetectedEventHandler PrevDetected;
    }

    public partial class UpdFileClass
    {
        /// <summary>
        /// Extern getters marked InternalCall have no managed body; the runtime binds them for this
        /// ComImport class.
        /// </summary>
        public virtual extern string Name { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        public virtual extern string Path { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        public virtual extern DateTime Date { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        public virtual extern object MyVersion { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        public virtual extern string NewVersion { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        public virtual extern bool NeedReplace { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        public virtual extern int Size { [MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    public partial class UpdFilesClass
    {
        public virtual extern int Count { [MethodImpl(MethodImplOptions.InternalCall)] get; }
        public virtual extern UpdFile this[object Index] { [MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    /// <summary>
    /// There is no COM here, so the coclass is a managed object that hands every member on to the
    /// server registered under its CLSID: the class of that Guid in the server assembly beside the
    /// program (stubs/wodAppUpdate).
    /// </summary>
    public partial class wodAppUpdateComClass
    {
        /// <summary>
        /// Simple assembly name, resolved by the normal load probing rather than a file path; a
        /// missing assembly raises the load exception, not the COMException below.
        /// </summary>
        private const string ServerAssembly = "wodAppUpdate";
        /// <summary>
        /// Assigned only in the constructor, which either sets it or throws, so the forwarding
        /// members use it without a null check.
        /// </summary>
        private readonly wodAppUpdateCom server;

        public wodAppUpdateComClass()
        {
            // Read from the Guid attribute on this class, so the server type must carry exactly
            // that Guid to be found.
            Guid clsid = typeof(wodAppUpdateComClass).GUID;
            foreach (Type t in Assembly.Load(ServerAssembly).GetExportedTypes())
            {
                // Both tests are needed: the Guid picks the type and the interface test guarantees
                // the cast below succeeds. The first match in enumeration order wins and the loop
                // stops there.
                if (t.GUID == clsid && typeof(wodAppUpdateCom).IsAssignableFrom(t))
                {
                    // Activator.CreateInstance needs a public parameterless constructor on the
                    // matched type.
                    server = (wodAppUpdateCom)Activator.CreateInstance(t);
                    return;
                }
            }
            // Reached only when no exported type matches; 0x80040154 is the standard
            // class-not-registered HRESULT, so callers see the same error as a missing COM
            // registration.
            throw new COMException("Class not registered", unchecked((int)0x80040154));
        }

        /// <summary>
        /// Each accessor reads or writes the server's property directly, and the wrapper stores no
        /// value of its own.
        /// </summary>
        public virtual string LicenseKey { get { return server.LicenseKey; } set { server.LicenseKey = value; } }
        public virtual string UpdaterName { get { return server.UpdaterName; } set { server.UpdaterName = value; } }
        public virtual UpdFiles Files { get { return server.Files; } }

        /// <summary>
        /// Handlers are attached to the server's event, so the wrapper keeps no handler list;
        /// removal works only with a delegate equal to the one that was added.
        /// </summary>
        public virtual event _IwodAppUpdateComEvents_CloseAppEventHandler CloseApp { add { server.CloseApp += value; } remove { server.CloseApp -= value; } }
        public virtual event _IwodAppUpdateComEvents_CheckDoneEventHandler CheckDone { add { server.CheckDone += value; } remove { server.CheckDone -= value; } }
        public virtual event _IwodAppUpdateComEvents_StateChangeEventHandler StateChange { add { server.StateChange += value; } remove { server.StateChange -= value; } }
        public virtual event _IwodAppUpdateComEvents_UpdateDoneEventHandler UpdateDone { add { server.UpdateDone += value; } remove { server.UpdateDone -= value; } }
        public virtual event _IwodAppUpdateComEvents_FileStartEventHandler FileStart { add { server.FileStart += value; } remove { server.FileStart -= value; } }
        public virtual event _IwodAppUpdateComEvents_FileProgressEventHandler FileProgress { add { server.FileProgress += value; } remove { server.FileProgress -= value; } }
        public virtual event _IwodAppUpdateComEvents_FileDoneEventHandler FileDone { add { server.FileDone += value; } remove { server.FileDone -= value; } }
        public virtual event _IwodAppUpdateComEvents_DownloadDoneEventHandler DownloadDone { add { server.DownloadDone += value; } remove { server.DownloadDone -= value; } }
        public virtual event _IwodAppUpdateComEvents_PrevDetectedEventHandler PrevDetected { add { server.PrevDetected += value; } remove { server.PrevDetected -= value; } }
    }
}
