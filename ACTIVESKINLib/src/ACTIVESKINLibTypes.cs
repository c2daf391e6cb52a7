/*
 * Declares the managed signatures of a window-skinning component. ISkin holds colours and flags,
 * loads and saves skin files, applies, removes and animates skins by window handle, and keeps
 * author, description and application text. It also hands out ISkinObject, ISkinImages and
 * ISkinSounds references. The button, form, frame, scroll bar, static and tab interfaces describe
 * each look as Get/Set pairs: record-typed values go in by [In] ref and come back as return
 * values, while scalars and strings go by value. Each empty CoClass-marked interface pairs one of
 * these with a class type, and Skin also adds the events of _ISkinEvents_Event. No member has a
 * body.
 */
namespace ACTIVESKINLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The default interfaces of the coclasses. Each declares its coclass's members in the same
    /// order, with the same signatures and attributes, so the two stay member for member alike.
    /// </summary>
    public interface ISkin
    {
        /// <summary>
        /// The property and both of its accessors carry the same dispatch id, so a caller that
        /// reaches the member by number gets the getter or setter under one id. When renumbering,
        /// change all three together. The property ids 1 to 6 are a separate small range from the
        /// method ids further down, so the two ranges cannot collide.
        /// </summary>
        [DispId(1)]
        bool ApplyColors
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            get;
            // The [param: In] target applies the In attribute to the setter's implicit value
            // parameter. The value is marshaled only into the callee and is never copied back out.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [param: In]
            set;
        }
        [DispId(2)]
        int WindowColor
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
        int WindowTextColor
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
        int PanelColor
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
        int PanelTextColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [param: In]
            set;
        }
        [DispId(6)]
        bool SkinClientArea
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
        /// The method ids rise by one from Empty through StartAnimation. Attribute order varies
        /// from member to member, but C# gives it no meaning, so only the id values matter. Two
        /// members must never share an id, or a dispatch caller could not tell them apart.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Empty();
        /// <summary>
        /// The path is marshaled as a BSTR copy of the managed string, and a null string goes
        /// across as a null BSTR. What the callee does with an empty or missing file is decided on
        /// its side, not here.
        /// </summary>
        [DispId(0x60020001)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadSkin([In, MarshalAs(UnmanagedType.BStr)] string SkinFile);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020002)]
        void SaveSkin([In, MarshalAs(UnmanagedType.BStr)] string SkinFile);
        /// <summary>
        /// ISkinObject has no members, so managed code can only hold the returned reference,
        /// compare it, or pass it on to a parameter typed ISkinObject or object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020003)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISkinObject GetTemplates();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60020004)]
        ISkinImages GetImages();
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020005)]
        ISkinSounds GetSounds();
        /// <summary>
        /// Window handles are declared as 32-bit int. A caller holding an IntPtr must narrow it
        /// first, for example with ToInt32, which throws OverflowException when the value needs
        /// more than 32 bits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020006)]
        void ApplySkin(int hWndParent);
        [DispId(0x60020007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ApplySkinByName(int hWnd, [MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// pObjTemplate is typed object, so the compiler accepts any reference here. The marshaler
        /// hands it to the callee as an IUnknown pointer, and a null reference goes as a null
        /// pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020008)]
        void ApplySkinByObject(int hWnd, [MarshalAs(UnmanagedType.IUnknown)] object pObjTemplate);
        /// <summary>
        /// The default of 0 is compiled into each call site, so RemoveSkin() sends 0. Changing the
        /// default later reaches only callers that are recompiled.
        /// </summary>
        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveSkin([In] int hWnd = 0);
        [DispId(0x6002000a)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        ISkinObject GetSkinnedWindow([In] int hWnd);
        /// <summary>
        /// Author, description and application are plain Get/Set method pairs, not properties, so
        /// property syntax cannot be used on them. The marshaler copies each returned BSTR into a
        /// new managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6002000b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetAuthor();
        [DispId(0x6002000c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAuthor([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6002000d)]
        string GetDescription();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000e)]
        void SetDescription([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6002000f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetApplication();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020010)]
        void SetApplication([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        /// <summary>
        /// Both arguments are inputs only: the window handle follows the same 32-bit rule as
        /// ApplySkin, and the animation name is marshaled as a BSTR.
        /// </summary>
        [DispId(0x60020011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartAnimation([In] int hWnd, [In, MarshalAs(UnmanagedType.BStr)] string AnimationName);
        /// <summary>
        /// FHidden sets the hidden flag on the member's type library entry, so browsers built from
        /// that library do not list it, though it stays callable. Each hidden member takes its
        /// string by value and returns nothing, including the ones whose names begin with __get.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60020014)]
        void __getwindowcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020015), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void __setwindowcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020016)]
        void __getwindowtextcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020017)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void __setwindowtextcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
        [DispId(0x60020018), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        void __getpanelcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020019)]
        void __setpanelcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
        [DispId(0x6002001a), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        void __getpaneltextcolor([MarshalAs(UnmanagedType.BStr)] string pVal);
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002001b)]
        void __setpaneltextcolor([MarshalAs(UnmanagedType.BStr)] string newVal);
    }

    public interface ISkinButton
    {
        /// <summary>
        /// Each setter takes its value by ref, so the argument must be a variable: a property or a
        /// method result will not compile. The [In] attribute keeps the marshaler from copying the
        /// value back to the caller after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinButtonState GetNormal();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetNormal([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinButtonState GetPressed();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetPressed([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinButtonState GetDefault();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetDefault([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinButtonState GetFocused();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetFocused([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinButtonState GetHighlighted();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetHighlighted([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinButtonState GetDisabled();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetDisabled([In] ref SkinButtonState newVal);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetCaption();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetCaption([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        /// <summary>
        /// Through a reference typed ISkinButton, GetType() binds to this member and returns
        /// SkinButtonType, because it hides object.GetType. Through a reference typed object, the
        /// same call still returns System.Type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinButtonType GetType();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetType([In] SkinButtonType newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinLogFont GetFont();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetFont([In] ref SkinLogFont newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAlphaBlend([In] bool newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinEvent GetOnClick();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOnClick([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinEvent GetOnMouseIn();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOnMouseIn([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinEvent GetOnMouseOut();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOnMouseOut([In] ref SkinEvent newVal);
        /// <summary>
        /// Omitted sizes are compiled in as 16, so SetIcon(h) sends h, 16, 16, and SetIcon(h, 32)
        /// sends h, 32, 16.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetIcon([In] int hIcon, [In] int cx = 0x10, [In] int cy = 0x10);
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool GetIsDisabled();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetIsDisabled([In] bool newVal);
    }

    /// <summary>
    /// SkinMenuBar, SkinPopupMenu, SkinImageRect and SkinRGB are structs, so their getters return
    /// copies. Editing a copy changes nothing until the copy is passed back through the matching
    /// setter.
    /// </summary>
    public interface ISkinForm
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinFormFrame GetActiveFrame();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetActiveFrame([In] ref SkinFormFrame newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinFormFrame GetInactiveFrame();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetInactiveFrame([In] ref SkinFormFrame newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinMenuBar GetMenuBar();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetMenuBar([In] ref SkinMenuBar newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinPopupMenu GetPopupMenu();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetPopupMenu([In] ref SkinPopupMenu newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinImageRect GetBackground();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetBackground([In] ref SkinImageRect newVal);
        /// <summary>
        /// For example, var c = form.GetBackColor(); c.Red = 255; form.SetBackColor(ref c); changes
        /// the form's colour. Omitting the last call leaves the colour as it was.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinRGB GetBackColor();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetBackColor([In] ref SkinRGB newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinRect GetMargins();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetMargins([In] ref SkinRect newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinEvent GetOnActivate();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOnActivate([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinEvent GetOnDeactivate();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOnDeactivate([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinEvent GetOnMaximize();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOnMaximize([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinEvent GetOnRestore();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOnRestore([In] ref SkinEvent newVal);
        /// <summary>
        /// The menu handle has the same 32-bit int width as the window handles in ISkin, and x and
        /// y are passed as plain ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TrackPopupMenu([In] int hMenu, [In] int x, [In] int y);
    }

    public interface ISkinFrame
    {
        /// <summary>
        /// SkinImageSection is a struct, so GetFrame and GetCaptionImage hand back copies that must
        /// be sent back through SetFrame or SetCaptionImage for any edit to take effect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinImageSection GetFrame();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetFrame([In] ref SkinImageSection newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinARGB GetCaptionColor();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetCaptionColor([In] ref SkinARGB newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinImageSection GetCaptionImage();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetCaptionImage([In] ref SkinImageSection newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        SkinTextStyle GetTextStyle();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetTextStyle([In] ref SkinTextStyle newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAlphaBlend([In] bool newVal);
    }

    public interface ISkinScrollBar
    {
        /// <summary>
        /// From this interface on, each member also carries MethodCodeType.Runtime beside
        /// InternalCall. This marks the implementation as supplied by the runtime rather than as
        /// IL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinScrollBarState GetNormal();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetNormal([In] ref SkinScrollBarState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinScrollBarState GetPressed();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetPressed([In] ref SkinScrollBarState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinScrollBarState GetHighlighted();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetHighlighted([In] ref SkinScrollBarState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinScrollBarState GetDisabled();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDisabled([In] ref SkinScrollBarState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinScrollType GetType();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetType([In] SkinScrollType newVal);
        /// <summary>
        /// Min, Max, Page, Line and Position have independent setters, and nothing here ties them
        /// together. Moving a range from 0..10 to 20..30 with SetMin(20) first passes through a
        /// state where Min is 20 and Max is 10. Calling SetMax(30) first avoids that crossing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetMin();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetMin([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetMax();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetMax([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetPage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetPage([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetLine();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetLine([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetPosition([In] int newVal);
    }

    public interface ISkinStatic
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCaption();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetCaption([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinLogFont GetFont();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetFont([In] ref SkinLogFont newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinTextStyle GetTextStyle();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetTextStyle([In] ref SkinTextStyle newVal);
        /// <summary>
        /// Static controls take their background as a SkinImageSection and their colour as
        /// SkinARGB, whereas forms use SkinImageRect and SkinRGB. Values therefore cannot be copied
        /// directly between the two interfaces.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinImageSection GetBackground();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetBackground([In] ref SkinImageSection newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinARGB GetBackColor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetBackColor([In] ref SkinARGB newVal);
        /// <summary>
        /// As on ISkinButton, this hides object.GetType for references typed ISkinStatic and
        /// returns SkinStaticType instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinStaticType GetType();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetType([In] SkinStaticType newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetAlphaBlend([In] bool newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinEvent GetOnMouseDown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOnMouseDown([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinEvent GetOnMouseUp();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOnMouseUp([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinEvent GetOnMouseIn();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOnMouseIn([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinEvent GetOnMouseOut();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOnMouseOut([In] ref SkinEvent newVal);
    }

    /// <summary>
    /// Tabs reuse the button state type, so the same state value can be passed to either
    /// interface's setters. A tab, however, has no Default pair.
    /// </summary>
    public interface ISkinTab
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinButtonState GetNormal();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetNormal([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinButtonState GetPressed();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetPressed([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinButtonState GetFocused();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetFocused([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinButtonState GetHighlighted();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetHighlighted([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinButtonState GetDisabled();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDisabled([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SkinImageSection GetFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetFrame([In] ref SkinImageSection newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetAlphaBlend([In] bool newVal);
    }

    /// <summary>
    /// Skin adds no members of its own. A reference of this type gives access to both ISkin's
    /// methods and the managed events through one variable.
    /// </summary>
    [CoClass(typeof(SkinClass))]
    public interface Skin : ISkin, _ISkinEvents_Event
    {
    }

    /// <summary>
    /// Each of these interfaces only pairs one per-control interface with the class type named in
    /// CoClass and declares nothing itself.
    /// </summary>
    [CoClass(typeof(SkinButtonClass))]
    public interface SkinButton : ISkinButton
    {
    }

    [CoClass(typeof(SkinFormClass))]
    public interface SkinForm : ISkinForm
    {
    }

    [CoClass(typeof(SkinFrameClass))]
    public interface SkinFrame : ISkinFrame
    {
    }

    [CoClass(typeof(SkinScrollBarClass))]
    public interface SkinScrollBar : ISkinScrollBar
    {
    }

    [CoClass(typeof(SkinStaticClass))]
    public interface SkinStatic : ISkinStatic
    {
    }

    [CoClass(typeof(SkinTabClass))]
    public interface SkinTab : ISkinTab
    {
    }

    /// <summary>
    /// The managed events of _ISkinEvents, one for each of its methods, with the delegates that
    /// mirror them.
    /// </summary>
    [ComVisible(false)]
    public interface _ISkinEvents_Event
    {
        /// <summary>
        /// Handlers are attached with += and detached with -=. The event named SkinEvent shares its
        /// name with the SkinEvent type used by the OnClick and similar accessors, but C# keeps
        /// event and type names apart.
        /// </summary>
        event _ISkinEvents_SkinEventEventHandler SkinEvent;
        event _ISkinEvents_RenderEventHandler Render;
        event _ISkinEvents_SkinTimerEventHandler SkinTimer;
        event _ISkinEvents_ClickEventHandler Click;
        event _ISkinEvents_DblClickEventHandler DblClick;
        event _ISkinEvents_MouseDownEventHandler MouseDown;
        event _ISkinEvents_MouseUpEventHandler MouseUp;
        event _ISkinEvents_MouseInEventHandler MouseIn;
        event _ISkinEvents_MouseOutEventHandler MouseOut;
        event _ISkinEvents_MouseMoveEventHandler MouseMove;
        event _ISkinEvents_ScrollEventHandler Scroll;
        event _ISkinEvents_ScrollTrackEventHandler ScrollTrack;
    }

    /// <summary>
    /// The types below are only passed around by the members above and by _ISkinEvents; nothing
    /// here reads their members or fields.
    /// </summary>
    public interface ISkinObject
    {
    }

    public interface ISkinVisual
    {
    }

    public interface ISkinImages
    {
    }

    public interface ISkinSounds
    {
    }

    /// <summary>
    /// Unlike the Skin* records below it, SkinImage is an interface, so a variable of it holds a
    /// reference and can be null.
    /// </summary>
    public interface SkinImage
    {
    }

    /// <summary>
    /// Sequential layout keeps fields in declaration order. Pack=4 caps field alignment at 4 bytes,
    /// so any 8-byte field added later would land on a 4-byte boundary.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinImageSection
    {
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinImageRect
    {
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinLogFont
    {
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinMenuBar
    {
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinPopupMenu
    {
    }

    /// <summary>
    /// A colour like SkinARGB without the alpha byte: Blue, Green, Red in three packed bytes.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=1)]
    public struct SkinRGB
    {
        /// <summary>
        /// The fields are laid out in declaration order at byte offsets 0, 1 and 2, so pure red,
        /// with Red 255 and the others 0, sits in memory as 00 00 FF. Reordering the fields changes
        /// that byte order.
        /// </summary>
        public byte Blue;
        public byte Green;
        public byte Red;
    }

    /// <summary>
    /// The enum has no named values, so any int can be cast to it, and its default value is 0.
    /// </summary>
    public enum SkinMouse
    {
    }
}
