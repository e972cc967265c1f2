/*
 * Defines the managed side of a COM update component's interop: a sink object that receives the
 * component's outgoing events, and imported COM interfaces that the program calls into. Each event
 * call from the component lands on a sink method, which passes its arguments unchanged to a
 * matching delegate field, so subscribers attach by storing delegates there. The imported
 * interfaces have no managed bodies; the runtime routes each call to the COM object by interface
 * GUID and dispatch ID. Indexed properties appear as get_/set_ method pairs that share one
 * dispatch ID, and the collection interfaces hand back COM enumerators as IEnumerator so foreach
 * can walk them.
 */
namespace MelviTix
{
    using System;
    
    
    /// <summary>
    /// With ClassInterfaceType.None the runtime generates no class interface, so COM reaches this
    /// object only through _IwodAppUpdateComEvents, and FHidden keeps it out of type-library
    /// browsers. The sink holds one delegate field per event plus the connection cookie, and each
    /// of its methods reads only its own delegate.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _IwodAppUpdateComEvents_SinkHelper : global::MelviTix._IwodAppUpdateComEvents {
        
        /// <summary>
        /// CloseAppEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_CloseAppEventHandler m_CloseAppDelegate;

        /// <summary>
        /// CheckDoneEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_CheckDoneEventHandler m_CheckDoneDelegate;

        /// <summary>
        /// StateChangeEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_StateChangeEventHandler m_StateChangeDelegate;

        /// <summary>
        /// UpdateDoneEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_UpdateDoneEventHandler m_UpdateDoneDelegate;

        /// <summary>
        /// FileStartEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_FileStartEventHandler m_FileStartDelegate;

        /// <summary>
        /// FileProgressEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_FileProgressEventHandler m_FileProgressDelegate;

        /// <summary>
        /// FileDoneEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_FileDoneEventHandler m_FileDoneDelegate;

        /// <summary>
        /// DownloadDoneEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_DownloadDoneEventHandler m_DownloadDoneDelegate;

        /// <summary>
        /// PrevDetectedEventHandler delegate.
        /// </summary>
        public _IwodAppUpdateComEvents_PrevDetectedEventHandler m_PrevDetectedDelegate;

        /// <summary>
        /// Field containing the ConnectionPoint cookie.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Every event method uses the same pattern: if its delegate is null the call returns and
        /// does nothing, so an event with no subscriber is ignored instead of raising a
        /// NullReferenceException back into the COM caller.
        /// </summary>
        public void CloseApp() {
            if ((this.m_CloseAppDelegate != null)) {
                this.m_CloseAppDelegate();
            }
        }

        /// <summary>
        /// The three arguments go to the delegate in the order they arrive, a then b then c, with
        /// no checking or conversion.
        /// </summary>
        public void CheckDone(int a, int b, string c) {
            if ((this.m_CheckDoneDelegate != null)) {
                this.m_CheckDoneDelegate(a, b, c);
            }
        }

        /// <summary>
        /// The UpdateStates value goes to the delegate exactly as the component supplied it.
        /// </summary>
        public void StateChange(UpdateStates a) {
            if ((this.m_StateChangeDelegate != null)) {
                this.m_StateChangeDelegate(a);
            }
        }

        /// <summary>
        /// The same null-check forwarding applies here, with the int before the string.
        /// </summary>
        public void UpdateDone(int a, string b) {
            if ((this.m_UpdateDoneDelegate != null)) {
                this.m_UpdateDoneDelegate(a, b);
            }
        }

        /// <summary>
        /// FileStart, FileProgress and FileDone each take the UpdFile the component passes, so a
        /// handler can tell which file an event is about.
        /// </summary>
        public void FileStart(UpdFile a) {
            if ((this.m_FileStartDelegate != null)) {
                this.m_FileStartDelegate(a);
            }
        }

        /// <summary>
        /// FileProgress may fire many times per file, and each call runs the delegate synchronously
        /// on the thread that delivered the event.
        /// </summary>
        public void FileProgress(UpdFile a, int b, int c) {
            if ((this.m_FileProgressDelegate != null)) {
                this.m_FileProgressDelegate(a, b, c);
            }
        }

        /// <summary>
        /// The UpdFile reference is passed straight through and is not stored by the sink.
        /// </summary>
        public void FileDone(UpdFile a, int b, string c) {
            if ((this.m_FileDoneDelegate != null)) {
                this.m_FileDoneDelegate(a, b, c);
            }
        }

        /// <summary>
        /// This method has the same int-and-string shape as UpdateDone and forwards its arguments
        /// to its own delegate.
        /// </summary>
        public void DownloadDone(int a, string b) {
            if ((this.m_DownloadDoneDelegate != null)) {
                this.m_DownloadDoneDelegate(a, b);
            }
        }

        /// <summary>
        /// This event has no arguments, so the delegate is invoked with no arguments when it is
        /// set.
        /// </summary>
        public void PrevDetected() {
            if ((this.m_PrevDetectedDelegate != null)) {
                this.m_PrevDetectedDelegate();
            }
        }

        /// <summary>
        /// The constructor is internal, so only code in this assembly can create sinks. Every
        /// delegate starts null, which leaves every event a no-op until a handler is stored.
        /// </summary>
        internal _IwodAppUpdateComEvents_SinkHelper() {
            // A cookie of 0 means no connection has been recorded yet. The value returned by a
            // connection point's Advise is the one Unadvise needs later.
            this.m_dwCookie = 0;
            this.m_CloseAppDelegate = null;
            this.m_CheckDoneDelegate = null;
            this.m_StateChangeDelegate = null;
            this.m_UpdateDoneDelegate = null;
            this.m_FileStartDelegate = null;
            this.m_FileProgressDelegate = null;
            this.m_FileDoneDelegate = null;
            this.m_DownloadDoneDelegate = null;
            this.m_PrevDetectedDelegate = null;
        }
    }
    
    /// <summary>
    /// Per-file interface. Its NewVersionInt and Permission members are indexed properties, each
    /// made of a getter and a setter that share one dispatch ID.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("83A355DB-3C8D-4ADB-9594-666538C9E043")]
    [System.Runtime.InteropServices.TypeLibType(((short)(4288)))]
    public interface IUpdFile {
        /// <summary>
        /// The getter for the NewVersionInt property, indexed by an int; DispId 7 pairs it with
        /// set_NewVersionInt.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(7)]
        int get_NewVersionInt(
                        int Index);
        
        /// <summary>
        /// The value travels into the component as an input-only int, under the same Index the
        /// getter takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(7)]
        void set_NewVersionInt(
                        int Index, 
                        [System.Runtime.InteropServices.In()] 
                        int pVal);
        
        /// <summary>
        /// Permission is keyed by a name, which is marshaled as a BSTR, and it returns a
        /// PermissionsEnum value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(21)]
        PermissionsEnum get_Permission(
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string Name);
        
        /// <summary>
        /// The setter shares DispId 21 with the getter; the name again goes as a BSTR and the new
        /// value as an input-only enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(21)]
        void set_Permission(
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string Name, 
                        [System.Runtime.InteropServices.In()] 
                        PermissionsEnum pVal);
    }
    
    /// <summary>
    /// A collection of UpdFile objects. Add is its only declared member, and enumeration comes
    /// through GetEnumerator.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("B165AF8F-AFD2-44FF-951F-22C3FCD8D26B")]
    [System.Runtime.InteropServices.TypeLibType(((short)(4288)))]
    public interface IUpdFiles : System.Collections.IEnumerable {
        
        /// <summary>
        /// Add sends the name as a BSTR and returns the UpdFile as a COM interface pointer wrapped
        /// in a runtime-callable wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispId(2)]
        UpdFile Add(
                        [System.Runtime.InteropServices.In()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string Name);
        
        /// <summary>
        /// The new keyword hides IEnumerable.GetEnumerator so the custom marshaler can apply.
        /// EnumeratorToEnumVariantMarshaler turns the COM enumerator into a .NET IEnumerator, which
        /// is what lets foreach work over the collection.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1)))]
        [System.Runtime.InteropServices.DispId(-4)]    
        new System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// A message collection that can only be enumerated; its items come back from the enumerator as
    /// object.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("0BC62131-6232-4AB6-B0CE-E5B8750D7A73")]
    [System.Runtime.InteropServices.TypeLibType(((short)(4288)))]
    public interface IUpdMessages : System.Collections.IEnumerable {

        /// <summary>
        /// This uses the same enumerator marshaling as IUpdFiles.GetEnumerator.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1)))]
        [System.Runtime.InteropServices.DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Represents one process. DefaultMemberAttribute names Filename as the member that late-bound
    /// callers get by default.
    /// </summary>
    [System.Reflection.DefaultMemberAttribute("Filename")]
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("DB82527F-B8AC-4D8E-B999-E38A3A828FC0")]
    [System.Runtime.InteropServices.TypeLibType(((short)(4288)))]
    public interface IUpdProcess {
        /// <summary>
        /// Terminate (DispId 1) and Close (DispId 2) are separate calls into the component; neither
        /// takes arguments nor returns a value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1)]
        void Terminate();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(2)]
        void Close();
    }
    
    /// <summary>
    /// A process collection that, like IUpdMessages, only exposes enumeration.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("2E2CBD37-56E1-4441-865F-DB1C50551AC8")]
    [System.Runtime.InteropServices.TypeLibType(((short)(4288)))]
    public interface IUpdProcesses : System.Collections.IEnumerable {
        /// <summary>
        /// The custom marshaler yields a .NET IEnumerator over the COM enumerator that the
        /// component returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1)))]
        [System.Runtime.InteropServices.DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// The component's main control interface. The program starts checks, downloads and updates
    /// here, and their outcomes come back through the sink's events.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("F010706B-267E-44A3-A673-68BE63886D2F")]
    [System.Runtime.InteropServices.TypeLibType(((short)(4288)))]
    public interface IwodAppUpdateCom {
        /// <summary>
        /// Both arguments are optional and are marshaled as VARIANTs, so callers may pass values of
        /// any COM-compatible type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(2)]
        void Check(
                        [System.Runtime.InteropServices.Optional()] 
                        [System.Runtime.InteropServices.In()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object URL, 
                        [System.Runtime.InteropServices.Optional()] 
                        [System.Runtime.InteropServices.In()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object Visible);
        
        /// <summary>
        /// Download takes no arguments, so whatever it acts on has to come from state the component
        /// already holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(4)]
        void Download();
        
        /// <summary>
        /// Update takes no arguments and returns nothing; any result comes back through the sink's
        /// events.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(5)]
        void Update();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(10)]
        void Reset();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(14)]
        void Cancel();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(-552)]
        void About();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(19)]
        void Clear();
        
        /// <summary>
        /// DialogText is indexed by a VARIANT rather than an int, so the index can be any
        /// COM-compatible value, and the text comes back as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispId(20)]
        string get_DialogText(
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object Index);
        
        /// <summary>
        /// The setter shares DispId 20 with the getter and takes the same VARIANT index, followed
        /// by the new text as an input-only BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(20)]
        void set_DialogText(
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object Index, 
                        [System.Runtime.InteropServices.In()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string pVal);

        /// <summary>
        /// RestartApp, like the other commands on this interface, has no arguments or return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(41)]
        void RestartApp();
    }
}
