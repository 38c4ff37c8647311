// Example for AxPlayer: hosts the control on a form and prints what its subscribers receive. Mono's
// AxHost can neither create the ActiveX player nor a window for it, so the form is not shown, the
// example plays the player's part on the control's event sink, and the player call it makes is
// refused because no player is attached.
using System;
using System.Windows.Forms;
using AxAPlayerLib;

static class Program
{
    [STAThread]
    static void Main()
    {
        using (var form = new Form { Text = "AxPlayer example" })
        {
            var player = new AxPlayer { Dock = DockStyle.Fill };
            form.Controls.Add(player);
            player.OnOpenSuccess += (s, e) => Console.WriteLine("OnOpenSuccess: player {0}", e.nPlayerId);
            player.OnStateChanged += (s, e) => Console.WriteLine("OnStateChanged: player {0}, state {1} to {2}", e.nPlayerId, e.nOldState, e.nNewState);
            player.OnMessage += (s, e) => Console.WriteLine("OnMessage: player {0}, message 0x{1:X4}, wParam {2}, lParam {3}", e.nPlayerId, e.nMessage, e.wParam, e.lParam);

            var sink = new AxPlayerEventMulticaster(player);
            sink.OnOpenSuccess(1);
            sink.OnStateChanged(1, 0, 3);
            sink.OnMessage(1, 0x0201, 1, -1);
            try
            {
                player.Play();
            }
            catch (AxHost.InvalidActiveXStateException refused)
            {
                Console.WriteLine("Play refused: {0}", refused);
            }
        }
    }
}
