/*
 * Declares a COM-imported dual interface of callback-style methods covering locale, named-item
 * lookup, document version, termination result, state change, error reporting, and entry into and
 * exit from script. Results come back through out parameters rather than return values, and each
 * method has its own dispatch ID so it can also be reached late-bound.
 */
namespace HelpServiceTypeLib {
    using System;
    using System.Runtime;
    using System.Runtime.ConstrainedExecution;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;
    
    
    /// <summary>
    ///Dispatch interface for IPCHActiveScriptSite Interface
    ///</summary>
    [System.Runtime.InteropServices.GuidAttribute("833E4282-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IPCHActiveScriptSite {
        
        /// <summary>
        /// The locale comes back as an out BSTR rather than an integer, so callers parse the string
        /// themselves.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        void Remote_GetLCID([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] out string plcid) ;
        
        /// <summary>
        /// Yields two outputs: the item as a bare IUnknown object and its type information, which
        /// the custom marshaller converts from a COM ITypeInfo into a System.Type; dwReturnMask is
        /// passed through unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        void Remote_GetItemInfo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrName, [System.Runtime.InteropServices.InAttribute()] uint dwReturnMask, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)] out object ppiunkItem, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.TypeToTypeInfoMarshaler, CustomMarshalers, Ver" +
            "sion=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")] out System.Type ppti) ;
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        void Remote_GetDocVersionString([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] out string pbstrVersion) ;
        
        /// <summary>
        /// The result is passed by ref as a VARIANT, and the In attribute marks it as inbound for
        /// the marshaller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        void Remote_OnScriptTerminate([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object varResult) ;
        
        /// <summary>
        /// The state travels as the tagSCRIPTSTATE enum by value, so only values of that type can
        /// be passed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        void Remote_OnStateChange([System.Runtime.InteropServices.InAttribute()] HelpServiceTypeLib.tagSCRIPTSTATE ssScriptState) ;

        /// <summary>
        /// The error arrives as a bare IUnknown object, so the receiver must query it for a usable
        /// interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        void Remote_OnScriptError([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pscripterror) ;

        /// <summary>
        /// Takes no arguments and returns nothing, so the call itself is the whole signal.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        void Remote_OnEnterScript() ;

        /// <summary>
        /// Mirrors Remote_OnEnterScript with no arguments, signalling the exit side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        void Remote_OnLeaveScript() ;
    }
}
