/*
 * Declares the Help Service types that HelpCenterTypeLib refers to. These are three enums with no
 * named members, the dual interface IPCHUserSettings, and several empty interfaces used only as
 * types. IPCHUserSettings members carry fixed DispIds, and IDispatch callers pick each member by
 * that id. Because the interface is also dual, vtable callers depend on the order in which members
 * are declared.
 */
namespace HelpServiceTypeLib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// The values cross the COM boundary as integers and are read on the other side; nothing here
    /// names one.
    /// </summary>
    public enum tagSCRIPTSTATE {
    }
    
    public enum tagQR_NAVMODEL {
    }
    
    public enum ParamTypeEnum {
    }
    
    /// <summary>
    /// Base of HelpCenterTypeLib.IPCHUserSettings2, which hides these members with new and keeps
    /// their DispIds.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface IPCHUserSettings {
        
        /// <summary>
        /// Each property repeats its DispId on its getter, and the two values are kept equal.
        /// </summary>
        [DispId(134284032)]
        IPCHSetOfHelpTopics CurrentSKU {
            [DispId(134284032)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(134284033)]
        IPCHSetOfHelpTopics MachineSKU {
            [DispId(134284033)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(134284040)]
        string HelpLocation {
            [DispId(134284040)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(134284041)]
        string DatabaseDir {
            [DispId(134284041)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(134284042)]
        string DatabaseFile {
            [DispId(134284042)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// IndexerName makes this argument-taking COM property appear as IndexFile rather than
        /// Item. Its scope argument is optional and crosses as a VARIANT, as MarshalAs(Struct)
        /// requests.
        /// </summary>
        [IndexerName("IndexFile")]
        [DispId(134284043)]
        string this[[In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vScope] {
            [DispId(134284043)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// C# requires every indexer in a type to share one name. A second property with an
        /// argument is therefore declared as a plain get_ method, with its own DispId and the same
        /// optional VARIANT scope.
        /// </summary>
        [DispId(134284044)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_IndexDisplayName([In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vScope);
        
        /// <summary>
        /// Marshalled as a bare IUnknown. Callers get an object and must cast it to whatever
        /// interface they need.
        /// </summary>
        [DispId(134284047)]
        object News {
            [DispId(134284047)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(134284048)]
        void Select([In] [MarshalAs(UnmanagedType.BStr)] string bstrSKU, [In] int lLCID);
    }
    
    /// <summary>
    /// The interfaces below are only passed around by HelpCenterTypeLib; nothing calls their
    /// members.
    /// </summary>
    public interface IPCHSetOfHelpTopics {
    }
    
    public interface ISAFReg {
    }
    
    public interface IPCHSecurity {
    }
    
    public interface IPCHTaxonomyDatabase {
    }
    
    public interface SAFDataCollection {
    }
    
    public interface SAFCabinet {
    }
    
    public interface ISAFEncrypt {
    }
    
    public interface ISAFIncident {
    }
    
    public interface ISAFChannel {
    }
    
    public interface ISAFIcfWhiteList {
    }
    
    public interface ISAFRemoteDesktopConnection {
    }
}
