/*
 * Declares, for managed callers, the COM dual interface through which one result of a help query
 * is read: strings for category, entry, URLs, title, description and path; integers for type,
 * position and priority; two flags; and a navigation model. Each property has only a getter marked
 * InternalCall, so each read is forwarded by the runtime to the COM object and nothing is computed
 * in managed code. The GUID and the DispIds tie this declaration to the type library. Early-bound
 * calls follow the declaration order of the members, so reordering them changes which slot each
 * one reaches, while late-bound calls go by the DispIds.
 */
namespace HelpServiceTypeLib {
    using System;
    using System.Runtime;
    using System.Runtime.ConstrainedExecution;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;
    
    
    /// <summary>
    ///Dispatch interface for IPCHQueryResult Interface
    ///</summary>
    [System.Runtime.InteropServices.GuidAttribute("833E4110-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IPCHQueryResult {

        /// <summary>
        /// Every member of a query result is read-only, and its values come from the help service.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134284288)]
        string Category {
            // The getter repeats the property's DispId, and the two must stay equal, or a
            // late-bound read reaches a different member than an early-bound one.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284288)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        /// <summary>
        /// Entry takes the next DispId after Category, 134284289, and each later property up to
        /// Priority adds one more.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134284289)]
        string Entry {
            // A null BSTR returned by the COM side arrives here as a null string, so callers
            // cannot assume a non-null value from any string getter in this interface.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284289)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        /// <summary>
        /// The URL strings are returned exactly as the service supplies them, with no parsing or
        /// checking on this side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134284290)]
        string TopicURL {
            // Because the string is a return value, the marshaler takes ownership of the BSTR,
            // copies it into a managed string and frees the native copy.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284290)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(134284291)]
        string IconURL {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284291)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(134284292)]
        string Title {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284292)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(134284293)]
        string Description {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284293)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        /// <summary>
        /// Type, Pos and Priority are raw ints with no meaning defined on this side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134284294)]
        int Type {
            // Type has no MarshalAs, so it crosses the boundary as a plain 32-bit integer exactly
            // as declared.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284294)]
            get ;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(134284295)]
        int Pos {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284295)]
            get ;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(134284296)]
        bool Visible {
            // A bool with no MarshalAs on a COM interface member is marshaled as VARIANT_BOOL by
            // default, not as a 4-byte Win32 BOOL.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284296)]
            get ;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(134284297)]
        bool Subsite {
            // Subsite uses the same default VARIANT_BOOL marshaling as Visible, so changing either
            // type or adding MarshalAs changes the wire format.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284297)]
            get ;
        }
        
        /// <summary>
        /// The navigation model comes back as the tagQR_NAVMODEL enum rather than an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134284298)]
        HelpServiceTypeLib.tagQR_NAVMODEL NavigationModel {
            // The enum crosses as its underlying integer, so a value with no named member in
            // tagQR_NAVMODEL still comes back, just as an unnamed enum value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284298)]
            get ;
        }
        
        /// <summary>
        /// Priority holds DispId 134284299, the last of the twelve consecutive ids that start at
        /// 134284288 with Category.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134284299)]
        int Priority {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284299)]
            get ;
        }
        
        /// <summary>
        /// FullPath's DispId breaks the otherwise consecutive sequence. It must keep this exact
        /// value to match the type library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134284320)]
        string FullPath {
            // FullPath is read like the other string getters, so the same null and ownership rules
            // apply to it.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134284320)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
    }
}
