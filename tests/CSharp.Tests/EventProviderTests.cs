/*
 * Drives the event provider against PlayerStandIn. Added handlers become advised sinks, which
 * PlayerStandIn calls in cookie order. Removing a handler withdraws its sink, and Dispose
 * withdraws the rest.
 */
using APlayerLib;
using APlayerStandIn;
using Xunit;

public class EventProviderTests
{
    [Fact]
    public void HandlersAreAdvisedCalledUnadvisedAndReleased()
    {
        var player = new PlayerStandIn();
        var provider = new _IPlayerEvents_EventProvider(player);
        var calls = "";
        _IPlayerEvents_OnPlayingEventHandler first = id => calls += "first " + id + "; ";
        _IPlayerEvents_OnPlayingEventHandler second = id => calls += "second " + id + "; ";
        provider.add_OnPlaying(first);
        provider.add_OnPlaying(second);
        provider.add_OnStateChanged((id, oldState, newState) => calls += "state " + id + " " + oldState + ">" + newState + "; ");

        player.Raise(sink => sink.OnPlaying(4));
        player.Raise(sink => sink.OnStateChanged(4, 2, 3));
        Assert.Equal("first 4; second 4; state 4 2>3; ", calls);

        calls = "";
        provider.remove_OnPlaying(first);
        player.Raise(sink => sink.OnPlaying(5));
        Assert.Equal("second 5; ", calls);

        calls = "";
        // Dispose runs Finalize, which unadvises every remaining sink, so the two raises after it
        // find no sinks and calls stays empty.
        provider.Dispose();
        player.Raise(sink => sink.OnPlaying(6));
        player.Raise(sink => sink.OnStateChanged(6, 3, 0));
        Assert.Equal("", calls);
    }
}
