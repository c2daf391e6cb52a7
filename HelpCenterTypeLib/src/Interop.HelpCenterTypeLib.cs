/*
 * COM interop declarations for the help center library: a dual settings interface built on
 * HelpServiceTypeLib.IPCHUserSettings, wrapper classes for a connection checker, a toolbar, a help
 * host and a help viewer, coclass interfaces that let C# create those wrappers with new, and two
 * dual intercom interfaces. The runtime forwards each member call to the underlying COM object,
 * matched by Guid and by DispId or vtable slot. None of these types holds state of its own. Events
 * on the wrapper classes are tied to the source interfaces named in ComSourceInterfaces.
 */
namespace HelpCenterTypeLib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Dual interface, so callers can bind by DispId or through the vtable, whose slots follow
    /// declaration order; moving, adding or removing a member shifts every later slot. Members
    /// marked new hide same-named members of IPCHUserSettings and are reached through this
    /// interface's own slots.
    /// </summary>
    [ComImport()]
    [Guid("FC7D9E30-3F9E-11D3-93C0-00C04F72DAF7")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface IPCHUserSettings2 : global::HelpServiceTypeLib.IPCHUserSettings {
        
        /// <summary>
        /// Read-only, with no setter declared; each getter hands back an interface pointer wrapped
        /// as IPCHSetOfHelpTopics.
        /// </summary>
        [DispId(134284032)]
        new global::HelpServiceTypeLib.IPCHSetOfHelpTopics CurrentSKU {
            [DispId(134284032)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(134284033)]
        new global::HelpServiceTypeLib.IPCHSetOfHelpTopics MachineSKU {
            [DispId(134284033)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(134284040)]
        new string HelpLocation {
            [DispId(134284040)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(134284041)]
        new string DatabaseDir {
            [DispId(134284041)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(134284042)]
        new string DatabaseFile {
            [DispId(134284042)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// The indexer is exposed under the name IndexFile. vScope is optional and marshaled as a
        /// VARIANT, so C# callers may leave it out.
        /// </summary>
        [IndexerName("IndexFile")]
        [DispId(134284043)]
        new string this[[In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vScope] {
            [DispId(134284043)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// C# cannot declare a parameterized property other than the indexer, so IndexDisplayName
        /// is a plain method with the same optional VARIANT scope as IndexFile.
        /// </summary>
        [DispId(134284044)]
        [return: MarshalAs(UnmanagedType.BStr)]
        new string get_IndexDisplayName([In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vScope);
        
        /// <summary>
        /// By default, a DateTime return on a COM interface is marshaled from an OLE Automation
        /// DATE.
        /// </summary>
        [DispId(134284045)]
        System.DateTime LastUpdated {
            [DispId(134284045)]
            get;
        }
        
        [DispId(134284046)]
        bool AreHeadlinesEnabled {
            [DispId(134284046)]
            get;
        }
        
        /// <summary>
        /// News comes back as a bare IUnknown wrapped in object; the caller must cast it to a
        /// specific COM interface, which triggers a QueryInterface, before calling anything on it.
        /// </summary>
        [DispId(134284047)]
        new object News {
            [DispId(134284047)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(134284048)]
        new void Select([In] [MarshalAs(UnmanagedType.BStr)] string bstrSKU, [In] int lLCID);
        
        [DispId(135268096)]
        new IPCHFavorites Favorites {
            [DispId(135268096)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(135268097)]
        new IPCHOptions Options {
            [DispId(135268097)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(135268098)]
        new string Scope {
            [DispId(135268098)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(135268112)]
        bool IsRemoteSession {
            [DispId(135268112)]
            get;
        }
        
        [DispId(135268113)]
        bool IsTerminalServer {
            [DispId(135268113)]
            get;
        }
        
        [DispId(135268114)]
        bool IsDesktopVersion {
            [DispId(135268114)]
            get;
        }
        
        [DispId(135268128)]
        bool IsAdmin {
            [DispId(135268128)]
            get;
        }
        
        [DispId(135268129)]
        bool IsPowerUser {
            [DispId(135268129)]
            get;
        }
        
        [DispId(135268144)]
        bool IsStartPanelOn {
            [DispId(135268144)]
            get;
        }
        
        [DispId(135268145)]
        bool IsWebViewBarricadeOn {
            [DispId(135268145)]
            get;
        }
    }
    
    /// <summary>
    /// Runtime-callable wrapper whose extern members have no body, so the runtime forwards each
    /// call to the COM object. The ComSourceInterfaces value is a list of source interface names
    /// ended by two null characters, and here it names only DPCHConnectionCheckEvents.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("HelpCenterTypeLib.DPCHConnectionCheckEvents\0\0")]
    [Guid("FC7D9E07-3F9E-11D3-93C0-00C04F72DAF7")]
    [ComImport()]
    public class PCHConnectionCheckClass : IPCHConnectionCheck, PCHConnectionCheck, DPCHConnectionCheckEvents_Event {
        
        /// <summary>
        /// StartUrlCheck returns nothing, so subscribe to onCheckDone and onStatusChange before
        /// calling it so that an early notification is not missed. vCtx is any value that marshals
        /// as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(135269456)]
        public virtual extern void StartUrlCheck([In] [MarshalAs(UnmanagedType.BStr)] string bstrURL, [In] [MarshalAs(UnmanagedType.Struct)] object vCtx);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(135269457)]
        public virtual extern void Abort();
        
        public virtual extern event DPCHConnectionCheckEvents_onCheckDoneEventHandler onCheckDone;
        
        public virtual extern event DPCHConnectionCheckEvents_onStatusChangeEventHandler onStatusChange;
    }

    /// <summary>
    /// FCanCreate marks this wrapper as creatable, so new PCHToolBarClass() or new PCHToolBar()
    /// asks COM for an instance by this class's Guid.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [Guid("FC7D9E08-3F9E-11D3-93C0-00C04F72DAF7")]
    [ComSourceInterfaces("HelpCenterTypeLib.DPCHToolBarEvents\0\0")]
    public class PCHToolBarClass : IPCHToolBar, PCHToolBar, DPCHToolBarEvents_Event {
        
        [DispId(135269120)]
        public virtual extern string Definition {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(135269120)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(135269120)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Mode crosses as a tagTB_MODE integer, whose named values are 0, 1 and 2.
        /// </summary>
        [DispId(135269121)]
        public virtual extern tagTB_MODE Mode {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(135269121)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(135269121)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// SetState and SetVisibility have the same shape: a BSTR text followed by a bool, which by
        /// default marshals as VARIANT_BOOL on a COM interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(135269128)]
        public virtual extern void SetState([In] [MarshalAs(UnmanagedType.BStr)] string bstrText, [In] bool fEnabled);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(135269129)]
        public virtual extern void SetVisibility([In] [MarshalAs(UnmanagedType.BStr)] string bstrText, [In] bool fVisible);
        
        public virtual extern event DPCHToolBarEvents_onCommandEventHandler onCommand;
    }
    
    /// <summary>
    /// This wrapper declares no events. The Options argument of DisplayTopicFromURL is marshaled as
    /// a VARIANT and isn't marked optional, so it must always be passed.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("FC7D9E05-3F9E-11D3-93C0-00C04F72DAF7")]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PCHHelpCenterClass : IPCHHelpHost, PCHHelpCenter {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        public virtual extern void DisplayTopicFromURL([In] [MarshalAs(UnmanagedType.BStr)] string URL, [In] [MarshalAs(UnmanagedType.Struct)] object Options);
    }
    
    [Guid("FC7D9E06-3F9E-11D3-93C0-00C04F72DAF7")]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class PCHHelpViewerWrapperClass : IPCHHelpViewerWrapper, PCHHelpViewerWrapper {
        
        /// <summary>
        /// WebBrowser is returned as a bare IUnknown; cast it to a specific COM interface before
        /// calling members on it.
        /// </summary>
        [DispId(135267328)]
        public virtual extern object WebBrowser {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(135267328)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(135267344)]
        public virtual extern void Navigate([In] [MarshalAs(UnmanagedType.BStr)] string bstrURL);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(135267345)]
        public virtual extern void Print();
    }
    
    /// <summary>
    /// Coclass interfaces: each has the Guid of the default interface it extends and names the
    /// class that implements it, with the events interface where that class has one.
    /// </summary>
    [ComImport()]
    [Guid("FC7D9E71-3F9E-11D3-93C0-00C04F72DAF7")]
    [CoClass(typeof(PCHConnectionCheckClass))]
    public interface PCHConnectionCheck : IPCHConnectionCheck, DPCHConnectionCheckEvents_Event {
    }
    
    /// <summary>
    /// Because of the CoClass attribute, new PCHToolBar() in C# creates a PCHToolBarClass and
    /// returns it typed as this interface; the same holds for the other coclass interfaces here.
    /// </summary>
    [ComImport()]
    [Guid("FC7D9E18-3F9E-11D3-93C0-00C04F72DAF7")]
    [CoClass(typeof(PCHToolBarClass))]
    public interface PCHToolBar : IPCHToolBar, DPCHToolBarEvents_Event {
    }
    
    [ComImport()]
    [Guid("BF72E210-FA10-4BB5-A348-269D7615A520")]
    [CoClass(typeof(PCHHelpCenterClass))]
    public interface PCHHelpCenter : IPCHHelpHost {
    }
    
    [ComImport()]
    [Guid("FC7D9E16-3F9E-11D3-93C0-00C04F72DAF7")]
    [CoClass(typeof(PCHHelpViewerWrapperClass))]
    public interface PCHHelpViewerWrapper : IPCHHelpViewerWrapper {
    }
    
    /// <summary>
    /// Dual interface with three write-only callback properties marshaled as IDispatch, so an
    /// assigned object must be callable through IDispatch; with no getter, a callback cannot be
    /// read back.
    /// </summary>
    [ComImport()]
    [Guid("FC7D9E60-3F9E-11D3-93C0-00C04F72DAF7")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface ISAFIntercomClient {
        
        [DispId(135269672)]
        object onVoiceConnected {
            [DispId(135269672)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        [DispId(135269673)]
        object onVoiceDisconnected {
            [DispId(135269673)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        [DispId(135269674)]
        object onVoiceDisabled {
            [DispId(135269674)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        [DispId(135269681)]
        int SamplingRate {
            [DispId(135269681)]
            get;
            [DispId(135269681)]
            [param: In()]
            set;
        }
        
        [DispId(135269665)]
        void Connect([In] [MarshalAs(UnmanagedType.BStr)] string bstrIP, [In] [MarshalAs(UnmanagedType.BStr)] string bstrKey);
        
        [DispId(135269666)]
        void Disconnect();
        
        [DispId(135269680)]
        void RunSetupWizard();
        
        [DispId(135269925)]
        void Exit();
    }
    
    /// <summary>
    /// Counterpart of ISAFIntercomClient with the same callback setters and SamplingRate under
    /// different DispIds, and Listen in place of Connect.
    /// </summary>
    [ComImport()]
    [Guid("FC7D9E62-3F9E-11D3-93C0-00C04F72DAF7")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface ISAFIntercomServer {
        
        [DispId(135269929)]
        object onVoiceConnected {
            [DispId(135269929)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        [DispId(135269930)]
        object onVoiceDisconnected {
            [DispId(135269930)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        [DispId(135269931)]
        object onVoiceDisabled {
            [DispId(135269931)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        [DispId(135269937)]
        int SamplingRate {
            [DispId(135269937)]
            get;
            [DispId(135269937)]
            [param: In()]
            set;
        }

        /// <summary>
        /// Listen is the only member of either intercom interface that returns a string, marshaled
        /// from a BSTR.
        /// </summary>
        [DispId(135269920)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Listen();
        
        [DispId(135269922)]
        void Disconnect();
        
        [DispId(135269936)]
        void RunSetupWizard();
        
        [DispId(135269926)]
        void Exit();
    }
}
