/*
 * Checks AxPlayer from the outside. Callbacks made on its event multicaster must reach the
 * control's subscribers with the control as sender and the arguments unchanged, and unsubscribing
 * must stop delivery. Player calls made before a player is attached must throw an exception that
 * names the call.
 */
using System.Windows.Forms;
using AxAPlayerLib;
using Xunit;

public class AxPlayerTests
{
    [Fact]
    public void PlayerEventsReachTheControlsSubscribers()
    {
        using (var player = new AxPlayer())
        {
            var sink = new AxPlayerEventMulticaster(player);
            object sender = null;
            _IPlayerEvents_OnMessageEvent message = null;
            var states = "";
            var playing = 0;
            _IPlayerEvents_OnPlayingEventHandler onPlaying = (s, e) => playing++;
            player.OnMessage += (s, e) => { sender = s; message = e; };
            player.OnStateChanged += (s, e) => states += e.nOldState + ">" + e.nNewState + " ";
            player.OnPlaying += onPlaying;

            // uint.MaxValue - 1 and -2 sit at the edges of the two parameters' ranges, so a
            // signed/unsigned mix-up on the way through would change them.
            sink.OnMessage(7, 0x0201, uint.MaxValue - 1, -2);
            sink.OnStateChanged(7, 1, 2);
            sink.OnStateChanged(7, 2, 1);
            sink.OnPlaying(7);
            // After this removal the second OnPlaying must not count, which leaves playing at 1.
            player.OnPlaying -= onPlaying;
            sink.OnPlaying(7);

            Assert.Same(player, sender);
            Assert.Equal(new object[] { 7, 0x0201, uint.MaxValue - 1, -2 },
                         new object[] { message.nPlayerId, message.nMessage, message.wParam, message.lParam });
            Assert.Equal("1>2 2>1 ", states);
            Assert.Equal(1, playing);
        }
    }

    [Fact]
    public void PlayerCallsAreRefusedBeforeTheControlIsAttached()
    {
        using (var player = new AxPlayer())
        {
            var open = Assert.Throws<AxHost.InvalidActiveXStateException>(() => player.Open("movie.avi"));
            Assert.Contains("Open", open.ToString());
            var volume = Assert.Throws<AxHost.InvalidActiveXStateException>(() => player.GetVolume());
            Assert.Contains("GetVolume", volume.ToString());
        }
    }
}
