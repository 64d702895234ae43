/*
 * Checks that the event multicaster raises the player's callbacks as events on the control it
 * wraps, and that changes handlers make to event-argument fields are written back into the
 * caller's ref variables. It also checks that a control with no player attached throws on player
 * members, while BackColor and Enabled still work on the base control.
 */
using System.Drawing;
using System.Windows.Forms;
using AxMSVidCtlLib;
using MSVidCtlLib;
using Xunit;

public class AxMSVidCtlTest
{
    [Fact]
    public void TheMulticasterRaisesThePlayersEventsOnTheControl()
    {
        var player = new AxMSVidCtl();
        var sink = new AxMSVidCtlEventMulticaster(player);
        string seen = "";
        // The states are cast to int so that states 0 and 2 read as "state 0>2".
        player.StateChange += (s, e) => seen += $"state {(int)e.prevState}>{(int)e.currState} ";
        player.MouseDownEvent += (s, e) => seen += $"down {e.button} {e.x},{e.y} ";
        player.ClickEvent += (s, e) => seen += $"click {s == player}";
        sink.StateChange((MSVidCtlStateList)0, (MSVidCtlStateList)2);
        sink.MouseDown(1, 0, 10, 20);
        sink.Click();
        Assert.Equal("state 0>2 down 1 10,20 click True", seen);
    }

    [Fact]
    public void HandlersChangesToRefArgumentsGoBackToThePlayer()
    {
        var player = new AxMSVidCtl();
        var sink = new AxMSVidCtlEventMulticaster(player);
        short key = 65;
        // No KeyPress handler is attached yet, so 65 must come back unchanged.
        sink.KeyPress(ref key);
        Assert.Equal(65, key);
        player.KeyPressEvent += (s, e) => e.keyAscii++;
        player.KeyDownEvent += (s, e) => e.keyCode = 0;
        player.KeyUpEvent += (s, e) => e.keyCode = 13;
        player.Error += (s, e) => { e.description += " (seen)"; e.cancelDisplay = 1; };
        sink.KeyPress(ref key);
        Assert.Equal(66, key);
        // The same key variable carries over, so each call starts from the previous result (66,
        // then 0).
        sink.KeyDown(ref key, 0);
        Assert.Equal(0, key);
        sink.KeyUp(ref key, 0);
        Assert.Equal(13, key);
        string description = "no signal";
        sbyte cancelDisplay = 0;
        // The handler appends " (seen)" to the description and sets cancelDisplay from 0 to 1.
        sink.Error(1, ref description, 0, "player", "", 0, ref cancelDisplay);
        Assert.Equal("no signal (seen)", description);
        Assert.Equal(1, cancelDisplay);
    }

    [Fact]
    public void WithoutAPlayerItsMembersThrowWhileBackColorAndEnabledUseTheBaseControl()
    {
        var player = new AxMSVidCtl();
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => player.Run());
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => player.CtlState);
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => player.MaintainAspectRatio = true);
        player.BackColor = Color.Black;
        player.Enabled = false;
        Assert.Equal(Color.Black, player.BackColor);
        Assert.False(player.Enabled);
    }
}
