/*
 * Tests the AxSkin wrapper for the skin control. Each callback on AxSkinEventMulticaster must
 * raise the matching AxSkin event, with the wrapper as sender and the callback arguments unpacked
 * into the event args. A removed handler must stay silent. A member called while no control exists
 * must throw an exception whose text names that member.
 */
using System.Collections.Generic;
using System.Windows.Forms;
using ACTIVESKINLib;
using AxACTIVESKINLib;
using Xunit;

public class SkinTests
{
    [Fact]
    public void EachCallbackReachesItsOwnEventWithAxSkinAsSender()
    {
        var skin = new AxSkin();
        var source = new SkinPart();
        var buffer = new SkinPart();
        var seen = new List<string>();
        // Shared by every handler. It asserts the sender and source, then records a line, so one
        // list captures both order and arguments.
        void Seen(object sender, ISkinObject from, string what)
        {
            Assert.Same(skin, sender);
            Assert.Same(source, from);
            seen.Add(what);
        }
        skin.SkinEvent += (s, e) => Seen(s, e.source, "SkinEvent " + e.eventName);
        // Compares against buffer by reference. The same SkinPart instance gives "True".
        skin.Render += (s, e) => Seen(s, e.source, $"Render {e.screenBuffer == buffer} {e.positionX} {e.positionY}");
        skin.SkinTimer += (s, e) => Seen(s, e.source, $"SkinTimer {e.sourceHWND} {e.passedTime}");
        skin.ClickEvent += (s, e) => Seen(s, e.source, "Click");
        skin.DblClick += (s, e) => Seen(s, e.source, "DblClick");
        // Prints the enum as its number, so the call with (SkinMouse)1 at 5, 6 yields "MouseDown 1
        // 5 6".
        skin.MouseDownEvent += (s, e) => Seen(s, e.source, $"MouseDown {(int)e.button} {e.x} {e.y}");
        skin.MouseUpEvent += (s, e) => Seen(s, e.source, $"MouseUp {(int)e.button} {e.x} {e.y}");
        skin.MouseIn += (s, e) => Seen(s, e.source, "MouseIn");
        skin.MouseOut += (s, e) => Seen(s, e.source, "MouseOut");
        skin.MouseMoveEvent += (s, e) => Seen(s, e.source, $"MouseMove {e.x} {e.y}");
        skin.Scroll += (s, e) => Seen(s, e.source, $"Scroll {e.newPos}");
        skin.ScrollTrack += (s, e) => Seen(s, e.source, $"ScrollTrack {e.newPos}");
        var multicaster = new AxSkinEventMulticaster(skin);

        multicaster.SkinEvent(source, "opened");
        multicaster.Render(source, buffer, 1, 2);
        multicaster.SkinTimer(source, 3, 4);
        multicaster.Click(source);
        multicaster.DblClick(source);
        multicaster.MouseDown(source, (SkinMouse)1, 5, 6);
        multicaster.MouseUp(source, (SkinMouse)2, 7, 8);
        multicaster.MouseIn(source);
        multicaster.MouseOut(source);
        multicaster.MouseMove(source, 9, 10);
        multicaster.Scroll(source, 11);
        multicaster.ScrollTrack(source, 12);

        // Handlers run synchronously during each multicaster call, so the list must follow the
        // exact order of the calls above.
        Assert.Equal(new[]
        {
            "SkinEvent opened", "Render True 1 2", "SkinTimer 3 4", "Click", "DblClick", "MouseDown 1 5 6",
            "MouseUp 2 7 8", "MouseIn", "MouseOut", "MouseMove 9 10", "Scroll 11", "ScrollTrack 12",
        }, seen);
    }

    [Fact]
    public void RemovedHandlerIsNotCalled()
    {
        var skin = new AxSkin();
        var calls = 0;
        AxACTIVESKINLib._ISkinEvents_ClickEventHandler handler = (s, e) => calls++;
        skin.ClickEvent += handler;
        skin.ClickEvent -= handler;

        // The multicaster is created after the handler was removed. Nothing is left on ClickEvent,
        // and calls must stay 0.
        new AxSkinEventMulticaster(skin).Click(new SkinPart());

        Assert.Equal(0, calls);
    }

    [Fact]
    public void MemberCalledWithoutControlThrowsNamingIt()
    {
        var ex = Assert.Throws<AxHost.InvalidActiveXStateException>(() => new AxSkin().LoadSkin("blue.skn"));

        // ToString includes the exception message, which must mention the member that was called.
        Assert.Contains("LoadSkin", ex.ToString());
    }

    /// <summary>
    /// Implements both interfaces so one class serves as event source and as screen buffer.
    /// </summary>
    private class SkinPart : ISkinObject, SkinImage
    {
    }
}
