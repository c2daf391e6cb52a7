/*
 * Defines the managed side of a COM skinning library. It holds fixed-layout structs and enums that
 * cross the COM boundary by value, plus three creatable wrapper classes whose extern get/set pairs
 * the runtime forwards to the native object. A caller creates SkinScrollBarClass, SkinStaticClass
 * or SkinTabClass with new, fills structs such as SkinScrollBarState or SkinTextStyle, and passes
 * them to the Set methods; Get methods return struct copies. Notifications come back through the
 * dispatch interface _ISkinEvents, which is invoked by DispId, and each delegate at the end
 * mirrors the parameter list of one of its methods.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace ACTIVESKINLib
{
    /// <summary>
    /// Sequential layout with 4-byte packing makes this four consecutive ints, 16 bytes in the
    /// order left, top, right, bottom; reordering or adding fields would no longer match the native
    /// rectangle it is marshaled to.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinRect
    {
        public int left;
        public int top;
        public int right;
        public int bottom;
    }
    /// <summary>
    /// Wrapper for the native scroll bar object: new SkinScrollBarClass() creates the COM object
    /// registered under this GUID, and ClassInterface None means no extra class interface is
    /// generated, so its members are those of ISkinScrollBar and SkinScrollBar.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport, Guid("D502D4A3-03E6-4EAE-A14E-69606CA63430"), ClassInterface(ClassInterfaceType.None)]
    public class SkinScrollBarClass : ISkinScrollBar, SkinScrollBar
    {
        /// <summary>
        /// No extern member has a managed body; the runtime forwards each call to the native
        /// object, and a failing HRESULT from it is raised as an exception in the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinScrollBarState GetNormal();
        /// <summary>
        /// The state is passed by reference and marked [In] as input to the native setter; Normal,
        /// Pressed, Highlighted and Disabled all use this pattern of returning a copy and taking
        /// the new value by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetNormal([In] ref SkinScrollBarState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinScrollBarState GetPressed();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetPressed([In] ref SkinScrollBarState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinScrollBarState GetHighlighted();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetHighlighted([In] ref SkinScrollBarState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinScrollBarState GetDisabled();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDisabled([In] ref SkinScrollBarState newVal);
        /// <summary>
        /// This GetType hides object.GetType: through a variable of this class type it returns the
        /// scroll orientation, but through an object or interface reference the ordinary
        /// System.Type call is made instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinScrollType GetType();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetType([In] SkinScrollType newVal);
        /// <summary>
        /// Min, Max, Page, Line and Position are plain ints passed through unchanged; nothing on
        /// the managed side checks that Position lies between Min and Max or that Page and Line are
        /// positive.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetMin();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetMin([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetMax();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetMax([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetPage([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetLine();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetLine([In] int newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetPosition([In] int newVal);
    }
    /// <summary>
    /// One visual state of a scroll bar, made of two arrow images, the track section and the thumb
    /// section in this fixed order; each of the four state setters on the scroll bar takes one of
    /// these.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinScrollBarState
    {
        public SkinImageRect Arrow1;
        public SkinImageRect Arrow2;
        public SkinImageSection ScrollBar;
        public SkinImageSection Thumb;
    }
    /// <summary>
    /// Given to SetType; C# does not range-check enum casts, so a value other than 0 or 1 can still
    /// be passed through to the native side.
    /// </summary>
    public enum SkinScrollType
    {
        skHorizontal = 0,
        skVertical = 1,
    }
    /// <summary>
    /// Bit values for which edges of an image section stretch: the four edge bits 1, 2, 4 and 8
    /// combine with OR, for example skStretchLeft | skStretchTop gives 5, which has no named member
    /// and prints as 5 because the enum lacks [Flags].
    /// </summary>
    public enum SkinSectionStretch
    {
        skNoStretch = 0,
        skStretchLeft = 1,
        skStretchRight = 2,
        skStretchTop = 4,
        skStretchBottom = 8,
        /// <summary>
        /// 15 is 1 | 2 | 4 | 8, all four edge bits together.
        /// </summary>
        skStretchMargins = 15,
        skStretchClient = 0x100,
        /// <summary>
        /// 0x10f is skStretchClient (0x100) OR skStretchMargins (15), so testing (value &amp;
        /// skStretchClient) != 0 separates the client bit from the edge bits.
        /// </summary>
        skStretchAll = 0x10f,
    }
    /// <summary>
    /// Two ints, cx then cy, 8 bytes with this packing.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinSize
    {
        public int cx;
        public int cy;
    }
    /// <summary>
    /// The values are 0, 1 and 3 with no member at 2, so code that indexes arrays by this enum or
    /// loops over a numeric range must not assume the values run without a gap.
    /// </summary>
    public enum SkinSpeed
    {
        skLinear = 0,
        skAccelerated = 1,
        skDecelerated = 3,
    }
    /// <summary>
    /// Wrapper for the native static element; it is created and called the same way as the scroll
    /// bar wrapper above, with state moving as struct copies in and out.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    [Guid("C406F816-318D-4F7D-81CB-BA93CA7B70D5")]
    public class SkinStaticClass : ISkinStatic, SkinStatic
    {
        /// <summary>
        /// The caption crosses as a BSTR and comes back as a new managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCaption();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetCaption([In, MarshalAs(UnmanagedType.BStr)] string newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinLogFont GetFont();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFont([In] ref SkinLogFont newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinTextStyle GetTextStyle();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetTextStyle([In] ref SkinTextStyle newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinImageSection GetBackground();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetBackground([In] ref SkinImageSection newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinARGB GetBackColor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetBackColor([In] ref SkinARGB newVal);
        /// <summary>
        /// Hides object.GetType the same way as on the scroll bar, returning a SkinStaticType when
        /// called through this class type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinStaticType GetType();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetType([In] SkinStaticType newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetAlphaBlend([In] bool newVal);
        /// <summary>
        /// The four mouse handlers are SkinEvent values read and written with the same copy-out,
        /// by-reference-in pattern as the visual properties.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinEvent GetOnMouseDown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetOnMouseDown([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinEvent GetOnMouseUp();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetOnMouseUp([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinEvent GetOnMouseIn();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetOnMouseIn([In] ref SkinEvent newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinEvent GetOnMouseOut();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetOnMouseOut([In] ref SkinEvent newVal);
    }
    /// <summary>
    /// Values are not contiguous: skStatic is 0, skDragArea is 2 and skWindowTitle is -1000, so
    /// checks on this enum should compare against members rather than numeric ranges that include
    /// them.
    /// </summary>
    public enum SkinStaticType
    {
        skStatic = 0,
        skDragArea = 2,
        skWindowTitle = -1000,
        skResizeTop = 12,
        skResizeTopLeft = 13,
        skResizeTopRight = 14,
        skResizeBottom = 15,
        skResizeBottomLeft = 0x10,
        skResizeBottomRight = 0x11,
        /// <summary>
        /// The eight resize kinds occupy exactly 10 through 17 (Left 10, Right 11, Top 12, TopLeft
        /// 13, TopRight 14, Bottom 15, BottomLeft 16, BottomRight 17), so a test of 10 &lt;= value
        /// &lt;= 17 selects all of them.
        /// </summary>
        skResizeLeft = 10,
        skResizeRight = 11,
    }
    /// <summary>
    /// Wrapper for the native tab object; it stores five SkinButtonState values (normal, pressed,
    /// focused, highlighted, disabled), a frame section and an alpha-blend switch, each through its
    /// own get/set pair.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("A506EF88-9EFC-4522-BFE1-A8E886A64D80"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class SkinTabClass : ISkinTab, SkinTab
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinButtonState GetNormal();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetNormal([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinButtonState GetPressed();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetPressed([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinButtonState GetFocused();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFocused([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinButtonState GetHighlighted();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetHighlighted([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinButtonState GetDisabled();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDisabled([In] ref SkinButtonState newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern SkinImageSection GetFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFrame([In] ref SkinImageSection newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetAlphaBlend();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetAlphaBlend([In] bool newVal);
    }
    /// <summary>
    /// Selects the effect drawn with text; SkinTextStyle.EffectColor gives its color, and its value
    /// is never read when this is skNoEffect only if the native side ignores it, so set both
    /// together.
    /// </summary>
    public enum SkinTextEffect
    {
        skNoEffect = 0,
        skShadow = 1,
        skSoftShadow = 2,
        skGlow = 3,
    }
    /// <summary>
    /// The justification members encode horizontal position in the low two bits (0 left, 1 center,
    /// 2 right) and vertical position in bits 4 and 8 (0 top, 4 center, 8 bottom); for example
    /// skJustifyBottomRight is 8 | 2 = 10.
    /// </summary>
    public enum SkinTextFlags
    {
        skJustifyTopLeft = 0,
        skJustifyTopCenter = 1,
        skJustifyTopRight = 2,
        skJustifyCenterLeft = 4,
        skJustifyCenter = 5,
        skJustifyCenterRight = 6,
        skJustifyBottomLeft = 8,
        skJustifyBottomCenter = 9,
        skJustifyBottomRight = 10,
        /// <summary>
        /// skRightToLeft and skEllipsis lie outside the justification bits and can be ORed onto
        /// one, as in skJustifyCenter | skEllipsis = 0x8005.
        /// </summary>
        skRightToLeft = 0x20000,
        skEllipsis = 0x8000,
    }
    /// <summary>
    /// Field order and 4-byte packing must match the native text style, so the four members keep
    /// the sequence effect, text color, effect color, flags.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinTextStyle
    {
        public SkinTextEffect Effect;
        /// <summary>
        /// The text color has no alpha channel, while the effect color below is an ARGB value.
        /// </summary>
        public SkinRGB TextColor;
        public SkinARGB EffectColor;
        public SkinTextFlags flags;
    }
    public enum SkinTransition
    {
        skNoTransition = 0,
        skFade = 1,
        skDissolve = 2,
        skMatrix = 3,
        skField = 4,
        skSoftSquares = 5,
        skRotator = 6,
        skTriangles = 7,
        skPlasma = 8,
        skRings = 9,
        skBarcodes = 10,
    }
    /// <summary>
    /// One transition setting: which transition to use, its direction and speed curve, and an int
    /// Time, laid out in that order.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct SkinTransitionKey
    {
        public SkinTransition Transition;
        public SkinDirection Direction;
        public SkinSpeed Speed;
        public int Time;
    }
    /// <summary>
    /// Three levels of window transparency with values 0, 1 and 2.
    /// </summary>
    public enum SkinTransparency
    {
        skTransparent = 0,
        skTranslucent = 1,
        skOpaque = 2,
    }
    /// <summary>
    /// Dispatch-only event interface: the native side calls these through IDispatch by DispId, so
    /// each DispId must stay as shown, and renaming a method does not change which call it
    /// receives.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("F3FC950C-7583-4377-BAD8-EFBEAA33273C")]
    public interface _ISkinEvents
    {
        /// <summary>
        /// DispId 2 carries a named event as a BSTR string together with the object that raised it.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SkinEvent([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In, MarshalAs(UnmanagedType.BStr)] string EventName);
        /// <summary>
        /// DispId 11 passes the image buffer being drawn to plus the x and y position for the
        /// source object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void Render([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In, MarshalAs(UnmanagedType.Interface)] SkinImage ScreenBuffer, [In] int PositionX, [In] int PositionY);
        /// <summary>
        /// DispId 13 gives the source object, its window handle as an int and an int of passed
        /// time.
        /// </summary>
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SkinTimer([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int SourceHWND, [In] int PassedTime);
        /// <summary>
        /// Click through MouseMove use the consecutive DispIds 20 to 26 (0x14 to 0x1a).
        /// </summary>
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Click([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
        [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DblClick([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
        /// <summary>
        /// MouseDown and MouseUp carry the button as a SkinMouse value together with x and y
        /// coordinates.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x16)]
        void MouseDown([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] SkinMouse Button, [In] int x, [In] int y);
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MouseUp([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] SkinMouse Button, [In] int x, [In] int y);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x18)]
        void MouseIn([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x19)]
        void MouseOut([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1a)]
        void MouseMove([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int x, [In] int y);
        /// <summary>
        /// Scroll (DispId 30) and ScrollTrack (DispId 31) each pass only the new position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(30)]
        void Scroll([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int NewPos);
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ScrollTrack([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int NewPos);
    }
    /// <summary>
    /// Each delegate mirrors one _ISkinEvents method parameter for parameter, including the
    /// marshaling attributes, so handlers attached to these events see the same arguments;
    /// ComVisible(false) hides the delegates from COM.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkinEvents_ClickEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
    [ComVisible(false)]
    public delegate void _ISkinEvents_DblClickEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
    [ComVisible(false)]
    public delegate void _ISkinEvents_MouseDownEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] SkinMouse Button, [In] int x, [In] int y);
    [ComVisible(false)]
    public delegate void _ISkinEvents_MouseInEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
    [ComVisible(false)]
    public delegate void _ISkinEvents_MouseMoveEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int x, [In] int y);
    [ComVisible(false)]
    public delegate void _ISkinEvents_MouseOutEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source);
    [ComVisible(false)]
    public delegate void _ISkinEvents_MouseUpEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] SkinMouse Button, [In] int x, [In] int y);
    [ComVisible(false)]
    public delegate void _ISkinEvents_RenderEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In, MarshalAs(UnmanagedType.Interface)] SkinImage ScreenBuffer, [In] int PositionX, [In] int PositionY);
    [ComVisible(false)]
    public delegate void _ISkinEvents_ScrollEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int NewPos);
    [ComVisible(false)]
    public delegate void _ISkinEvents_ScrollTrackEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int NewPos);
    [ComVisible(false)]
    public delegate void _ISkinEvents_SkinEventEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In, MarshalAs(UnmanagedType.BStr)] string EventName);
    [ComVisible(false)]
    public delegate void _ISkinEvents_SkinTimerEventHandler([In, MarshalAs(UnmanagedType.Interface)] ISkinObject Source, [In] int SourceHWND, [In] int PassedTime);
}
