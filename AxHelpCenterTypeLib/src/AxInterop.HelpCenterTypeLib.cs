/*
 * Wraps three COM controls (a help viewer, a toolbar and a progress bar) as Windows Forms controls
 * built on AxHost. Each constructor passes a CLSID to AxHost, which creates the control and then
 * calls AttachInterfaces; that override casts GetOcx() to the typed interface and stores it in the
 * ocx field. Every property and method forwards to ocx, and throws InvalidActiveXStateException
 * while ocx is still null. The toolbar also receives COM events: CreateSink connects a multicaster
 * as the sink, and the multicaster turns each onCommand call into a managed onCommand event raised
 * on the toolbar wrapper.
 */
namespace AxHelpCenterTypeLib
{
    using HelpCenterTypeLib;    
    using System.Runtime.InteropServices;    
    using System.ComponentModel;
    using System.Windows.Forms;
    using System;
    
    
    /// <summary>
    /// The GUID in the ClsidAttribute is the same one the constructor passes to AxHost, so the
    /// designer and the runtime refer to the same COM class.
    /// </summary>
    [System.Windows.Forms.AxHost.ClsidAttribute("{fc7d9e06-3f9e-11d3-93c0-00c04f72daf7}")]
    [DesignTimeVisibleAttribute(true)]
    public class AxPCHHelpViewerWrapper : AxHost
    {
        /// <summary>
        /// Stays null until AttachInterfaces succeeds, and stays null if the cast fails; every
        /// member checks it for that reason.
        /// </summary>
        private IPCHHelpViewerWrapper ocx;

        public AxPCHHelpViewerWrapper() : 
                base("fc7d9e06-3f9e-11d3-93c0-00c04f72daf7")
        {
        }

        /// <summary>
        /// Read-only, and typed only as object, exactly as the control returns it. Hidden
        /// serialization stops the designer from writing a live COM value into generated code.
        /// </summary>
        [DispId(0x8100400)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual object WebBrowser
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebBrowser", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebBrowser;
            }
        }

        /// <summary>
        /// The URL string goes to the control unchanged; the wrapper does no validation or
        /// escaping.
        /// </summary>
        public virtual void Navigate(string bstrURL)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Navigate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Navigate(bstrURL);
        }

        public virtual void Print()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Print", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Print();
        }

        /// <summary>
        /// Any exception from GetOcx or the cast is swallowed here. A control that lacks the
        /// interface therefore leaves ocx null, and the error shows up later as
        /// InvalidActiveXStateException on first use.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = ((IPCHHelpViewerWrapper)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }
    }

    /// <summary>
    /// Toolbar host; unlike the other two wrappers, it also forwards a COM event into a .NET event.
    /// </summary>
    [DesignTimeVisibleAttribute(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{fc7d9e08-3f9e-11d3-93c0-00c04f72daf7}")]
    public class AxPCHToolBar : AxHost
    {
        private IPCHToolBar ocx;

        /// <summary>
        /// Receives COM callbacks and routes them back to this instance; it is created in
        /// CreateSink.
        /// </summary>
        private AxPCHToolBarEventMulticaster eventMulticaster;

        /// <summary>
        /// Connection to the control's DPCHToolBarEvents source; DetachSink needs it to unhook the
        /// sink.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// Backing delegate for onCommand; it is null when no handler is subscribed.
        /// </summary>
        private DPCHToolBarEvents_onCommandEventHandler onCommandEvent;

        public AxPCHToolBar() : 
                base("fc7d9e08-3f9e-11d3-93c0-00c04f72daf7")
        {
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x8100B00)]
        public virtual string Definition
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Definition", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Definition;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Definition", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Definition = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x8100B01)]
        public virtual tagTB_MODE Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Mode = value;
            }
        }

        /// <summary>
        /// Both accessors are synchronized on the instance, so concurrent add and remove calls
        /// cannot lose a handler. Removing a handler that was never added leaves the list
        /// unchanged, and removing the last one sets it back to null.
        /// </summary>
        public event DPCHToolBarEvents_onCommandEventHandler onCommand
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.onCommandEvent = ((DPCHToolBarEvents_onCommandEventHandler)(System.Delegate.Combine(this.onCommandEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.onCommandEvent = ((DPCHToolBarEvents_onCommandEventHandler)(System.Delegate.Remove(this.onCommandEvent, value)));
            }
        }

        /// <summary>
        /// The button is chosen by its text key; the wrapper passes the key and flag through
        /// without checking them.
        /// </summary>
        public virtual void SetState(string bstrText, bool fEnabled)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetState", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetState(bstrText, fEnabled);
        }

        public virtual void SetVisibility(string bstrText, bool fVisible)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetVisibility", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetVisibility(bstrText, fVisible);
        }

        /// <summary>
        /// The multicaster must exist before the cookie is created, since the cookie registers it
        /// with the control. If the control has no matching connection point, the exception is
        /// swallowed: cookie stays null and onCommand never fires.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                this.eventMulticaster = new AxPCHToolBarEventMulticaster(this);
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(DPCHToolBarEvents));
            }
            catch (System.Exception)
            {
            }
        }

        /// <summary>
        /// If CreateSink failed, cookie is null and Disconnect throws; the catch absorbs that, so
        /// teardown continues.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                this.cookie.Disconnect();
            }
            catch (System.Exception)
            {
            }
        }

        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = ((IPCHToolBar)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }

        /// <summary>
        /// Called only by the multicaster. The null check skips raising the event when there are no
        /// subscribers.
        /// </summary>
        internal void RaiseOnonCommand(object sender, DPCHToolBarEvents_onCommandEvent e)
        {
            if ((this.onCommandEvent != null))
            {
                this.onCommandEvent(sender, e);
            }
        }
    }

    /// <summary>
    /// Plain carrier for the two onCommand arguments, exposed as public fields rather than
    /// properties.
    /// </summary>
    public class DPCHToolBarEvents_onCommandEvent
    {
        public PCHToolBar tb;
        public string bstrID;
        public DPCHToolBarEvents_onCommandEvent(PCHToolBar tb, string bstrID)
        {
            this.tb = tb;
            this.bstrID = bstrID;
        }
    }

    /// <summary>
    /// ClassInterfaceType.None means COM sees this object only through DPCHToolBarEvents, which is
    /// the interface the connection point expects.
    /// </summary>
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    public class AxPCHToolBarEventMulticaster : DPCHToolBarEvents
    {
        private AxPCHToolBar parent;

        public AxPCHToolBarEventMulticaster(AxPCHToolBar parent)
        {
            this.parent = parent;
        }
        /// <summary>
        /// Invoked by the COM control. For example, a call with bstrID "Print" becomes args {tb,
        /// "Print"}, and handlers then receive the AxPCHToolBar wrapper as sender instead of the
        /// COM object tb.
        /// </summary>
        public virtual void onCommand(PCHToolBar tb, string bstrID)
        {
            DPCHToolBarEvents_onCommandEvent e = new DPCHToolBarEvents_onCommandEvent(tb, bstrID);
            this.parent.RaiseOnonCommand(this.parent, e);
        }
    }

    /// <summary>
    /// Progress bar host with three integer properties and no events.
    /// </summary>
    [DesignTimeVisibleAttribute(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{fc7d9e09-3f9e-11d3-93c0-00c04f72daf7}")]
    public class AxPCHProgressBar : AxHost
    {
        private IPCHProgressBar ocx;

        public AxPCHProgressBar() : 
                base("fc7d9e09-3f9e-11d3-93c0-00c04f72daf7")
        {
        }

        /// <summary>
        /// The value is forwarded unchecked; any ordering against HighLimit or clamping of Pos is
        /// up to the control.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x8100B40)]
        public virtual int LowLimit
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LowLimit", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LowLimit;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LowLimit", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LowLimit = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x8100B41)]
        public virtual int HighLimit
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HighLimit", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HighLimit;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HighLimit", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.HighLimit = value;
            }
        }

        /// <summary>
        /// Setting Pos outside LowLimit..HighLimit is not rejected here; the control decides how to
        /// treat it.
        /// </summary>
        [DispId(0x8100B42)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Pos
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Pos", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Pos;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Pos", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Pos = value;
            }
        }

        /// <summary>
        /// Same pattern as the other wrappers: a failed cast is swallowed and leaves ocx null.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = ((IPCHProgressBar)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }
    }

    /// <summary>
    /// Handler signature for AxPCHToolBar.onCommand; sender is the wrapper control that raised the
    /// event.
    /// </summary>
    public delegate void DPCHToolBarEvents_onCommandEventHandler(object sender, DPCHToolBarEvents_onCommandEvent e);
}
