// Stand-in for the APlayer control, a media-player engine delivered as an ActiveX control, which
// cannot be had here. It does what APlayerLib's event provider needs of the player: it hands out
// the connection point for _IPlayerEvents, advises and unadvises sinks by cookie, and calls the
// advised sinks' callbacks as the player does when its events happen.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices.ComTypes;
using APlayerLib;

namespace APlayerStandIn
{
    public class PlayerStandIn : IConnectionPointContainer, IConnectionPoint
    {
        private readonly SortedDictionary<int, _IPlayerEvents> sinks = new SortedDictionary<int, _IPlayerEvents>();
        private int lastCookie;

        /// <summary>
        /// Makes one callback on every advised sink, in the order they were advised.
        /// </summary>
        public void Raise(Action<_IPlayerEvents> callback)
        {
            foreach (_IPlayerEvents sink in new List<_IPlayerEvents>(sinks.Values))
            {
                callback(sink);
            }
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            if (riid != typeof(_IPlayerEvents).GUID)
            {
                throw new ArgumentException("The player has no connection point for " + riid + ".");
            }
            ppCP = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++lastCookie;
            sinks.Add(pdwCookie, (_IPlayerEvents)pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            if (!sinks.Remove(dwCookie))
            {
                throw new ArgumentException("No sink is advised with cookie " + dwCookie + ".");
            }
        }

        // The provider calls none of the members below.
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new NotSupportedException();
        }

        public void GetConnectionInterface(out Guid pIID)
        {
            throw new NotSupportedException();
        }

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
        {
            throw new NotSupportedException();
        }

        public void EnumConnections(out IEnumConnections ppEnum)
        {
            throw new NotSupportedException();
        }
    }
}
