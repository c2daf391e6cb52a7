/*
 * xUnit tests for the Help Center interop layer. The first test raises wrapper events through a
 * multicaster. The next two drive the event providers against a local connection point container
 * that records advised sinks by cookie. The last calls wrapper members while no control exists.
 * The ToolBar and ConnectionPoints classes below are the objects these tests pass in.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices.ComTypes;
using System.Windows.Forms;
using AxHelpCenterTypeLib;
using HelpCenterTypeLib;
using Xunit;

public class HelpCenterTests
{
    [Fact]
    public void ToolBarCommandReachesSubscribedHandlerWithWrapperAsSender()
    {
        var wrapper = new AxPCHToolBar();
        var toolBar = new ToolBar();
        var seen = new List<string>();
        AxHelpCenterTypeLib.DPCHToolBarEvents_onCommandEventHandler handler = (sender, e) =>
        {
            Assert.Same(wrapper, sender);
            Assert.Same(toolBar, e.tb);
            seen.Add(e.bstrID);
        };
        // The multicaster raises the wrapper's own event. It sets the wrapper as sender and packs
        // the toolbar and id into the event args, which the handler's assertions check.
        var multicaster = new AxPCHToolBarEventMulticaster(wrapper);

        wrapper.onCommand += handler;
        multicaster.onCommand(toolBar, "print");
        wrapper.onCommand -= handler;
        // The handler is already removed, so "home" must not appear in the list.
        multicaster.onCommand(toolBar, "home");

        Assert.Equal(new[] { "print" }, seen);
    }

    [Fact]
    public void RemovingOneToolBarHandlerUnadvisesOnlyItsOwnSink()
    {
        var container = new ConnectionPoints();
        DPCHToolBarEvents_Event provider = new DPCHToolBarEvents_EventProvider(container);
        var seen = new List<string>();
        HelpCenterTypeLib.DPCHToolBarEvents_onCommandEventHandler first = (tb, id) => seen.Add("first " + id);
        HelpCenterTypeLib.DPCHToolBarEvents_onCommandEventHandler second = (tb, id) => seen.Add("second " + id);

        // The container hands out cookies 1 and 2 for these two subscriptions. Removing first must
        // unadvise cookie 1 only, leaving one sink that calls second.
        provider.onCommand += first;
        provider.onCommand += second;
        provider.onCommand -= first;
        foreach (DPCHToolBarEvents sink in container.Sinks.Values)
        {
            sink.onCommand(null, "back");
        }

        // Checks which interface id the provider asked FindConnectionPoint for.
        Assert.Equal(new Guid("FC7D9E19-3F9E-11D3-93C0-00C04F72DAF7"), container.Requested);
        Assert.Equal(new[] { "second back" }, seen);
    }

    [Fact]
    public void RemovingCheckDoneHandlerLeavesStatusChangeSinksConnected()
    {
        var container = new ConnectionPoints();
        DPCHConnectionCheckEvents_Event provider = new DPCHConnectionCheckEvents_EventProvider(container);
        var seen = new List<string>();
        DPCHConnectionCheckEvents_onCheckDoneEventHandler done = (obj, status, hr, url, ctx) => seen.Add("done " + url);
        DPCHConnectionCheckEvents_onStatusChangeEventHandler changed = (obj, status) => seen.Add("status " + status);

        provider.onCheckDone += done;
        provider.onStatusChange += changed;
        provider.onCheckDone -= done;
        // ToList iterates a copy of the sinks, so the dictionary may change during the calls
        // without breaking the loop.
        foreach (DPCHConnectionCheckEvents sink in container.Sinks.Values.ToList())
        {
            // Every remaining sink receives both calls. Only the onStatusChange handler may
            // answer, because the onCheckDone sink was unadvised.
            sink.onCheckDone(null, tagCN_URL_STATUS.CN_URL_ALIVE, 0, "http://localhost/", null);
            sink.onStatusChange(null, tagCN_STATUS.CN_IDLE);
        }

        Assert.Equal(new Guid("FC7D9E72-3F9E-11D3-93C0-00C04F72DAF7"), container.Requested);
        Assert.Equal(new[] { "status CN_IDLE" }, seen);
    }

    [Fact]
    public void WrapperMembersThrowWhileNoControlIsAttached()
    {
        // Newly constructed wrappers have no underlying control. A method call, a property set and
        // a property get must each throw.
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => new AxPCHHelpViewerWrapper().Navigate("http://localhost/"));
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => new AxPCHToolBar().Mode = tagTB_MODE.TB_NONE);
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => new AxPCHProgressBar().Pos);
    }

    /// <summary>
    /// Only its identity matters: the first test checks it with Assert.Same. Its event drops every
    /// subscription.
    /// </summary>
    private class ToolBar : PCHToolBar
    {
        public string Definition { get; set; }

        public tagTB_MODE Mode { get; set; }

        public event HelpCenterTypeLib.DPCHToolBarEvents_onCommandEventHandler onCommand
        {
            add { }
            remove { }
        }

        public void SetState(string bstrText, bool fEnabled)
        {
        }

        public void SetVisibility(string bstrText, bool fVisible)
        {
        }
    }

    /// <summary>
    /// Stands in for the COM object's connection point container, with one connection point that
    /// keeps the advised sinks by cookie.
    /// </summary>
    private class ConnectionPoints : IConnectionPointContainer, IConnectionPoint
    {
        public readonly Dictionary<int, object> Sinks = new Dictionary<int, object>();

        public Guid Requested;

        /// <summary>
        /// Starts at 0 and is incremented before use, so cookies run 1, 2, 3 and so on.
        /// </summary>
        private int lastCookie;

        /// <summary>
        /// Returns itself for any interface id and records the id for the tests to assert on.
        /// </summary>
        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            Requested = riid;
            ppCP = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++lastCookie;
            Sinks.Add(pdwCookie, pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            // Dictionary.Remove ignores an unknown cookie, so unadvising twice does nothing.
            Sinks.Remove(dwCookie);
        }

        /// <summary>
        /// The tests never reach these members, so they only throw.
        /// </summary>
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) => throw new NotSupportedException();

        public void GetConnectionInterface(out Guid pIID) => throw new NotSupportedException();

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) => throw new NotSupportedException();

        public void EnumConnections(out IEnumConnections ppenum) => throw new NotSupportedException();
    }
}
