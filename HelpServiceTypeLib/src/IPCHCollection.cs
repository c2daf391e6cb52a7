/*
 * Declares a COM-imported dual interface for a read-only collection that supports foreach through
 * the standard new-enum dispatch ID, positional access through the default member, and a count;
 * only getters are declared, so nothing here changes the collection.
 */
namespace HelpServiceTypeLib {
    using System;
    using System.Runtime;
    using System.Runtime.ConstrainedExecution;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;
    
    
    /// <summary>
    ///Dispatch interface for IPCHCollection Interface
    ///</summary>
    [System.Runtime.InteropServices.GuidAttribute("833E4100-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IPCHCollection : System.Collections.IEnumerable {

        /// <summary>
        /// Redeclared with new so the custom marshaller can adapt the native IEnumVARIANT into the
        /// IEnumerator that foreach uses.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new  System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Elements come back as VARIANTs unpacked into object, so callers cast each one to its
        /// real type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        object this[[System.Runtime.InteropServices.InAttribute()] int vIndex] {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get ;
        }
        
        /// <summary>
        /// Pairs with the indexer for loops that walk the collection by position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134283264)]
        int Count {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(134283264)]
            get ;
        }
    }
}
