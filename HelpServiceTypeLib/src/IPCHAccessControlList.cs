/*
 * Declares a COM-imported dual interface for a list of access control entries that managed code
 * can walk with foreach, index by position, count, edit by adding and removing entries, copy, and
 * load from or save to XML. Enumeration uses the standard new-enum dispatch ID and a custom
 * marshaller that wraps the native enumerator, and the indexer uses the default-member ID so
 * late-bound callers can index the object directly. Entries go in as IPCHAccessControlEntry
 * pointers but come out of the indexer as plain objects, so callers cast them back.
 */
namespace HelpServiceTypeLib {
    using System;
    using System.Runtime;
    using System.Runtime.ConstrainedExecution;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;
    
    
    /// <summary>
    ///Dispatch interface for IPCHAccessControlList Interface
    ///</summary>
    [System.Runtime.InteropServices.GuidAttribute("833E4132-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IPCHAccessControlList : System.Collections.IEnumerable {

        /// <summary>
        /// Redeclared with new so the COM marshalling attributes apply; the custom marshaller turns
        /// the native IEnumVARIANT into an IEnumerator, which is what lets foreach work over this
        /// list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new  System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// The element comes back as a VARIANT unpacked into object, so a caller expecting an entry
        /// must cast it; this declaration does not fix whether indexes start at 0 or 1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        object this[[System.Runtime.InteropServices.InAttribute()] int vIndex] {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get ;
        }
        
        /// <summary>
        /// Read-only, and pairs with the indexer for loops that walk by position instead of
        /// enumerating.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134285568)]
        int Count {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134285568)]
            get ;
        }
        
        /// <summary>
        /// The revision is a raw int in both directions, with no range enforced by this
        /// declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134285569)]
        int AclRevision {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134285569)]
            get ;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134285569)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set ;
        }
        
        /// <summary>
        /// Takes the entry as an interface pointer, so the list receives a reference to the
        /// caller's object rather than a marshalled value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285584)]
        void AddAce([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] HelpServiceTypeLib.IPCHAccessControlEntry pAccessControlEntry) ;
        
        /// <summary>
        /// Identifies the entry by object rather than by position, so how the entry to remove is
        /// matched is decided by the native list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285585)]
        void RemoveAce([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] HelpServiceTypeLib.IPCHAccessControlEntry pAccessControlEntry) ;
        
        /// <summary>
        /// Returns a separate list behind its own wrapper, so adding or removing entries on the
        /// copy goes to the copy.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285586)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        HelpServiceTypeLib.IPCHAccessControlList Clone() ;

        /// <summary>
        /// Same three load forms as the entry interface: a DOM node, a BSTR, or a stream passed as
        /// an untyped IUnknown.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285587)]
        void LoadXML([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] MSXML.IXMLDOMNode xdnNode) ;

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285588)]
        void LoadXMLAsString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrVal) ;
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285589)]
        void LoadXMLAsStream([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pStream) ;
        
        /// <summary>
        /// The caller supplies the root node, and the returned node is an MSXML DOM interface from
        /// the native side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285590)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        MSXML.IXMLDOMNode SaveXML([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] MSXML.IXMLDOMNode xdnRoot) ;

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285591)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SaveXMLAsString() ;
        
        /// <summary>
        /// Returned as an IUnknown-backed object that callers must cast to a stream interface
        /// before use.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(134285592)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
        object SaveXMLAsStream() ;
    }
}
