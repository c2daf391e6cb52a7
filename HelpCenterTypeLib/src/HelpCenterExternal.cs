#pragma warning disable 1591

namespace HelpCenterTypeLib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// TypeLibType marks the interface dual and dispatchable, so late-bound script callers and
    /// this early-bound declaration share one vtable; member order here must match the type library
    /// exactly, because the runtime dispatches by slot and not by name.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("FC7D9E31-3F9E-11D3-93C0-00C04F72DAF7")]
    [ComImport()]
    public interface IPCHFavorites : HelpServiceTypeLib.IPCHCollection
    {
        
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM, so script for-each loops and managed foreach
        /// both use this member. The custom marshaler wraps the native IEnumVARIANT in an
        /// IEnumerator. It is resolved by assembly name when first called, so that assembly must
        /// load at run time.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler" +
            ", CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11" +
            "d50a3a")]
        System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// DispId 0 makes the indexer the default member, so script can write favorites(i). The
        /// item comes back as a VARIANT unpacked into object, so managed callers must cast it. The
        /// valid range of vIndex is enforced by the native collection, not here.
        /// </summary>
        [DispId(0)]
        object this[[In()] int vIndex]
        {
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// Like the enumerator and indexer, Count is declared ahead of the favorites-specific
        /// members. A ComImport interface's vtable covers only the members declared in it, in
        /// declaration order.
        /// </summary>
        [DispId(134283264)]
        int Count
        {
            [DispId(134283264)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// Of the members declared here, only IsDuplicate tests for a URL already present. Calling
        /// it before Add lets a caller avoid relying on whatever Add does with a repeat URL.
        /// </summary>
        [DispId(135268352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool IsDuplicate([In()] [MarshalAs(UnmanagedType.BStr)] string bstrURL);

        /// <summary>
        /// The returned item is the handle that Rename, Move and Delete expect. Because vTitle is
        /// Optional, C# callers may omit it, and a missing-argument VARIANT is then passed.
        /// </summary>
        [DispId(135268353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IPCHHelpSessionItem Add([In()] [MarshalAs(UnmanagedType.BStr)] string bstrURL, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object vTitle);

        /// <summary>
        /// The new title comes first and the item second, which is the reverse of the order Move
        /// and Delete use for the item.
        /// </summary>
        [DispId(135268354)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Rename([In()] [MarshalAs(UnmanagedType.BStr)] string bstrTitle, [In()] [MarshalAs(UnmanagedType.Interface)] IPCHHelpSessionItem pItem);

        /// <summary>
        /// Both parameters share one interface type, so swapping them still compiles. pInsertBefore
        /// is the anchor position, and pItem is the favorite being moved.
        /// </summary>
        [DispId(135268355)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Move([In()] [MarshalAs(UnmanagedType.Interface)] IPCHHelpSessionItem pInsertBefore, [In()] [MarshalAs(UnmanagedType.Interface)] IPCHHelpSessionItem pItem);

        /// <summary>
        /// Pass an item obtained from this collection, such as the one returned by Add or read
        /// through the indexer.
        /// </summary>
        [DispId(135268356)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Delete([In()] [MarshalAs(UnmanagedType.Interface)] IPCHHelpSessionItem pItem);
    }
    
    /// <summary>
    /// DispIds here come in numbered blocks with gaps between them: services 135266560–567, UI
    /// panes 576–581, web panes 584–586, events 592–593, factories 608–622, streams 640–642,
    /// network and registry 656–661, window actions 672–677. Any new member must take the exact
    /// DispId and slot the type library assigns.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("FC7D9E11-3F9E-11D3-93C0-00C04F72DAF7")]
    [ComImport()]
    public interface IPCHHelpCenterExternal
    {
        /// <summary>
        /// Read-only properties typed to an interface come back wrapped in a runtime callable
        /// wrapper of that type. Since only getters are declared, neither managed code nor script
        /// can replace these objects.
        /// </summary>
        [DispId(135266560)]
        IPCHHelpSession HelpSession
        {
            [DispId(135266560)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Channels, Security and Database return types from HelpServiceTypeLib, so that interop
        /// assembly must be present wherever this one is used.
        /// </summary>
        [DispId(135266561)]
        HelpServiceTypeLib.ISAFReg Channels
        {
            [DispId(135266561)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(135266562)]
        IPCHUserSettings2 UserSettings
        {
            [DispId(135266562)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(135266563)]
        HelpServiceTypeLib.IPCHSecurity Security
        {
            [DispId(135266563)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(135266564)]
        IPCHConnectivity Connectivity
        {
            [DispId(135266564)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(135266565)]
        HelpServiceTypeLib.IPCHTaxonomyDatabase Database
        {
            [DispId(135266565)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(135266566)]
        IPCHTextHelpers TextHelpers
        {
            [DispId(135266566)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// A null BSTR from the native side arrives as a null string, so callers should check
        /// before using the value.
        /// </summary>
        [DispId(135266567)]
        string ExtraArgument
        {
            [DispId(135266567)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// HelpViewer and the UI_ and WEB_ properties come back as bare IUnknown objects. A caller
        /// casts one to a concrete interop interface, which triggers QueryInterface and throws
        /// InvalidCastException if the object does not support it.
        /// </summary>
        [DispId(135266576)]
        object HelpViewer
        {
            [DispId(135266576)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(135266577)]
        object UI_NavBar
        {
            [DispId(135266577)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(135266578)]
        object UI_MiniNavBar
        {
            [DispId(135266578)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(135266579)]
        object UI_Context
        {
            [DispId(135266579)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(135266580)]
        object UI_Contents
        {
            [DispId(135266580)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(135266581)]
        object UI_HHWindow
        {
            [DispId(135266581)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        /// <summary>
        /// The WEB_ trio mirrors UI_Context, UI_Contents and UI_HHWindow at DispIds 579–581, offset
        /// by five.
        /// </summary>
        [DispId(135266584)]
        object WEB_Context
        {
            [DispId(135266584)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(135266585)]
        object WEB_Contents
        {
            [DispId(135266585)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        [DispId(135266586)]
        object WEB_HHWindow
        {
            [DispId(135266586)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        
        /// <summary>
        /// The callback is marshaled as IDispatch so a script function object can be passed. The
        /// returned int cookie is the only value UnregisterEvents accepts, so the caller must keep
        /// it until unregistering.
        /// </summary>
        [DispId(135266592)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int RegisterEvents([In()] [MarshalAs(UnmanagedType.BStr)] string id, [In()] int pri, [In()] [MarshalAs(UnmanagedType.IDispatch)] object function);

        /// <summary>
        /// Pass exactly the cookie that RegisterEvents returned for the registration being removed.
        /// </summary>
        [DispId(135266593)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UnregisterEvents([In()] int cookie);
        
        [DispId(135266608)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.IPCHSEManager CreateObject_SearchEngineMgr();
        
        /// <summary>
        /// Although SAFDataCollection and SAFCabinet are declared as class types, they cross as
        /// interface pointers, so the result is a wrapper around whatever the native factory
        /// creates.
        /// </summary>
        [DispId(135266609)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.SAFDataCollection CreateObject_DataCollection();
        
        [DispId(135266610)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.SAFCabinet CreateObject_Cabinet();
        
        [DispId(135266611)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.ISAFEncrypt CreateObject_Encryption();
        
        [DispId(135266612)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.ISAFIncident CreateObject_Incident();
        
        /// <summary>
        /// Vendor and product IDs are both strings, so swapping them still compiles. The order is
        /// vendor first, then product.
        /// </summary>
        [DispId(135266613)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.ISAFChannel CreateObject_Channel([In()] [MarshalAs(UnmanagedType.BStr)] string bstrVendorID, [In()] [MarshalAs(UnmanagedType.BStr)] string bstrProductID);

        /// <summary>
        /// The return type comes from RDSSERVERHOSTLib, which adds another interop assembly this
        /// file depends on. lTimeout is a plain int; its units are set by the native side.
        /// </summary>
        [DispId(135266614)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        RDSSERVERHOSTLib.SAFRemoteDesktopSession CreateObject_RemoteDesktopSession([In()] int lTimeout, [In()] [MarshalAs(UnmanagedType.BStr)] string bstrConnectionParms, [In()] [MarshalAs(UnmanagedType.BStr)] string bstrUserHelpBlob);

        [DispId(135266617)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ConnectToExpert([In()] [MarshalAs(UnmanagedType.BStr)] string bstrExpertConnectParm, [In()] int lTimeout);
        
        /// <summary>
        /// This factory has DispId 135266618 but is declared before the ones numbered 615 and 616.
        /// The vtable slot follows declaration order, while late binding follows the DispId, so
        /// neither the order nor the numbers may be changed independently.
        /// </summary>
        [DispId(135266618)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.ISAFIcfWhiteList CreateObject_ICFWhiteList();
        
        [DispId(135266615)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISAFRDMLib.SAFRemoteDesktopManager CreateObject_RemoteDesktopManager();
        
        [DispId(135266616)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        HelpServiceTypeLib.ISAFRemoteDesktopConnection CreateObject_RemoteDesktopConnection();
        
        /// <summary>
        /// The intercom client and server types have no namespace prefix, so they resolve within
        /// HelpCenterTypeLib.
        /// </summary>
        [DispId(135266619)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISAFIntercomClient CreateObject_IntercomClient();
        
        [DispId(135266620)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISAFIntercomServer CreateObject_IntercomServer();
        
        [DispId(135266621)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IPCHContextMenu CreateObject_ContextMenu();
        
        [DispId(135266622)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IPCHPrintEngine CreateObject_PrintEngine();

        /// <summary>
        /// The stream is returned as an untyped IUnknown object. That same object is what
        /// CopyStreamToFile takes as its stream argument.
        /// </summary>
        [DispId(135266640)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IUnknown)]
        object OpenFileAsStream([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFilename);
        
        [DispId(135266641)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IUnknown)]
        object CreateFileAsStream([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFilename);
        
        /// <summary>
        /// The file name comes first and the stream second. The stream is passed as IUnknown, so
        /// any COM object can be supplied, and the native side checks what it actually supports.
        /// </summary>
        [DispId(135266642)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CopyStreamToFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFilename, [In()] [MarshalAs(UnmanagedType.IUnknown)] object stream);
        
        /// <summary>
        /// A bool return on a COM interop method is marshaled as VARIANT_BOOL by default. The
        /// result therefore converts from the native true or false without an explicit MarshalAs.
        /// </summary>
        [DispId(135266656)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool NetworkAlive();
        
        [DispId(135266657)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DestinationReachable([In()] [MarshalAs(UnmanagedType.BStr)] string bstrURL);
        
        /// <summary>
        /// vError is a VARIANT, so script can pass either a number or an error object. The native
        /// side turns it into the returned text.
        /// </summary>
        [DispId(135266658)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormatError([In()] [MarshalAs(UnmanagedType.Struct)] object vError);
        
        /// <summary>
        /// The VARIANT's type depends on what is stored under bstrKey, so callers must inspect the
        /// returned object's runtime type before casting.
        /// </summary>
        [DispId(135266659)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object RegRead([In()] [MarshalAs(UnmanagedType.BStr)] string bstrKey);
        
        /// <summary>
        /// newVal and the optional vKind both travel as VARIANTs. If vKind is omitted, a
        /// missing-argument VARIANT is sent and the native side picks the kind.
        /// </summary>
        [DispId(135266660)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RegWrite([In()] [MarshalAs(UnmanagedType.BStr)] string bstrKey, [In()] [MarshalAs(UnmanagedType.Struct)] object newVal, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object vKind);
        
        [DispId(135266661)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RegDelete([In()] [MarshalAs(UnmanagedType.BStr)] string bstrKey);
        
        [DispId(135266672)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Close();
        
        /// <summary>
        /// Close, RefreshUI and the window actions that follow have no return data except Print's
        /// flag and the strings from the two dialog methods.
        /// </summary>
        [DispId(135266673)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RefreshUI();
        
        /// <summary>
        /// window is a VARIANT so a script window object can be passed. The bool result crosses as
        /// VARIANT_BOOL, like NetworkAlive.
        /// </summary>
        [DispId(135266674)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Print([In()] [MarshalAs(UnmanagedType.Struct)] object window, [In()] bool fEvent);
        
        /// <summary>
        /// Both arguments are VARIANTs, so words can be a single string or a script array, as the
        /// native side accepts.
        /// </summary>
        [DispId(135266675)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HighlightWords([In()] [MarshalAs(UnmanagedType.Struct)] object window, [In()] [MarshalAs(UnmanagedType.Struct)] object words);
        
        /// <summary>
        /// The user's choice comes back as a BSTR rather than a numeric code. bstrKind, also a
        /// string, selects the kind of box shown.
        /// </summary>
        [DispId(135266676)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MessageBox([In()] [MarshalAs(UnmanagedType.BStr)] string bstrText, [In()] [MarshalAs(UnmanagedType.BStr)] string bstrKind);
        
        /// <summary>
        /// The chosen folder path is returned as a BSTR. bstrDefault supplies the starting value.
        /// </summary>
        [DispId(135266677)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SelectFolder([In()] [MarshalAs(UnmanagedType.BStr)] string bstrTitle, [In()] [MarshalAs(UnmanagedType.BStr)] string bstrDefault);
    }
    
    /// <summary>
    /// This dual, dispatchable interface is separate from the two above and exposes a single
    /// topic-display entry point.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("BF72E210-FA10-4BB5-A348-269D7615A520")]
    [ComImport()]
    public interface IPCHHelpHost
    {
        /// <summary>
        /// Options crosses as a VARIANT, so callers may pass any script value or an empty object.
        /// URL is marshaled as a BSTR.
        /// </summary>
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DisplayTopicFromURL([In()] [MarshalAs(UnmanagedType.BStr)] string URL, [In()] [MarshalAs(UnmanagedType.Struct)] object Options);
    }
}
