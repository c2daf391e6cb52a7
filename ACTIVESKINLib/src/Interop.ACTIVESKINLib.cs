/*
 * Declares the managed side of a COM skinning library: a window interface, creatable wrappers for
 * the skin, a button, a form and a frame, and the value structs and enums their methods pass. None
 * of the members has a managed body; each extern member is an internal call that the runtime
 * routes through COM interop to the native object, so all state lives in that object and these
 * types only describe call shapes and data layout. Structs cross the boundary by value with
 * sequential layout and nest inside one another, so field order and packing must match the native
 * definitions exactly.
 */
namespace ACTIVESKINLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Because the interface is IUnknown-based, calls bind by vtable slot in declaration order, so
    /// members must not be reordered, inserted or removed, and there is no IDispatch late binding.
    /// </summary>
    [ComImport, Guid("13DEC2BC-E177-408E-8661-33C03D2FC5CF"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface ISkinWindow
    {
        /// <summary>
        /// The window handle travels as a 32-bit int, the same form that SethWnd and CheckWindow
        /// use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GethWnd();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SethWnd([In] int newVal);
        /// <summary>
        /// The default is applied in the caller, so omitting the argument sends false; with no
        /// MarshalAs attribute a bool in a COM call is marshaled as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveSkin([In] bool bQuick = false);
        /// <summary>
        /// The captured visual is exchanged as an interface pointer, and a null reference maps to a
        /// null pointer in either direction.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISkinVisual GetCaptured();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetCaptured([In, MarshalAs(UnmanagedType.Interface)] ISkinVisual newVal);
        /// <summary>
        /// The focused visual is a separate slot from the captured one, and each has its own getter
        /// and setter.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        ISkinVisual GetFocused();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetFocused([In, MarshalAs(UnmanagedType.Interface)] ISkinVisual newVal);
        /// <summary>
        /// The result is a VARIANT_BOOL converted to a managed bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CheckWindow([In] int hWnd);
    }

    /// <summary>
    /// Pack=1 keeps the struct at exactly four bytes with Blue first. Read as a little-endian
    /// 32-bit value, the bytes form 0xAARRGGBB: Alpha 0xFF, Red 0x10, Green 0x20 and Blue 0x30 read
    /// as 0xFF102030.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=1)]
    public struct SkinARGB
    {
        public byte Blue;
        public byte Green;
        public byte Red;
        public byte Alpha;
    }

    /// <summary>
    /// With no explicit values, skOverwrite is 0 and skAlphaBlend is 1.
    /// </summary>
    public enum SkinBlend
    {
        skOverwrite,
        skAlphaBlend
    }

    /// <summary>
    /// Because of ComImport and the Guid, new SkinButtonClass() asks COM to create the class with
    /// that identifier. ClassInterfaceType.None means no class interface is generated, so calls
    /// reach the native object only through the interfaces it implements.
    /// </summary>
    [ComImport, Guid("EC22770D-3343-4C56-8A8D-3E560475F655"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class SkinButtonClass : ISkinButton, SkinButton
    {
        /// <summary>
        /// Each getter returns a SkinButtonState copied out of the native object. Each setter takes
        /// the struct by ref with [In], which passes a pointer to the caller's copy without copying
        /// native changes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinButtonState GetNormal();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetNormal([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinButtonState GetPressed();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetPressed([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinButtonState GetDefault();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetDefault([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinButtonState GetFocused();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetFocused([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinButtonState GetHighlighted();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetHighlighted([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinButtonState GetDisabled();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetDisabled([In] ref SkinButtonState newVal);
        /// <summary>
        /// The caption crosses as a BSTR that the marshaler allocates and frees around the call.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string GetCaption();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetCaption([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        /// <summary>
        /// Because this method is declared on the class, calling GetType() through a
        /// SkinButtonClass reference reaches this COM method and returns a SkinButtonType, not a
        /// System.Type. Casting to object first gives the runtime type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinButtonType GetType();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetType([In] SkinButtonType newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinLogFont GetFont();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetFont([In] ref SkinLogFont newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetAlphaBlend([In] bool newVal);
        /// <summary>
        /// OnClick, OnMouseIn and OnMouseOut each hold a SkinEvent, which is a pair of strings,
        /// rather than a managed delegate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinEvent GetOnClick();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOnClick([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinEvent GetOnMouseIn();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOnMouseIn([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinEvent GetOnMouseOut();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOnMouseOut([In] ref SkinEvent newVal);
        /// <summary>
        /// The icon handle is an int. If the callers omit cx and cy, each is 0x10, which is 16, so
        /// a call with only hIcon sends (hIcon, 16, 16).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetIcon([In] int hIcon, [In] int cx = 0x10, [In] int cy = 0x10);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool GetIsDisabled();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetIsDisabled([In] bool newVal);
    }

    /// <summary>
    /// The three nested structs are laid out in this order with 4-byte packing. Adding or
    /// reordering fields shifts every later offset the native side reads.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinButtonState
    {
        public SkinImageSection Image;
        public SkinTransitionKey Transition;
        public SkinTextStyle TextStyle;
    }

    /// <summary>
    /// The values run from skNoAction = 0 through skSysMenu = 7 in declaration order, and the
    /// native side reads them by number.
    /// </summary>
    public enum SkinButtonType
    {
        skNoAction,
        skClose,
        skMaximize,
        skRestore,
        skMaximizeRestore,
        skMinimize,
        skHelp,
        skSysMenu
    }

    /// <summary>
    /// FLicensed marks the class as licensed, so COM creation may need a license from the class
    /// factory. ComSourceInterfaces names _ISkinEvents as the outgoing interface (the attribute
    /// takes a null-separated list), and the events below are wired to it through connection
    /// points.
    /// </summary>
    [ComImport, Guid("0944D16C-D0F4-4389-982A-A085595A9EB3"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed), ComSourceInterfaces("ACTIVESKINLib._ISkinEvents\0\0"), ClassInterface(ClassInterfaceType.None)]
    public class SkinClass : ISkin, Skin, _ISkinEvents_Event
    {
        /// <summary>
        /// The getter and setter of each property share one DispId. Properties 1 to 6 are numbered
        /// in the order they are declared here.
        /// </summary>
        [DispId(1)]
        public virtual extern bool ApplyColors
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [param: In]
            set;
        }
        /// <summary>
        /// The window and panel colors are plain ints rather than SkinARGB or SkinRGB structs.
        /// </summary>
        [DispId(2)]
        public virtual extern int WindowColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [param: In]
            set;
        }
        [DispId(3)]
        public virtual extern int WindowTextColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            [param: In]
            set;
        }
        [DispId(4)]
        public virtual extern int PanelColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [param: In]
            set;
        }
        [DispId(5)]
        public virtual extern int PanelTextColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [param: In]
            set;
        }
        /// <summary>
        /// Like ApplyColors, this flag is a VARIANT_BOOL on the native side.
        /// </summary>
        [DispId(6)]
        public virtual extern bool SkinClientArea
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [param: In]
            set;
        }
        /// <summary>
        /// The methods use DispIds from 0x60020000 upward, and each accessor pair below (author,
        /// description, application) takes two consecutive numbers.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Empty();
        /// <summary>
        /// The path is passed as a BSTR. LoadSkin and SaveSkin take the same parameter shape.
        /// </summary>
        [DispId(0x60020001)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LoadSkin([In, MarshalAs(UnmanagedType.BStr)] string SkinFile);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020002)]
        public virtual extern void SaveSkin([In, MarshalAs(UnmanagedType.BStr)] string SkinFile);
        /// <summary>
        /// The template, image and sound collections come back as interface pointers that the
        /// runtime wraps. A null pointer becomes a null reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020003)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ISkinObject GetTemplates();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60020004)]
        public virtual extern ISkinImages GetImages();
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020005)]
        public virtual extern ISkinSounds GetSounds();
        /// <summary>
        /// The parent window handle is passed by value as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020006)]
        public virtual extern void ApplySkin(int hWndParent);
        /// <summary>
        /// The template is chosen by name in ApplySkinByName and by interface in ApplySkinByObject.
        /// The object argument is marshaled as a raw IUnknown pointer, so it must be a COM object
        /// or something the runtime can expose as one.
        /// </summary>
        [DispId(0x60020007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ApplySkinByName(int hWnd, [MarshalAs(UnmanagedType.BStr)] string Name);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020008)]
        public virtual extern void ApplySkinByObject(int hWnd, [MarshalAs(UnmanagedType.IUnknown)] object pObjTemplate);
        /// <summary>
        /// If the callers omit the argument, hWnd is 0.
        /// </summary>
        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveSkin([In] int hWnd = 0);
        /// <summary>
        /// Looks up the skin state for one window handle and returns it as an ISkinObject. A null
        /// pointer becomes a null reference.
        /// </summary>
        [DispId(0x6002000a)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ISkinObject GetSkinnedWindow([In] int hWnd);
        /// <summary>
        /// Author, description and application are each stored as a BSTR and exchanged through a
        /// get and set pair.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6002000b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string GetAuthor();
        [DispId(0x6002000c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetAuthor([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6002000d)]
        public virtual extern string GetDescription();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000e)]
        public virtual extern void SetDescription([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6002000f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string GetApplication();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020010)]
        public virtual extern void SetApplication([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        /// <summary>
        /// Both the window handle and the animation name are sent in one call. The name is a BSTR.
        /// </summary>
        [DispId(0x60020011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void StartAnimation([In] int hWnd, [In, MarshalAs(UnmanagedType.BStr)] string AnimationName);
        /// <summary>
        /// FHidden only hides these members from type-library browsers, and they stay callable
        /// through this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60020014)]
        public virtual extern void __getwindowcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020015), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void __setwindowcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020016)]
        public virtual extern void __getwindowtextcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020017)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void __setwindowtextcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
        [DispId(0x60020018), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void __getpanelcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020019)]
        public virtual extern void __setpanelcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
        [DispId(0x6002001a), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void __getpaneltextcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002001b)]
        public virtual extern void __setpaneltextcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
        /// <summary>
        /// These events have no managed bodies. Adding the first handler to one of them connects a
        /// sink to the native object's _ISkinEvents source, and the handlers then run when the
        /// native side raises that event.
        /// </summary>
        public virtual extern event _ISkinEvents_SkinEventEventHandler SkinEvent;
        public virtual extern event _ISkinEvents_RenderEventHandler Render;
        public virtual extern event _ISkinEvents_SkinTimerEventHandler SkinTimer;
        public virtual extern event _ISkinEvents_ClickEventHandler Click;
        public virtual extern event _ISkinEvents_DblClickEventHandler DblClick;
        public virtual extern event _ISkinEvents_MouseDownEventHandler MouseDown;
        public virtual extern event _ISkinEvents_MouseUpEventHandler MouseUp;
        public virtual extern event _ISkinEvents_MouseInEventHandler MouseIn;
        public virtual extern event _ISkinEvents_MouseOutEventHandler MouseOut;
        public virtual extern event _ISkinEvents_MouseMoveEventHandler MouseMove;
        public virtual extern event _ISkinEvents_ScrollEventHandler Scroll;
        public virtual extern event _ISkinEvents_ScrollTrackEventHandler ScrollTrack;
    }

    /// <summary>
    /// The flags are distinct powers of two, so they combine with bitwise OR: skProperties |
    /// skChildren is 3. skCloneAll is -1, which has every bit set and so includes each flag.
    /// </summary>
    public enum SkinClone
    {
        skCloneAll = -1,
        skProperties = 1,
        skChildren = 2,
        skAnimation = 4,
        skEvents = 8
    }

    /// <summary>
    /// The values are implicit, from skNoDirection = 0 up to skVerticalOut = 14.
    /// </summary>
    public enum SkinDirection
    {
        skNoDirection,
        skLeft,
        skTop,
        skRight,
        skBottom,
        skTopLeft,
        skTopRight,
        skBottomLeft,
        skBottomRight,
        skInside,
        skOutside,
        skHorizontalIn,
        skHorizontalOut,
        skVerticalIn,
        skVerticalOut
    }

    /// <summary>
    /// Both fields are marshaled as BSTR pointers. When a struct is passed to a setter, the
    /// marshaler allocates native strings for it, and when a getter returns one, the marshaler
    /// converts the native strings back to managed strings.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinEvent
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string Animation;
        [MarshalAs(UnmanagedType.BStr)]
        public string Sound;
    }

    /// <summary>
    /// Like the button class, this class is created through COM by its Guid, and calls go through
    /// ISkinForm.
    /// </summary>
    [ComImport, Guid("3DCD2BC5-8489-48AE-891F-90C8B2F19F56"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class SkinFormClass : ISkinForm, SkinForm
    {
        /// <summary>
        /// The active and inactive frames are stored in separate slots. Each frame is a whole
        /// SkinFormFrame copied in or out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinFormFrame GetActiveFrame();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetActiveFrame([In] ref SkinFormFrame newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinFormFrame GetInactiveFrame();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetInactiveFrame([In] ref SkinFormFrame newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinMenuBar GetMenuBar();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetMenuBar([In] ref SkinMenuBar newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinPopupMenu GetPopupMenu();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetPopupMenu([In] ref SkinPopupMenu newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinImageRect GetBackground();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetBackground([In] ref SkinImageRect newVal);
        /// <summary>
        /// The back color uses SkinRGB here, while frame captions use SkinARGB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinRGB GetBackColor();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetBackColor([In] ref SkinRGB newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinRect GetMargins();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetMargins([In] ref SkinRect newVal);
        /// <summary>
        /// Activate, Deactivate, Maximize and Restore each carry a SkinEvent pair of strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinEvent GetOnActivate();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOnActivate([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinEvent GetOnDeactivate();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOnDeactivate([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinEvent GetOnMaximize();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOnMaximize([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinEvent GetOnRestore();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOnRestore([In] ref SkinEvent newVal);
        /// <summary>
        /// The menu handle and the x and y coordinates are all passed by value as ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void TrackPopupMenu([In] int hMenu, [In] int x, [In] int y);
    }

    /// <summary>
    /// The four edge sections are laid out as left, right, top, bottom in that order, and the
    /// native side reads them by offset.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinFormFrame
    {
        public SkinImageSection left;
        public SkinImageSection right;
        public SkinImageSection top;
        public SkinImageSection bottom;
    }

    /// <summary>
    /// Like the other wrapper classes, this class is created through COM by its Guid, with no
    /// generated class interface.
    /// </summary>
    [ComImport, Guid("52C01A76-19E2-4A50-AE8A-38FFBCCF9182"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class SkinFrameClass : ISkinFrame, SkinFrame
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinImageSection GetFrame();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetFrame([In] ref SkinImageSection newVal);
        /// <summary>
        /// The caption color uses the four-byte SkinARGB layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinARGB GetCaptionColor();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetCaptionColor([In] ref SkinARGB newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinImageSection GetCaptionImage();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetCaptionImage([In] ref SkinImageSection newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern SkinTextStyle GetTextStyle();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetTextStyle([In] ref SkinTextStyle newVal);
        /// <summary>
        /// As on the button, alpha blending is a single VARIANT_BOOL flag that is read and written
        /// through a getter and setter pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetAlphaBlend([In] bool newVal);
    }
}
