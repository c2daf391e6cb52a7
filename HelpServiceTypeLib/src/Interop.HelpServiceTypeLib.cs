/*
 * Declares managed views of COM objects from a help-service type library, so every member here is
 * implemented by the COM object and has no managed body. A caller of IPCHSEManager sets a query
 * string and a result count, starts an asynchronous query, can abort it, and gets a collection
 * from EnumEngine. Three set-only properties on that interface accept dispatch objects from the
 * caller. The internal pair links the two sides: a wrapper receives an IPCHSEManagerInternal
 * through SECallbackInterface, and that manager's WrapperComplete accepts an IPCHSEWrapperItem
 * together with an int success value.
 */
namespace HelpServiceTypeLib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// The Guid must match the interface ID the COM object answers to in QueryInterface, or casting
    /// the object to this interface throws InvalidCastException. The dual flag lets members be
    /// reached through both the vtable and IDispatch, so declaration order fixes the vtable slots
    /// and must follow the type library.
    /// </summary>
    [ComImport()]
    [Guid("833E4160-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPCHSEManager {
        
        /// <summary>
        /// The property and both accessors carry the same DispId, because COM tells a read from a
        /// write by invoke kind rather than by id. The string crosses as a BSTR in both directions.
        /// </summary>
        [DispId(0x8040000)]
        string QueryString {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040000)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040000)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }
        
        [DispId(0x8040001)]
        int NumResult {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040001)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040001)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Set-only and marshalled as IDispatch, so the object handed in must be reachable through
        /// IDispatch, and no getter exists to read it back. The next two properties follow the same
        /// pattern.
        /// </summary>
        [DispId(0x8040002)]
        object onComplete {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040002)]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [param: In()]
            set;
        }
        
        [DispId(0x8040003)]
        object onProgress {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040003)]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [param: In()]
            set;
        }
        
        [DispId(0x8040004)]
        object onWrapperComplete {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040004)]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [param: In()]
            set;
        }
        
        [DispId(0x8040005)]
        string SKU {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040005)]
            get;
        }
        
        [DispId(0x8040006)]
        int LCID {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040006)]
            get;
        }
        
        /// <summary>
        /// These methods are declared with DispIds 0x8040012, 0x8040011, 0x8040010, in that order.
        /// Declaration order sets the vtable slots, so sorting them by id would misalign every
        /// vtable call. This method returns void, so it yields no result directly.
        /// </summary>
        [DispId(0x8040012)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExecuteAsynchQuery();
        
        /// <summary>
        /// Without PreserveSig, a failing HRESULT from the COM object surfaces as a COMException
        /// instead of a return value.
        /// </summary>
        [DispId(0x8040011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AbortQuery();
        
        /// <summary>
        /// The returned pointer is wrapped in a runtime callable wrapper typed as IPCHCollection.
        /// The COM object stays alive until that wrapper is collected or released with
        /// Marshal.ReleaseComObject.
        /// </summary>
        [DispId(0x8040010)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IPCHCollection EnumEngine();
    }
    
    [ComImport()]
    [Guid("833E4161-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPCHSEWrapperItem {
        
        /// <summary>
        /// lStart and lEnd are passed unchanged as 32-bit ints, and this declaration sets no rule
        /// on their range or order.
        /// </summary>
        [DispId(0x8040110)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IPCHCollection Result([In()] int lStart, [In()] int lEnd);
        
        [DispId(0x8040111)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IPCHCollection Param();
        
        /// <summary>
        /// varValue crosses as a VARIANT whose type follows the runtime type of the object. For
        /// example, a boxed int becomes VT_I4 and a string becomes VT_BSTR.
        /// </summary>
        [DispId(0x8040112)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddParam([In()] [MarshalAs(UnmanagedType.BStr)] string bstrParamName, [In()] [MarshalAs(UnmanagedType.Struct)] object varValue);
        
        /// <summary>
        /// The returned VARIANT is converted back to a managed object, so callers must check its
        /// runtime type before casting.
        /// </summary>
        [DispId(0x8040113)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetParam([In()] [MarshalAs(UnmanagedType.BStr)] string bstrParamName);
        
        [DispId(0x8040114)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DelParam([In()] [MarshalAs(UnmanagedType.BStr)] string bstrParamName);
    }
    
    [ComImport()]
    [Guid("833E4162-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPCHSEResultItem {
        
        /// <summary>
        /// Every member of this interface is get-only, so results can be read but not changed
        /// through it.
        /// </summary>
        [DispId(0x8040200)]
        string Title {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040200)]
            get;
        }
        
        [DispId(0x8040201)]
        string URI {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040201)]
            get;
        }
        
        [DispId(0x8040202)]
        int ContentType {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040202)]
            get;
        }
        
        [DispId(0x8040203)]
        string Location {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040203)]
            get;
        }
        
        [DispId(0x8040204)]
        int Hits {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040204)]
            get;
        }
        
        [DispId(0x8040205)]
        double Rank {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040205)]
            get;
        }
        
        [DispId(0x8040206)]
        string Description {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040206)]
            get;
        }
    }
    
    [ComImport()]
    [Guid("833E4163-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPCHSEManagerInternal {
        
        /// <summary>
        /// The success value is a plain 32-bit int rather than a Boolean. The completed item passes
        /// as an interface pointer.
        /// </summary>
        [DispId(0x8040401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WrapperComplete([In()] int lSucceeded, [In()] [MarshalAs(UnmanagedType.Interface)] IPCHSEWrapperItem pIPCHSEWICompleted);
        
        /// <summary>
        /// With no MarshalAs, a bool on a COM interface method marshals as VARIANT_BOOL. The answer
        /// comes back only through the out parameter, and it should not be read if the call throws.
        /// </summary>
        [DispId(0x8040410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsNetworkAlive(out bool pvbVar);
        
        [DispId(0x8040411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsDestinationReachable([In()] [MarshalAs(UnmanagedType.BStr)] string bstrDestination, out bool pvbVar);
        
        [DispId(0x8040420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LogRecord([In()] [MarshalAs(UnmanagedType.BStr)] string bstrRecord);
    }
    
    [ComImport()]
    [Guid("833E4164-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPCHSEWrapperInternal {
        
        /// <summary>
        /// These two properties share names with IPCHSEManager, but they have their own DispIds and
        /// interface ID, so dispatch calls by id cannot be swapped between the two.
        /// </summary>
        [DispId(0x8040500)]
        string QueryString {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040500)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040500)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }
        
        [DispId(0x8040501)]
        int NumResult {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040501)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040501)]
            [param: In()]
            set;
        }
        
        [DispId(0x8040510)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExecAsyncQuery();
        
        [DispId(0x8040511)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AbortQuery();
        
        /// <summary>
        /// If the argument is a managed class implementing IPCHSEManagerInternal, the runtime
        /// exposes it to the COM object through a COM callable wrapper.
        /// </summary>
        [DispId(0x8040512)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SECallbackInterface([In()] [MarshalAs(UnmanagedType.Interface)] IPCHSEManagerInternal pMgr);
        
        /// <summary>
        /// All three strings pass as BSTRs and lLCID as a 32-bit int, in the fixed order the type
        /// library declares.
        /// </summary>
        [DispId(0x8040513)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Initialize([In()] [MarshalAs(UnmanagedType.BStr)] string bstrID, [In()] [MarshalAs(UnmanagedType.BStr)] string bstrSKU, [In()] int lLCID, [In()] [MarshalAs(UnmanagedType.BStr)] string bstrData);
    }
    
    [ComImport()]
    [Guid("74932280-7AB6-4670-9704-128DEF4932EC")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPCHSEParamItem {
        
        /// <summary>
        /// ComAliasName records the type-library alias for the enum. On the wire the value travels
        /// as that enum's underlying integer.
        /// </summary>
        [ComAliasName("HelpServiceTypeLib.ParamTypeEnum")]
        [DispId(0x8040300)]
        ParamTypeEnum Type {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040300)]
            [return: ComAliasName("HelpServiceTypeLib.ParamTypeEnum")]
            get;
        }
        
        /// <summary>
        /// Display (0x8040302) is declared before Name (0x8040301), and Visible (0x8040305) before
        /// Data (0x8040304). This order matches the vtable layout and must be kept.
        /// </summary>
        [DispId(0x8040302)]
        string Display {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040302)]
            get;
        }
        
        [DispId(0x8040301)]
        string Name {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8040301)]
            get;
        }
        
        [DispId(0x8040303)]
        bool Required {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040303)]
            get;
        }
        
        [DispId(0x8040305)]
        bool Visible {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8040305)]
            get;
        }
        
        /// <summary>
        /// Data comes back as a VARIANT converted to object, so its managed type depends on what
        /// the COM side stored.
        /// </summary>
        [DispId(0x8040304)]
        object Data {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [DispId(0x8040304)]
            get;
        }
    }
    
    [ComImport()]
    [Guid("833E4201-AFF7-4AC3-AAC2-9F24C1457BCE")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPCHRemoteHelpContents {
        
        [DispId(0x8000100)]
        string SKU {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(0x8000100)]
            get;
        }
        
        [DispId(0x8000101)]
        int Language {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x8000101)]
            get;
        }
        
        [DispId(0x8000102)]
        object ListOfFiles {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [DispId(0x8000102)]
            get;
        }
        
        /// <summary>
        /// GetDatabase and GetFile return bare IUnknown pointers as object. A caller must cast the
        /// result to a known ComImport interface, which triggers QueryInterface, before calling
        /// anything on it.
        /// </summary>
        [DispId(0x8000110)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IUnknown)]
        object GetDatabase();
        
        [DispId(0x8000111)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IUnknown)]
        object GetFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFilename);
    }
}
