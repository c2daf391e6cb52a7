namespace HelpCenterTypeLib {
    using System;
    
    
    /// <summary>
    /// The Guid binds this declaration to the COM interface id, so a cast from a COM object
    /// succeeds only if that object answers QueryInterface for this id. FDispatchable with FDual
    /// means the interface can be reached through the vtable and through IDispatch. Items handed
    /// out by this session are IPCHHelpSessionItem wrappers, and those same wrappers can be passed
    /// back to Navigate.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E20-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHHelpSession {
        
        /// <summary>
        /// Has no setter, so the current item cannot be assigned here. Of this interface's members,
        /// only ChangeContext takes a context name. MarshalAs Interface makes each read return a
        /// runtime wrapper around the item's interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267584)]
        HelpCenterTypeLib.IPCHHelpSessionItem CurrentContext {
            // The accessor repeats the property's DispId. If one of them changes, the other must
            // change with it, or early-bound and late-bound callers reach different members.
            [System.Runtime.InteropServices.DispIdAttribute(135267584)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns a collection whose type is declared in the HelpServiceTypeLib namespace, so this
        /// binding depends on that one. hsMode is an enum and is passed by value as its underlying
        /// integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267600)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        HelpServiceTypeLib.IPCHCollection VisitedHelpPages(
                    [System.Runtime.InteropServices.InAttribute()]
                    HelpCenterTypeLib.tagHS_MODE hsMode);
        
        /// <summary>
        /// Both arguments are strings, so swapping bstrURL and bstrTitle still compiles and reaches
        /// the COM object as swapped values. The URL comes first. A null string is sent as a null
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267616)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetTitle(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrURL, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrTitle);
        
        /// <summary>
        /// The URL is passed in a single BSTR. A null string becomes a null BSTR and not an empty
        /// one, so what the COM object does with it is up to that object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267617)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ForceNavigation(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrURL);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any failure reported by the COM object arrives
        /// as an exception, not as a return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267618)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void IgnoreNavigation();
        
        /// <summary>
        /// Like IgnoreNavigation, it has no arguments, and failures arrive only as exceptions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267619)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void EraseNavigation();
        
        /// <summary>
        /// The COM side returns a VARIANT_BOOL, which is the default COM interop form of bool. The
        /// runtime converts it to a managed true or false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267620)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool IsNavigating();
        
        /// <summary>
        /// lLength is a 32-bit signed value passed straight through. No managed code checks its
        /// sign or range, so zero and negative counts reach the COM object unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267632)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Back(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lLength);
        
        /// <summary>
        /// Mirrors Back: same parameter name and type, and no managed range check, so any int value
        /// is passed as is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267633)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Forward(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lLength);
        
        /// <summary>
        /// Shares the lLength name and int type with Back and Forward. The result arrives as a
        /// VARIANT_BOOL converted to bool, so a caller can test a value here before handing it to
        /// those methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267634)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool IsValid(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lLength);
        
        /// <summary>
        /// pHSI is marshalled as an interface pointer. A wrapper obtained from CurrentContext goes
        /// back to the COM object as the pointer it wraps. A null reference is sent as a null
        /// pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267635)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Navigate(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                    HelpCenterTypeLib.IPCHHelpSessionItem pHSI);
        
        /// <summary>
        /// vInfo and vURL are VARIANTs (Struct on object) and are marked optional. C# callers must
        /// still pass something: Type.Missing marks an argument as absent, null becomes VT_EMPTY,
        /// and a string becomes VT_BSTR. bstrName is a plain BSTR and is not optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267648)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ChangeContext(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrName, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.OptionalAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                    object vInfo, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.OptionalAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                    object vURL);
    }
    
    /// <summary>
    /// Nearly every member is a getter. The exception is the Property indexer, which also has a
    /// setter. Each read is a separate call across the COM boundary, so code that reads the same
    /// value many times may keep a local copy. It must then accept that the copy can differ from
    /// the object's current value.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E21-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHHelpSessionItem {
        
        /// <summary>
        /// SKU comes back as a BSTR converted to a managed string. A null BSTR arrives as null, so
        /// callers should not assume a non-null result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267840)]
        string SKU {
            [System.Runtime.InteropServices.DispIdAttribute(135267840)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Language comes back as a 32-bit int with no managed conversion or range check.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267841)]
        int Language {
            [System.Runtime.InteropServices.DispIdAttribute(135267841)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// URL comes back as a BSTR converted to a string. A null BSTR arrives as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267842)]
        string URL {
            [System.Runtime.InteropServices.DispIdAttribute(135267842)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Title is a read-only BSTR here. Titles are written through IPCHHelpSession.SetTitle,
        /// which takes a URL and a title.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267843)]
        string Title {
            [System.Runtime.InteropServices.DispIdAttribute(135267843)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// DateTime in COM interop maps to the OLE Automation DATE type, which is a double counting
        /// days. The value is therefore converted from that double on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267844)]
        System.DateTime LastVisited {
            [System.Runtime.InteropServices.DispIdAttribute(135267844)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// Typed as DateTime, not TimeSpan, so the DATE double arrives as a point on the DATE
        /// scale. For example, a value of 0.5 comes back equal to DateTime.FromOADate(0.5).
        /// Subtracting DateTime.FromOADate(0) from it gives 12 hours.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267845)]
        System.DateTime Duration {
            [System.Runtime.InteropServices.DispIdAttribute(135267845)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// NumOfHits is a 32-bit signed int returned as is. No managed code caps it or checks its
        /// sign.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267846)]
        int NumOfHits {
            [System.Runtime.InteropServices.DispIdAttribute(135267846)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// ContextName, ContextInfo and ContextURL match by name the three arguments of
        /// IPCHHelpSession.ChangeContext. Here all three come back as BSTR strings, while
        /// ChangeContext takes the last two as VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267847)]
        string ContextName {
            [System.Runtime.InteropServices.DispIdAttribute(135267847)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Returned as a BSTR. A value that ChangeContext received as a non-string VARIANT still
        /// arrives here as a string or null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267848)]
        string ContextInfo {
            [System.Runtime.InteropServices.DispIdAttribute(135267848)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Returned as a BSTR converted to a string. A null BSTR arrives as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267849)]
        string ContextURL {
            [System.Runtime.InteropServices.DispIdAttribute(135267849)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// IndexerName("Property") makes C# callers write item[name], while other languages and
        /// late-bound callers see a member named Property. The get and set values are VARIANTs, so
        /// VT_EMPTY reads as null and a boxed int or string is written as the matching VARIANT
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267850)]
        [System.Runtime.CompilerServices.IndexerNameAttribute("Property")]
        object this[
        [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string bstrName] {
            // The getter returns a VARIANT. Its managed type follows the VARIANT type the object
            // sends back, so callers should check for null and test the type before casting.
            [System.Runtime.InteropServices.DispIdAttribute(135267850)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            // Shares its DispId with the getter. IDispatch tells the two apart by invoke kind, not
            // by id.
            [System.Runtime.InteropServices.DispIdAttribute(135267850)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Takes a bstrName like the indexer does and returns a VARIANT_BOOL converted to bool. A
        /// caller can test a name here before reading it through the indexer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267856)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool CheckProperty(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrName);
    }
    
    /// <summary>
    /// Bound by its Guid to the COM interface id. Navigate here takes a URL string, unlike
    /// IPCHHelpSession.Navigate, which takes a session item.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E16-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHHelpViewerWrapper {
        
        /// <summary>
        /// Typed as object and marshalled as IUnknown, so callers must cast it to a specific COM
        /// interface to use it. The cast makes the runtime call QueryInterface, and it throws
        /// InvalidCastException if the object does not support that interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267328)]
        object WebBrowser {
            [System.Runtime.InteropServices.DispIdAttribute(135267328)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
            get;
        }
        
        /// <summary>
        /// bstrURL is sent as a BSTR, and a null string becomes a null BSTR. Failures come back as
        /// exceptions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267344)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Navigate(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrURL);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any failure reported by the COM object arrives
        /// as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267345)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Print();
    }
    
    /// <summary>
    /// Apart from Apply, every member is a read/write property, and each get or set is its own call
    /// across the COM boundary. Apply is a separate parameterless call, and nothing in this
    /// interface ties the setters to it.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E32-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHOptions {
        
        /// <summary>
        /// The setter and getter share the property's DispId. bool crosses as VARIANT_BOOL in both
        /// directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268608)]
        bool ShowFavorites {
            // The getter repeats the property's DispId, so the two must change together.
            [System.Runtime.InteropServices.DispIdAttribute(135268608)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter takes a bool marked In, which the runtime converts to VARIANT_BOOL before
            // the call.
            [System.Runtime.InteropServices.DispIdAttribute(135268608)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Same shape as ShowFavorites: a bool read/write property carried as VARIANT_BOOL under
        /// one DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268609)]
        bool ShowHistory {
            // The getter's DispId must match the property's.
            [System.Runtime.InteropServices.DispIdAttribute(135268609)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter passes the value in only. Nothing is written back to the caller.
            [System.Runtime.InteropServices.DispIdAttribute(135268609)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// C# allows any integer to be cast to an enum, so a value outside the defined
        /// tagOPT_FONTSIZE members still compiles. Such a value reaches the COM object unchanged as
        /// its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268610)]
        HelpCenterTypeLib.tagOPT_FONTSIZE FontSize {
            // The getter returns the enum's underlying integer converted to tagOPT_FONTSIZE.
            // Undefined values are kept, not rejected.
            [System.Runtime.InteropServices.DispIdAttribute(135268610)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter sends the enum as its underlying integer, and nothing checks it against
            // the defined members.
            [System.Runtime.InteropServices.DispIdAttribute(135268610)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Uses tagTB_MODE, the same enum type as IPCHToolBar.Mode, so values can be copied between
        /// the two properties without a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268611)]
        HelpCenterTypeLib.tagTB_MODE TextLabels {
            // The getter repeats the DispId shared with the setter.
            [System.Runtime.InteropServices.DispIdAttribute(135268611)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter passes the enum in only, as its underlying integer.
            [System.Runtime.InteropServices.DispIdAttribute(135268611)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Another bool read/write property carried as VARIANT_BOOL, with getter and setter under
        /// one DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268612)]
        bool DisableScriptDebugger {
            // The getter's DispId matches the property's.
            [System.Runtime.InteropServices.DispIdAttribute(135268612)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter's value is converted to VARIANT_BOOL and sent in only.
            [System.Runtime.InteropServices.DispIdAttribute(135268612)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing. A failure the COM object reports here surfaces
        /// as an exception after any setters have already been called.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268624)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Apply();
    }
    
    /// <summary>
    /// Instances come from IPCHTextHelpers.ParseURL. BasePart is read/write, query parameters are
    /// read, set and deleted by name, and BuildFullURL returns the combined string.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E81-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHParsedURL {
        
        /// <summary>
        /// A read/write BSTR property. Assigning null sends a null BSTR, not an empty one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270208)]
        string BasePart {
            // The getter returns a BSTR converted to a string. A null BSTR arrives as null.
            [System.Runtime.InteropServices.DispIdAttribute(135270208)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The setter takes a BSTR marked In, and its DispId matches the getter's.
            [System.Runtime.InteropServices.DispIdAttribute(135270208)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Read-only, and returned as a VARIANT. Its managed type depends on the VARIANT type the
        /// object returns, so callers should inspect it before casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270209)]
        object QueryParameters {
            // The Struct marshalling means the getter's result is a VARIANT converted to object,
            // with VT_EMPTY becoming null.
            [System.Runtime.InteropServices.DispIdAttribute(135270209)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// Returns a VARIANT, while SetQueryParameter takes the value as a BSTR. A value written as
        /// a string may therefore read back as any object or null, and callers should check before
        /// casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270224)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetQueryParameter(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrName);
        
        /// <summary>
        /// Both name and value are BSTRs. A null for either is sent as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270225)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetQueryParameter(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrName, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrValue);
        
        /// <summary>
        /// Takes only the name. Any failure the COM object reports arrives as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270226)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void DeleteQueryParameter(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrName);
        
        /// <summary>
        /// Returns the URL text as a BSTR. Strings are immutable, so this is the way to get edits
        /// made through this object back into a string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270227)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuildFullURL();
    }
    
    /// <summary>
    /// onProgress and onComplete have setters only, so managed code cannot read back a handler it
    /// has assigned. AddTopic, Start and Abort are separate calls on the same object.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E50-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHPrintEngine {
        
        /// <summary>
        /// The value is passed as an IDispatch pointer. A null reference sends a null pointer, and
        /// a managed object must be exposable through IDispatch for the call to succeed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268864)]
        object onProgress {
            // The only accessor is the setter, which passes the value in only, as IDispatch.
            [System.Runtime.InteropServices.DispIdAttribute(135268864)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// Same shape as onProgress: write-only, and passed as an IDispatch pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268865)]
        object onComplete {
            // Setter-only accessor sharing the property's DispId.
            [System.Runtime.InteropServices.DispIdAttribute(135268865)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// Takes one URL as a BSTR per call. A null string sends a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268880)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void AddTopic(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrURL);
        
        /// <summary>
        /// Takes no arguments. Failures arrive as exceptions, not return values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268881)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Start();
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any failure reported by the COM object arrives
        /// as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135268882)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Abort();
    }
    
    /// <summary>
    /// Reads and writes move data either as VARIANTs (Read, Write) or as hex BSTRs (ReadHex,
    /// WriteHex). Counts, sizes, offsets and results are all 32-bit signed ints.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E13-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHScriptableStream {
        
        /// <summary>
        /// An int, so a size above int.MaxValue (2,147,483,647) cannot be represented through this
        /// property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267072)]
        int Size {
            // The getter returns the int as is, with no managed conversion.
            [System.Runtime.InteropServices.DispIdAttribute(135267072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// Returns a VARIANT, so the managed type depends on what the object sends. For example, if
        /// it returns a SAFEARRAY of VT_UI1, that arrives as byte[]. lCount is a 32-bit int passed
        /// straight through.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267073)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Read(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lCount);
        
        /// <summary>
        /// Returns the data as a BSTR, not a VARIANT. lCount is passed unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267074)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ReadHex(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lCount);
        
        /// <summary>
        /// vData is a VARIANT, so a managed byte[] is sent as a SAFEARRAY of VT_UI1. lCount travels
        /// separately, and no managed code checks it against the length of vData.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267075)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int Write(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lCount, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                    object vData);
        
        /// <summary>
        /// bstrData is a BSTR, and lCount is not compared with its length in managed code. The int
        /// result is the COM method's retval.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267076)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int WriteHex(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lCount, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrData);
        
        /// <summary>
        /// The origin is a string rather than an enum, so a misspelled origin still compiles and
        /// reaches the COM object as is. lOffset is a 32-bit signed int, so it can be negative.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267077)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int Seek(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lOffset, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrOrigin);
        
        /// <summary>
        /// Takes no arguments. Any failure reported by the COM object arrives as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135267078)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Close();
    }
    
    /// <summary>
    /// Most members take a BSTR and return a BSTR. ParseURL instead returns an IPCHParsedURL
    /// wrapper, and GetLCIDDisplayString takes an int.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E80-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHTextHelpers {
        
        /// <summary>
        /// vQuote is an optional VARIANT. C# callers pass Type.Missing to leave it out, or a string
        /// to send a VT_BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270144)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string QuoteEscape(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrText, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.OptionalAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                    object vQuote);
        
        /// <summary>
        /// vAsQueryString is an optional VARIANT. Type.Missing leaves it out, and a boxed bool is
        /// sent as VT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270145)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string URLUnescape(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrText, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.OptionalAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                    object vAsQueryString);
        
        /// <summary>
        /// Takes the same optional vAsQueryString VARIANT as URLUnescape, so the same rules apply:
        /// Type.Missing to leave it out, or a boxed value sent as its VARIANT type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270146)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string URLEscape(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrText, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.OptionalAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                    object vAsQueryString);
        
        /// <summary>
        /// Takes a single BSTR and has no optional argument, unlike the URL and quote helpers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270147)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string HTMLEscape(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrText);
        
        /// <summary>
        /// Returns an IPCHParsedURL wrapper. Edits made through it never change the caller's
        /// bstrURL string, so use BuildFullURL on the result to get the edited text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270160)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        HelpCenterTypeLib.IPCHParsedURL ParseURL(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrURL);
        
        /// <summary>
        /// lLCID is a 32-bit int passed straight through, and the result comes back as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135270161)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetLCIDDisplayString(
                    [System.Runtime.InteropServices.InAttribute()]
                    int lLCID);
    }
    
    /// <summary>
    /// Definition and Mode are read/write properties, while SetState and SetVisibility each take a
    /// text key and a bool.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("FC7D9E18-3F9E-11D3-93C0-00C04F72DAF7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHToolBar {
        
        /// <summary>
        /// A read/write BSTR. Assigning null sends a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135269120)]
        string Definition {
            // The getter returns a BSTR converted to a string. A null BSTR arrives as null.
            [System.Runtime.InteropServices.DispIdAttribute(135269120)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The setter passes the BSTR in only, under the same DispId as the getter.
            [System.Runtime.InteropServices.DispIdAttribute(135269120)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Shares the tagTB_MODE type with IPCHOptions.TextLabels. Casting an undefined integer to
        /// the enum still compiles and reaches the COM object unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135269121)]
        HelpCenterTypeLib.tagTB_MODE Mode {
            // The getter returns the enum's underlying integer converted to tagTB_MODE.
            [System.Runtime.InteropServices.DispIdAttribute(135269121)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter sends the enum as its underlying integer, in only.
            [System.Runtime.InteropServices.DispIdAttribute(135269121)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// bstrText is a BSTR and fEnabled crosses as VARIANT_BOOL. Failures, such as the object
        /// rejecting the text, arrive as exceptions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135269128)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetState(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrText, 
                    [System.Runtime.InteropServices.InAttribute()]
                    bool fEnabled);
        
        /// <summary>
        /// Same argument shape as SetState: a BSTR key plus a bool sent as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135269129)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetVisibility(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                    string bstrText, 
                    [System.Runtime.InteropServices.InAttribute()]
                    bool fVisible);
    }
    
    /// <summary>
    /// The progress bar control's interface as AxPCHProgressBar uses it. No interface id is known
    /// here, so it is not bound to the COM interface.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IPCHProgressBar {
        
        /// <summary>
        /// LowLimit, HighLimit and Pos are independent read/write ints. Nothing in this interface
        /// checks that LowLimit is at most HighLimit, or that Pos lies between them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135269184)]
        int LowLimit {
            // The getter returns the int as is.
            [System.Runtime.InteropServices.DispIdAttribute(135269184)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter passes the int in only. Each assignment is its own call.
            [System.Runtime.InteropServices.DispIdAttribute(135269184)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read/write int. Its getter and setter share one DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135269185)]
        int HighLimit {
            // The getter returns the int with no managed conversion.
            [System.Runtime.InteropServices.DispIdAttribute(135269185)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter passes the int in only. It is not compared with LowLimit.
            [System.Runtime.InteropServices.DispIdAttribute(135269185)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read/write int. Setting it is a separate call from setting either limit.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135269186)]
        int Pos {
            // The getter returns the int as is.
            [System.Runtime.InteropServices.DispIdAttribute(135269186)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter passes the int in only, with no managed range check.
            [System.Runtime.InteropServices.DispIdAttribute(135269186)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
}
