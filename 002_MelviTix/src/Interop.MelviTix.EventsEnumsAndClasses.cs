/*
 * COM interop declarations for an application-update component. The component reports progress by
 * raising the eight callbacks of the _IwodAppUpdateComEvents dispinterface; .NET code receives
 * them through the matching delegate types. IwodAppUpdateNotify carries the same callbacks, with
 * the owning wodAppUpdateCom passed first. The enums give the values passed across the boundary.
 * The coclass wrappers expose file, file-list, message and process objects, and their collections
 * become foreach-able through IEnumerator. wodAppUpdateComClass implements the updater interfaces
 * and passes each shown call straight on to its server object.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace MelviTix
{
    /// <summary>
    /// Event source interface: InterfaceType(2) makes it dispatch-only, so the component calls each
    /// method by its DispId alone. Declaration order does not matter here, but every DispId must
    /// match the one the component raises. PreserveSig stops the runtime from turning an HRESULT
    /// into an exception.
    /// </summary>
    [ComImport]
    [TypeLibType(0x1000)]
    [DefaultMember("CloseApp")]
    [Guid("5768B5A4-D345-4697-9C09-698F2AA75E14")]
    [InterfaceType(2)]
    public interface _IwodAppUpdateComEvents
    {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CheckDone([In] int NewFiles, [In] int ErrorCode, [In, MarshalAs(UnmanagedType.BStr)] string ErrorText);

        [DispId(0)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CloseApp();

        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DownloadDone([In] int ErrorCode, [MarshalAs(UnmanagedType.BStr), In] string ErrorText);

        /// <summary>
        /// FileStart, FileProgress and FileDone each receive the UpdFile they concern, so one
        /// handler can track several files by comparing that object.
        /// </summary>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FileDone([MarshalAs(UnmanagedType.Interface), In] UpdFile File, [In] int ErrorCode, [In, MarshalAs(UnmanagedType.BStr)] string ErrorText);

        /// <summary>
        /// Position and Total are 32-bit ints. A handler computing Position * 100 / Total must
        /// allow for a Total of zero.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FileProgress([MarshalAs(UnmanagedType.Interface), In] UpdFile File, [In] int Position, [In] int Total);

        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FileStart([MarshalAs(UnmanagedType.Interface), In] UpdFile File);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(8)]
        void PrevDetected();

        /// <summary>
        /// The argument is the state being left. A handler that needs the current state has to read
        /// it elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        void StateChange([In] UpdateStates OldState);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        void UpdateDone([In] int ErrorCode, [MarshalAs(UnmanagedType.BStr), In] string ErrorText);
    }

    /// <summary>
    /// Each delegate mirrors one event method, minus the In attributes. ComVisible(false) keeps
    /// these helper types out of what COM sees.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_CheckDoneEventHandler(int NewFiles, int ErrorCode, [MarshalAs(UnmanagedType.BStr)] string ErrorText);

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_CloseAppEventHandler();

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_DownloadDoneEventHandler(int ErrorCode, [MarshalAs(UnmanagedType.BStr)] string ErrorText);

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_FileDoneEventHandler([MarshalAs(UnmanagedType.Interface)] UpdFile File, int ErrorCode, [MarshalAs(UnmanagedType.BStr)] string ErrorText);

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_FileProgressEventHandler([MarshalAs(UnmanagedType.Interface)] UpdFile File, int Position, int Total);

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_FileStartEventHandler([MarshalAs(UnmanagedType.Interface)] UpdFile File);

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_PrevDetectedEventHandler();

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_StateChangeEventHandler(UpdateStates OldState);

    [ComVisible(false)]
    public delegate void _IwodAppUpdateComEvents_UpdateDoneEventHandler(int ErrorCode, [MarshalAs(UnmanagedType.BStr)] string ErrorText);

    /// <summary>
    /// No InterfaceType is given, so this defaults to a dual interface, and TypeLibType 0x10C0
    /// includes the dual flag. Vtable callers then bind by slot, so the declaration order, which
    /// follows DispId 0 to 8 here, must not change. Unlike the event interface, these methods lack
    /// PreserveSig, so a failing HRESULT from an implementation surfaces as an exception.
    /// </summary>
    [ComImport]
    [TypeLibType(0x10C0)]
    [Guid("32079ABE-7A9B-4BE9-9AA7-FCDA661B4536")]
    [DefaultMember("CloseApp")]
    public interface IwodAppUpdateNotify
    {
        /// <summary>
        /// DispId 0 is the default member, matching DefaultMember("CloseApp"). The Owner parameter
        /// on every method lets one implementation serve several updater objects.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseApp([MarshalAs(UnmanagedType.Interface), In] wodAppUpdateCom Owner);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void CheckDone([MarshalAs(UnmanagedType.Interface), In] wodAppUpdateCom Owner, [In] int NewFiles, [In] int ErrorCode, [In, MarshalAs(UnmanagedType.BStr)] string ErrorText);

        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StateChange([In, MarshalAs(UnmanagedType.Interface)] wodAppUpdateCom Owner, [In] UpdateStates OldState);

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateDone([MarshalAs(UnmanagedType.Interface), In] wodAppUpdateCom Owner, [In] int ErrorCode, [MarshalAs(UnmanagedType.BStr), In] string ErrorText);

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FileStart([MarshalAs(UnmanagedType.Interface), In] wodAppUpdateCom Owner, [MarshalAs(UnmanagedType.Interface), In] UpdFile File);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FileProgress([MarshalAs(UnmanagedType.Interface), In] wodAppUpdateCom Owner, [MarshalAs(UnmanagedType.Interface), In] UpdFile File, [In] int Position, [In] int Total);

        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FileDone([In, MarshalAs(UnmanagedType.Interface)] wodAppUpdateCom Owner, [In, MarshalAs(UnmanagedType.Interface)] UpdFile File, [In] int ErrorCode, [In, MarshalAs(UnmanagedType.BStr)] string ErrorText);

        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DownloadDone([In, MarshalAs(UnmanagedType.Interface)] wodAppUpdateCom Owner, [In] int ErrorCode, [In, MarshalAs(UnmanagedType.BStr)] string ErrorText);

        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PrevDetected([MarshalAs(UnmanagedType.Interface), In] wodAppUpdateCom Owner);
    }

    /// <summary>
    /// These values are not a sequence. English is 0 while the others use locale-style identifiers,
    /// so code must compare against the named members, not an index.
    /// </summary>
    public enum LanguageEnum
    {
        lngEnglish = 0x0,
        lngGerman = 0x407,
        lngCroatian = 0x41a
    }

    [Guid("A9F435BC-0734-4CB2-BC97-E1001A3B9D77")]
    [TypeLibType(2)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public partial class UpdFileClass :
        IUpdFile,
        UpdFile
    {
        /// <summary>
        /// The getter and setter share DispId 7 because they are the get and put halves of one
        /// indexed property. Index selects the element in both, and pVal is the new value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern int get_NewVersionInt([In] int Index);

        /// <summary>
        /// Permission is indexed by a name string rather than a number. The getter and setter share
        /// DispId 21.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(21)]
        public virtual extern PermissionsEnum get_Permission([In, MarshalAs(UnmanagedType.BStr)] string Name);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern void set_NewVersionInt([In] int Index, [In] int pVal);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(21)]
        public virtual extern void set_Permission([In, MarshalAs(UnmanagedType.BStr)] string Name, [In] PermissionsEnum pVal);
    }

    [Guid("C2F30F39-600A-477B-B05C-57788F6C1F28")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [TypeLibType(2)]
    public partial class UpdFilesClass :
        IUpdFiles,
        UpdFiles,
        System.Collections.IEnumerable
    {
        /// <summary>
        /// Add takes a name and returns the created file as an UpdFile interface, not as the
        /// UpdFileClass wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern UpdFile Add([In, MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// DispId -4 is the standard new-enumerator id, and TypeLibFunc(1) hides it from browsers.
        /// The custom marshaler turns the returned IEnumVARIANT into an IEnumerator, which makes
        /// foreach over the collection work.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Bit flags that can be combined. For example, PermRead | PermWrite is 3, and testing for
    /// write uses (value &amp; PermWrite) != 0.
    /// </summary>
    public enum PermissionsEnum
    {
        PermNone = 0x0,
        PermRead = 0x1,
        PermWrite = 0x2,
        PermExecute = 0x4
    }

    public enum ProxyTypes
    {
        ProxyNone = 0,
        ProxySocks = 1,
        ProxyWEBStandard = 2,
        ProxyWindows = 3
    }

    /// <summary>
    /// ReplaceIfVersion, ReplaceIfDate and ReplaceIfModificationDate are single bits, so
    /// ReplaceIfVersion | ReplaceIfDate gives 3. ReplaceSmart (0x3f) sets the low six bits and
    /// ReplaceAlways (0xff) the low eight, so both include all three named flags. Neither
    /// ReplaceSmart nor ReplaceAlways is a single bit.
    /// </summary>
    public enum ReplaceRulesEnum
    {
        ReplaceNever = 0x0,
        ReplaceIfVersion = 0x1,
        ReplaceIfDate = 0x2,
        ReplaceIfModificationDate = 0x4,
        ReplaceSmart = 0x3f,
        ReplaceAlways = 0xff
    }

    [ClassInterface(ClassInterfaceType.None)]
    [Guid("805DA757-66E9-4F61-A079-5D4AE926E558")]
    [TypeLibType(2)]
    [ComImport]
    public class UpdMessagesClass :
        IUpdMessages,
        UpdMessages,
        System.Collections.IEnumerable
    {
        /// <summary>
        /// Same enumerator mapping as the file collection, so messages can be walked with foreach.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    [Guid("C57701B1-8529-4DFB-A0B5-45BDA3167E23")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Filename")]
    [TypeLibType(2)]
    [ComImport]
    public class UpdProcessClass :
        IUpdProcess,
        UpdProcess
    {
        /// <summary>
        /// Close and Terminate are distinct dispatch calls, DispId 2 and 1, on the same process
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        public virtual extern void Close();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void Terminate();
    }

    [Guid("9A1FF7C7-5B39-4E74-A58F-3F27DD3EEE6D")]
    [TypeLibType(2)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class UpdProcessesClass :
        IUpdProcesses,
        UpdProcesses,
        System.Collections.IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [TypeLibFunc(1)]
        [DispId(-4)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Values run 0 to 3 and are passed as the OldState argument of StateChange.
    /// </summary>
    public enum UpdateStates
    {
        StateNotConnected = 0,
        StateCheckingUpdates = 1,
        StateDownloadingFile = 2,
        StateUpdating = 3
    }

    /// <summary>
    /// Not a COM object here: every member hands on to the server that the constructor creates
    /// (Interop.MelviTix.3.cs).
    /// </summary>
    [Guid("49A09BDC-BD7B-4669-B8C5-22005A62E847")]
    [TypeLibType(2)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces(typeof(_IwodAppUpdateComEvents))]
    public partial class wodAppUpdateComClass :
        IwodAppUpdateCom,
        wodAppUpdateCom,
        _IwodAppUpdateComEvents_Event
    {
        /// <summary>
        /// URL and Visible are VARIANTs marked Optional, and both are handed to the server
        /// unchanged. Any defaulting of an omitted argument therefore happens in the server.
        /// </summary>
        [DispId(2)]
        public virtual void Check([Optional, In, MarshalAs(UnmanagedType.Struct)] object URL, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Visible) { server.Check(URL, Visible); }

        [DispId(14)]
        public virtual void Cancel() { server.Cancel(); }

        [DispId(19)]
        public virtual void Clear() { server.Clear(); }

        /// <summary>
        /// DispId -552 is the standard about-box id used by automation containers.
        /// </summary>
        [DispId(-552)]
        public virtual void About() { server.About(); }

        [DispId(4)]
        public virtual void Download() { server.Download(); }

        /// <summary>
        /// DialogText is an indexed property whose index is a VARIANT. The setter and the getter
        /// below share DispId 20, and both forward the same Index to the server.
        /// </summary>
        [DispId(20)]
        public virtual void set_DialogText([MarshalAs(UnmanagedType.Struct), In] object Index, [In, MarshalAs(UnmanagedType.BStr)] string pVal) { server.set_DialogText(Index, pVal); }

        [DispId(20)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual string get_DialogText([MarshalAs(UnmanagedType.Struct), In] object Index) { return server.get_DialogText(Index); }

        [DispId(41)]
        public virtual void RestartApp() { server.RestartApp(); }

        /// <summary>
        /// Reset, Update and Download carry distinct DispIds and forward with no arguments. Any
        /// order they need is kept by the server, not by this class.
        /// </summary>
        [DispId(10)]
        public virtual void Reset() { server.Reset(); }

        [DispId(5)]
        public virtual void Update() { server.Update(); }
    }
}
