/*
 * Wraps a COM skinning control, identified by the CLSID below, as a Windows Forms control and
 * relays its callbacks as .NET events. AxSkin keeps the control's ISkin interface in ocx, which
 * AttachInterfaces fills. Every property and method checks that field, throws
 * InvalidActiveXStateException while it is null, and otherwise forwards the call unchanged.
 * CreateSink advises an AxSkinEventMulticaster on the control's _ISkinEvents connection point.
 * Each callback then builds one of the argument classes here and hands it to the matching internal
 * Raise method on AxSkin. That Raise method invokes whatever handlers the matching event's add
 * accessor stored, with the AxSkin itself as sender.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.ComponentModel;
using ACTIVESKINLib;

namespace AxACTIVESKINLib
{
    /// <summary>
    /// Hosts the COM control whose CLSID is given both here and as the string passed to the AxHost
    /// base constructor.
    /// </summary>
    [ClsidAttribute("{0944d16c-d0f4-4389-982a-a085595a9eb3}")]
    [DesignTimeVisible(true)]
    public class AxSkin : AxHost
    {
        /// <summary>
        /// Set only in AttachInterfaces. It stays null if GetOcx returns null, and also if the cast
        /// to ISkin fails, because that exception is swallowed.
        /// </summary>
        private ISkin ocx;

        /// <summary>
        /// Sink object created in CreateSink; it turns each control callback into a call on one of
        /// the Raise methods below.
        /// </summary>
        private AxSkinEventMulticaster eventMulticaster;

        /// <summary>
        /// Advise connection made in CreateSink and broken in DetachSink. It stays null if
        /// CreateSink failed, and DetachSink's resulting exception is then caught.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// Backing delegates for the custom events below. Each is null until a handler is added and
        /// becomes null again when the last handler is removed.
        /// </summary>
        private _ISkinEvents_SkinEventEventHandler skinEventHandler;

        private _ISkinEvents_RenderEventHandler renderHandler;

        private _ISkinEvents_SkinTimerEventHandler skinTimerHandler;

        private _ISkinEvents_ClickEventHandler clickHandler;

        private _ISkinEvents_DblClickEventHandler dblClickHandler;

        private _ISkinEvents_MouseDownEventHandler mouseDownHandler;

        private _ISkinEvents_MouseUpEventHandler mouseUpHandler;

        private _ISkinEvents_MouseInEventHandler mouseInHandler;

        private _ISkinEvents_MouseOutEventHandler mouseOutHandler;

        private _ISkinEvents_MouseMoveEventHandler mouseMoveHandler;

        private _ISkinEvents_ScrollEventHandler scrollHandler;

        private _ISkinEvents_ScrollTrackEventHandler scrollTrackHandler;

        /// <summary>
        /// Until AttachInterfaces has stored an ISkin in ocx, every property and method below
        /// throws InvalidActiveXStateException.
        /// </summary>
        public AxSkin() : base("0944d16c-d0f4-4389-982a-a085595a9eb3")
        {
        }

        /// <summary>
        /// Hidden keeps the designer from writing this value into generated code, so it is only
        /// read and written on the live control at run time. DispId(1) ties it to that dispatch
        /// number on the control.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(1)]
        public virtual bool ApplyColors
        {
            get
            {
                // A null ocx means the control has not been created or its ISkin interface could
                // not be obtained. The exception names the member and records that a property get
                // was attempted.
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ApplyColors", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ApplyColors;
            }
            set
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ApplyColors", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.ApplyColors = value;
            }
        }

        /// <summary>
        /// Colors travel as plain int values in both directions, with no conversion to or from
        /// System.Drawing.Color in this wrapper.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(2)]
        public virtual int WindowColor
        {
            get
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WindowColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.WindowColor;
            }
            set
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WindowColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.WindowColor = value;
            }
        }

        /// <summary>
        /// Same guard-then-forward pattern as WindowColor, bound to DispId 3.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(3)]
        public virtual int WindowTextColor
        {
            get
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WindowTextColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.WindowTextColor;
            }
            set
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WindowTextColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.WindowTextColor = value;
            }
        }

        /// <summary>
        /// Same pattern again, bound to DispId 4; the value is passed through as an int.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(4)]
        public virtual int PanelColor
        {
            get
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PanelColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PanelColor;
            }
            set
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PanelColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PanelColor = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(5)]
        public virtual int PanelTextColor
        {
            get
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PanelTextColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PanelTextColor;
            }
            set
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PanelTextColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PanelTextColor = value;
            }
        }

        /// <summary>
        /// Boolean setting bound to DispId 6. A set goes straight to the control, with no local
        /// copy kept here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(6)]
        public virtual bool SkinClientArea
        {
            get
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SkinClientArea", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.SkinClientArea;
            }
            set
            {
                if ((ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SkinClientArea", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.SkinClientArea = value;
            }
        }

        /// <summary>
        /// Forwards to the control's Empty. No field of this wrapper changes, so ocx and the event
        /// connection stay as they were.
        /// </summary>
        public virtual void Empty()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Empty", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Empty();
        }

        /// <summary>
        /// The path reaches the control exactly as given. This wrapper checks nothing but ocx, so
        /// any error for a bad path comes from the COM call itself.
        /// </summary>
        public virtual void LoadSkin(string skinFile)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LoadSkin", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.LoadSkin(skinFile);
        }

        public virtual void SaveSkin(string skinFile)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SaveSkin", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SaveSkin(skinFile);
        }

        /// <summary>
        /// Returns the control's own ISkinObject. Nothing is cached here, so each call goes back to
        /// the control.
        /// </summary>
        public virtual ISkinObject GetTemplates()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetTemplates", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetTemplates();
        }

        public virtual ISkinImages GetImages()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetImages", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetImages();
        }

        public virtual ISkinSounds GetSounds()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetSounds", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetSounds();
        }

        /// <summary>
        /// Window handles are typed as 32-bit int, so a caller holding an IntPtr such as
        /// Control.Handle must convert it first. IntPtr.ToInt32 throws OverflowException in a
        /// 64-bit process when the value does not fit.
        /// </summary>
        public virtual void ApplySkin(int hWndParent)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ApplySkin", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ApplySkin(hWndParent);
        }

        /// <summary>
        /// The template name and handle are forwarded unchanged. This wrapper does not check that
        /// the name exists.
        /// </summary>
        public virtual void ApplySkinByName(int hWnd, string name)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ApplySkinByName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ApplySkinByName(hWnd, name);
        }

        /// <summary>
        /// pObjTemplate is typed object and forwarded as is. Which objects the control accepts is
        /// decided by the control.
        /// </summary>
        public virtual void ApplySkinByObject(int hWnd, object pObjTemplate)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ApplySkinByObject", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.ApplySkinByObject(hWnd, pObjTemplate);
        }

        /// <summary>
        /// Equivalent to RemoveSkin(0): this parameterless form forwards hWnd 0 to the control.
        /// </summary>
        public virtual void RemoveSkin()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("RemoveSkin", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.RemoveSkin(0);
        }

        public virtual void RemoveSkin(int hWnd)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("RemoveSkin", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.RemoveSkin(hWnd);
        }

        /// <summary>
        /// Returns whatever ISkinObject the control reports for the handle, without caching it.
        /// </summary>
        public virtual ISkinObject GetSkinnedWindow(int hWnd)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetSkinnedWindow", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetSkinnedWindow(hWnd);
        }

        /// <summary>
        /// The author, description and application strings are exposed as separate get and set
        /// method pairs rather than properties, and each pair forwards one string.
        /// </summary>
        public virtual string GetAuthor()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAuthor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetAuthor();
        }

        public virtual void SetAuthor(string newVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetAuthor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetAuthor(newVal);
        }

        public virtual string GetDescription()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetDescription();
        }

        public virtual void SetDescription(string newVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetDescription(newVal);
        }

        public virtual string GetApplication()
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetApplication", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetApplication();
        }

        public virtual void SetApplication(string newVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetApplication", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetApplication(newVal);
        }

        /// <summary>
        /// Forwards the handle and animation name. Any timing the control then performs would come
        /// back through events such as SkinTimer, not through a return value here.
        /// </summary>
        public virtual void StartAnimation(int hWnd, string animationName)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("StartAnimation", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.StartAnimation(hWnd, animationName);
        }

        /// <summary>
        /// Returns void and takes pVal by value, so nothing comes back to the caller through this
        /// method. It only forwards the string to the control.
        /// </summary>
        public virtual void __getwindowcolor(string pVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__getwindowcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__getwindowcolor(pVal);
        }

        /// <summary>
        /// Forwards newVal unchanged; the same holds for the matching window text, panel and panel
        /// text methods below.
        /// </summary>
        public virtual void __setwindowcolor(string newVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__setwindowcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__setwindowcolor(newVal);
        }

        public virtual void __getwindowtextcolor(string pVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__getwindowtextcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__getwindowtextcolor(pVal);
        }

        public virtual void __setwindowtextcolor(string newVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__setwindowtextcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__setwindowtextcolor(newVal);
        }

        public virtual void __getpanelcolor(string pVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__getpanelcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__getpanelcolor(pVal);
        }

        public virtual void __setpanelcolor(string newVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__setpanelcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__setpanelcolor(newVal);
        }

        public virtual void __getpaneltextcolor(string pVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__getpaneltextcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__getpaneltextcolor(pVal);
        }

        public virtual void __setpaneltextcolor(string newVal)
        {
            if ((ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("__setpaneltextcolor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.__setpaneltextcolor(newVal);
        }

        /// <summary>
        /// Custom accessors keep handlers in skinEventHandler so RaiseOnSkinEvent can invoke them.
        /// Synchronized locks the AxSkin instance during add and remove, so concurrent
        /// subscriptions do not drop one another.
        /// </summary>
        public event _ISkinEvents_SkinEventEventHandler SkinEvent
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                skinEventHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                skinEventHandler -= value;
            }
        }

        /// <summary>
        /// Fires once for every Render callback the control makes through the multicaster.
        /// </summary>
        public event _ISkinEvents_RenderEventHandler Render
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                renderHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                renderHandler -= value;
            }
        }

        public event _ISkinEvents_SkinTimerEventHandler SkinTimer
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                skinTimerHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                skinTimerHandler -= value;
            }
        }

        /// <summary>
        /// The control's Click callback reaches only this event, never the Click event AxSkin
        /// inherits from Control. That is why handlers must subscribe here.
        /// </summary>
        public event _ISkinEvents_ClickEventHandler ClickEvent
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                clickHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                clickHandler -= value;
            }
        }

        public event _ISkinEvents_DblClickEventHandler DblClick
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                dblClickHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                dblClickHandler -= value;
            }
        }

        /// <summary>
        /// As with ClickEvent, MouseDownEvent, MouseUpEvent and MouseMoveEvent carry the control's
        /// callbacks and are separate from the mouse events inherited from Control.
        /// </summary>
        public event _ISkinEvents_MouseDownEventHandler MouseDownEvent
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                mouseDownHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                mouseDownHandler -= value;
            }
        }

        public event _ISkinEvents_MouseUpEventHandler MouseUpEvent
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                mouseUpHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                mouseUpHandler -= value;
            }
        }

        /// <summary>
        /// MouseIn and MouseOut take the control's names directly, with no Event suffix.
        /// </summary>
        public event _ISkinEvents_MouseInEventHandler MouseIn
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                mouseInHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                mouseInHandler -= value;
            }
        }

        public event _ISkinEvents_MouseOutEventHandler MouseOut
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                mouseOutHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                mouseOutHandler -= value;
            }
        }

        public event _ISkinEvents_MouseMoveEventHandler MouseMoveEvent
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                mouseMoveHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                mouseMoveHandler -= value;
            }
        }

        /// <summary>
        /// Receives the control's Scroll callback. ScrollTrack below receives ScrollTrack, and both
        /// carry a newPos value.
        /// </summary>
        public event _ISkinEvents_ScrollEventHandler Scroll
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                scrollHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                scrollHandler -= value;
            }
        }

        public event _ISkinEvents_ScrollTrackEventHandler ScrollTrack
        {
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            add
            {
                scrollTrackHandler += value;
            }
            [MethodImplAttribute(MethodImplOptions.Synchronized)]
            remove
            {
                scrollTrackHandler -= value;
            }
        }

        /// <summary>
        /// Builds the multicaster and advises it through ocx, so it relies on AttachInterfaces
        /// having set ocx already. If either step fails, the exception is swallowed and no event
        /// here ever fires, while properties and methods may still work.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                eventMulticaster = new AxSkinEventMulticaster(this);
                // The cookie holds the advise connection; DetachSink breaks it later.
                cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(_ISkinEvents));
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Breaks the advise connection so the control stops calling the multicaster. Any exception
        /// is ignored, including the one from a null cookie after a failed CreateSink.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Obtains the control's ISkin interface, which every property, method and CreateSink
        /// depend on.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                // A failed cast is caught and leaves ocx null. Later member calls then throw
                // InvalidActiveXStateException rather than InvalidCastException.
                ocx = (ISkin)(GetOcx());
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Called by AxSkinEventMulticaster for each SkinEvent callback. When no handler is
        /// attached, the callback is simply dropped.
        /// </summary>
        internal void RaiseOnSkinEvent(object sender, _ISkinEvents_SkinEventEvent e)
        {
            if ((skinEventHandler != null))
            {
                // The sender is whatever the multicaster passes, which is the AxSkin. The COM
                // object that fired the callback is in e.source.
                this.skinEventHandler(sender, e);
            }
        }

        internal void RaiseOnRender(object sender, _ISkinEvents_RenderEvent e)
        {
            if ((renderHandler != null))
            {
                this.renderHandler(sender, e);
            }
        }

        internal void RaiseOnSkinTimer(object sender, _ISkinEvents_SkinTimerEvent e)
        {
            if ((skinTimerHandler != null))
            {
                this.skinTimerHandler(sender, e);
            }
        }

        /// <summary>
        /// Raises ClickEvent only; the inherited Control.Click is not involved.
        /// </summary>
        internal void RaiseOnClickEvent(object sender, _ISkinEvents_ClickEvent e)
        {
            if ((clickHandler != null))
            {
                this.clickHandler(sender, e);
            }
        }

        internal void RaiseOnDblClick(object sender, _ISkinEvents_DblClickEvent e)
        {
            if ((dblClickHandler != null))
            {
                this.dblClickHandler(sender, e);
            }
        }

        internal void RaiseOnMouseDownEvent(object sender, _ISkinEvents_MouseDownEvent e)
        {
            if ((mouseDownHandler != null))
            {
                this.mouseDownHandler(sender, e);
            }
        }

        internal void RaiseOnMouseUpEvent(object sender, _ISkinEvents_MouseUpEvent e)
        {
            if ((mouseUpHandler != null))
            {
                this.mouseUpHandler(sender, e);
            }
        }

        internal void RaiseOnMouseIn(object sender, _ISkinEvents_MouseInEvent e)
        {
            if ((mouseInHandler != null))
            {
                this.mouseInHandler(sender, e);
            }
        }

        internal void RaiseOnMouseOut(object sender, _ISkinEvents_MouseOutEvent e)
        {
            if ((mouseOutHandler != null))
            {
                this.mouseOutHandler(sender, e);
            }
        }

        internal void RaiseOnMouseMoveEvent(object sender, _ISkinEvents_MouseMoveEvent e)
        {
            if ((mouseMoveHandler != null))
            {
                this.mouseMoveHandler(sender, e);
            }
        }

        internal void RaiseOnScroll(object sender, _ISkinEvents_ScrollEvent e)
        {
            if ((scrollHandler != null))
            {
                this.scrollHandler(sender, e);
            }
        }

        /// <summary>
        /// Last of the Raise methods; each one follows the same null check and invoke, differing
        /// only in delegate and argument type.
        /// </summary>
        internal void RaiseOnScrollTrack(object sender, _ISkinEvents_ScrollTrackEvent e)
        {
            if ((scrollTrackHandler != null))
            {
                this.scrollTrackHandler(sender, e);
            }
        }
    }

    /// <summary>
    /// Holds the SkinEvent callback's arguments in public, writable fields. A handler that changes
    /// them affects only what later handlers of the same event see, because the multicaster does
    /// not read them back.
    /// </summary>
    public class _ISkinEvents_SkinEventEvent
    {
        public ISkinObject source;

        public string eventName;

        public _ISkinEvents_SkinEventEvent(ISkinObject source, string eventName)
        {
            this.source = source;
            this.eventName = eventName;
        }
    }

    /// <summary>
    /// positionX and positionY come straight from the Render callback. screenBuffer is the
    /// control's SkinImage, stored as received.
    /// </summary>
    public class _ISkinEvents_RenderEvent
    {
        public ISkinObject source;

        public SkinImage screenBuffer;

        public int positionX;

        public int positionY;

        public _ISkinEvents_RenderEvent(ISkinObject source, SkinImage screenBuffer, int positionX, int positionY)
        {
            this.source = source;
            this.screenBuffer = screenBuffer;
            this.positionX = positionX;
            this.positionY = positionY;
        }
    }

    /// <summary>
    /// The window handle arrives as an int, like the handles AxSkin's methods take. passedTime is
    /// stored exactly as the callback gives it.
    /// </summary>
    public class _ISkinEvents_SkinTimerEvent
    {
        public ISkinObject source;

        public int sourceHWND;

        public int passedTime;

        public _ISkinEvents_SkinTimerEvent(ISkinObject source, int sourceHWND, int passedTime)
        {
            this.source = source;
            this.sourceHWND = sourceHWND;
            this.passedTime = passedTime;
        }
    }

    /// <summary>
    /// Click, DblClick, MouseIn and MouseOut carry only the source object that raised them.
    /// </summary>
    public class _ISkinEvents_ClickEvent
    {
        public ISkinObject source;

        public _ISkinEvents_ClickEvent(ISkinObject source)
        {
            this.source = source;
        }
    }

    public class _ISkinEvents_DblClickEvent
    {
        public ISkinObject source;

        public _ISkinEvents_DblClickEvent(ISkinObject source)
        {
            this.source = source;
        }
    }

    /// <summary>
    /// button is the control's SkinMouse value, not System.Windows.Forms.MouseButtons. x and y are
    /// copied unchanged from the callback.
    /// </summary>
    public class _ISkinEvents_MouseDownEvent
    {
        public ISkinObject source;

        public SkinMouse button;

        public int x;

        public int y;

        public _ISkinEvents_MouseDownEvent(ISkinObject source, SkinMouse button, int x, int y)
        {
            this.source = source;
            this.button = button;
            this.x = x;
            this.y = y;
        }
    }

    public class _ISkinEvents_MouseUpEvent
    {
        public ISkinObject source;

        public SkinMouse button;

        public int x;

        public int y;

        public _ISkinEvents_MouseUpEvent(ISkinObject source, SkinMouse button, int x, int y)
        {
            this.source = source;
            this.button = button;
            this.x = x;
            this.y = y;
        }
    }

    public class _ISkinEvents_MouseInEvent
    {
        public ISkinObject source;

        public _ISkinEvents_MouseInEvent(ISkinObject source)
        {
            this.source = source;
        }
    }

    public class _ISkinEvents_MouseOutEvent
    {
        public ISkinObject source;

        public _ISkinEvents_MouseOutEvent(ISkinObject source)
        {
            this.source = source;
        }
    }

    /// <summary>
    /// Unlike MouseDown and MouseUp, a move carries no button, only the source and its x and y.
    /// </summary>
    public class _ISkinEvents_MouseMoveEvent
    {
        public ISkinObject source;

        public int x;

        public int y;

        public _ISkinEvents_MouseMoveEvent(ISkinObject source, int x, int y)
        {
            this.source = source;
            this.x = x;
            this.y = y;
        }
    }

    /// <summary>
    /// newPos is stored as reported by the Scroll callback; ScrollTrack below uses the same shape.
    /// </summary>
    public class _ISkinEvents_ScrollEvent
    {
        public ISkinObject source;

        public int newPos;

        public _ISkinEvents_ScrollEvent(ISkinObject source, int newPos)
        {
            this.source = source;
            this.newPos = newPos;
        }
    }

    public class _ISkinEvents_ScrollTrackEvent
    {
        public ISkinObject source;

        public int newPos;

        public _ISkinEvents_ScrollTrackEvent(ISkinObject source, int newPos)
        {
            this.source = source;
            this.newPos = newPos;
        }
    }

    /// <summary>
    /// Implements _ISkinEvents so CreateSink can advise it on the control. With ClassInterface
    /// None, COM sees no class interface, only the interfaces this class implements.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxSkinEventMulticaster : _ISkinEvents
    {
        /// <summary>
        /// The AxSkin that receives every callback through its Raise methods; it is also passed as
        /// sender.
        /// </summary>
        private AxSkin parent;

        /// <summary>
        /// Created once per CreateSink call with the hosting AxSkin; it holds no other state.
        /// </summary>
        public AxSkinEventMulticaster(AxSkin parent)
        {
            this.parent = parent;
        }

        /// <summary>
        /// Each callback wraps its arguments in a new event object and passes parent, not the COM
        /// source, as sender.
        /// </summary>
        public virtual void SkinEvent(ISkinObject source, string eventName)
        {
            _ISkinEvents_SkinEventEvent e = new _ISkinEvents_SkinEventEvent(source, eventName);
            parent.RaiseOnSkinEvent(parent, e);
        }

        /// <summary>
        /// Allocates one argument object for every Render callback, even with no handler attached,
        /// because the null check happens later in RaiseOnRender.
        /// </summary>
        public virtual void Render(ISkinObject source, SkinImage screenBuffer, int positionX, int positionY)
        {
            _ISkinEvents_RenderEvent e = new _ISkinEvents_RenderEvent(source, screenBuffer, positionX, positionY);
            parent.RaiseOnRender(parent, e);
        }

        /// <summary>
        /// Forwards the timer callback's handle and elapsed value unchanged.
        /// </summary>
        public virtual void SkinTimer(ISkinObject source, int sourceHWND, int passedTime)
        {
            _ISkinEvents_SkinTimerEvent e = new _ISkinEvents_SkinTimerEvent(source, sourceHWND, passedTime);
            parent.RaiseOnSkinTimer(parent, e);
        }

        public virtual void Click(ISkinObject source)
        {
            _ISkinEvents_ClickEvent e = new _ISkinEvents_ClickEvent(source);
            parent.RaiseOnClickEvent(parent, e);
        }

        public virtual void DblClick(ISkinObject source)
        {
            _ISkinEvents_DblClickEvent e = new _ISkinEvents_DblClickEvent(source);
            parent.RaiseOnDblClick(parent, e);
        }

        /// <summary>
        /// Keeps the SkinMouse button as received; no mapping to Windows Forms mouse types happens
        /// anywhere in this path.
        /// </summary>
        public virtual void MouseDown(ISkinObject source, SkinMouse button, int x, int y)
        {
            _ISkinEvents_MouseDownEvent e = new _ISkinEvents_MouseDownEvent(source, button, x, y);
            parent.RaiseOnMouseDownEvent(parent, e);
        }

        public virtual void MouseUp(ISkinObject source, SkinMouse button, int x, int y)
        {
            _ISkinEvents_MouseUpEvent e = new _ISkinEvents_MouseUpEvent(source, button, x, y);
            parent.RaiseOnMouseUpEvent(parent, e);
        }

        public virtual void MouseIn(ISkinObject source)
        {
            _ISkinEvents_MouseInEvent e = new _ISkinEvents_MouseInEvent(source);
            parent.RaiseOnMouseIn(parent, e);
        }

        public virtual void MouseOut(ISkinObject source)
        {
            _ISkinEvents_MouseOutEvent e = new _ISkinEvents_MouseOutEvent(source);
            parent.RaiseOnMouseOut(parent, e);
        }

        /// <summary>
        /// Builds a fresh argument object for every move, in the same way as Render.
        /// </summary>
        public virtual void MouseMove(ISkinObject source, int x, int y)
        {
            _ISkinEvents_MouseMoveEvent e = new _ISkinEvents_MouseMoveEvent(source, x, y);
            parent.RaiseOnMouseMoveEvent(parent, e);
        }

        public virtual void Scroll(ISkinObject source, int newPos)
        {
            _ISkinEvents_ScrollEvent e = new _ISkinEvents_ScrollEvent(source, newPos);
            parent.RaiseOnScroll(parent, e);
        }

        /// <summary>
        /// Final relay; ScrollTrack and Scroll differ only in which AxSkin event they reach.
        /// </summary>
        public virtual void ScrollTrack(ISkinObject source, int newPos)
        {
            _ISkinEvents_ScrollTrackEvent e = new _ISkinEvents_ScrollTrackEvent(source, newPos);
            parent.RaiseOnScrollTrack(parent, e);
        }
    }

    /// <summary>
    /// Handlers for AxSkin's events; sender is the AxSkin control, e carries the control's
    /// arguments.
    /// </summary>
    public delegate void _ISkinEvents_SkinEventEventHandler(object sender, _ISkinEvents_SkinEventEvent e);

    /// <summary>
    /// Each delegate below pairs one argument class above with one event on AxSkin, in the same
    /// order as the events are declared.
    /// </summary>
    public delegate void _ISkinEvents_RenderEventHandler(object sender, _ISkinEvents_RenderEvent e);

    public delegate void _ISkinEvents_SkinTimerEventHandler(object sender, _ISkinEvents_SkinTimerEvent e);

    public delegate void _ISkinEvents_ClickEventHandler(object sender, _ISkinEvents_ClickEvent e);

    public delegate void _ISkinEvents_DblClickEventHandler(object sender, _ISkinEvents_DblClickEvent e);

    public delegate void _ISkinEvents_MouseDownEventHandler(object sender, _ISkinEvents_MouseDownEvent e);

    public delegate void _ISkinEvents_MouseUpEventHandler(object sender, _ISkinEvents_MouseUpEvent e);

    public delegate void _ISkinEvents_MouseInEventHandler(object sender, _ISkinEvents_MouseInEvent e);

    public delegate void _ISkinEvents_MouseOutEventHandler(object sender, _ISkinEvents_MouseOutEvent e);

    public delegate void _ISkinEvents_MouseMoveEventHandler(object sender, _ISkinEvents_MouseMoveEvent e);

    public delegate void _ISkinEvents_ScrollEventHandler(object sender, _ISkinEvents_ScrollEvent e);

    /// <summary>
    /// Last pairing: ScrollTrack with _ISkinEvents_ScrollTrackEvent.
    /// </summary>
    public delegate void _ISkinEvents_ScrollTrackEventHandler(object sender, _ISkinEvents_ScrollTrackEvent e);
}
