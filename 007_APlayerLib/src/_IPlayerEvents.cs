/*
 * Carries the player's events to .NET handlers. The player calls a method of _IPlayerEvents on
 * each sink it has advised. _IPlayerEvents_SinkHelper implements that interface and passes each
 * call, with its arguments unchanged, to the delegate in its slot for that event. The delegate
 * types match the callbacks one to one. _IPlayerEvents_Event gives an add/remove pair for each
 * delegate type, and the provider named in its attribute implements those pairs by advising and
 * withdrawing sinks. Each sink keeps its own cookie so that teardown can unadvise it.
 */
using System.Runtime.InteropServices;

namespace APlayerLib
{
    /// <summary>
    /// The player's event interface: the callbacks that the player makes on each advised sink.
    /// </summary>
    [Guid("8b01eaf4-89c4-418f-a6d3-4d8e0bd3bf4f")]
    public interface _IPlayerEvents
    {
        /// <summary>
        /// wParam is unsigned while lParam is signed. The AxPlayer test sends uint.MaxValue - 1 and
        /// -2 and expects both back unchanged, so this signature, its delegate and the sink method
        /// must keep the same types.
        /// </summary>
        void OnMessage(int nPlayerId, int nMessage, uint wParam, int lParam);
        void OnOpenSuccess(int nPlayerId);
        void OnOpenFailed(int nPlayerId, int nReason);
        void OnBuffer(int nPlayerId, int nPercent);
        void OnPlaying(int nPlayerId);
        void OnPlayComplete(int nPlayerId);
        void OnPlayFailed(int nPlayerId, int nReason);
        void OnNeedLicense(int nPlayerId);
        void OnDownloadCodecs(int nPlayerId, string pCodecPath, string pDescription);
        void OnDvdEvent(int nPlayerId, int nEventCode, string pEventParameter);
        void OnVideoSizeChanged(int nPlayerId);
        /// <summary>
        /// The old state comes before the new one. A move from state 1 to state 2 arrives as (id,
        /// 1, 2), which the AxPlayer test records as 1&gt;2.
        /// </summary>
        void OnStateChanged(int nPlayerId, int nOldState, int nNewState);
        void OnAskOpenChain(int nPlayerId, int nErrorCode);
        void OnSeekCompleted(int nPlayerId, int nPosition);
        void OnSourceStatusNotify(int nPlayerId, int nPosition, int nSourceId);
        /// <summary>
        /// OnDvdEvent and OnDLNAEvent have the same shape (id, code and a string parameter) but
        /// separate delegate types and slots, so a handler for one never receives the other.
        /// </summary>
        void OnDLNAEvent(int nPlayerId, int nEventCode, string pEventParameter);
    }

    /// <summary>
    /// Each delegate repeats the parameter list of the callback of the same name, because the sink
    /// helper passes its arguments straight into it. Changing one side alone breaks the build.
    /// </summary>
    public delegate void _IPlayerEvents_OnMessageEventHandler(int nPlayerId, int nMessage, uint wParam, int lParam);
    public delegate void _IPlayerEvents_OnOpenSuccessEventHandler(int nPlayerId);
    public delegate void _IPlayerEvents_OnOpenFailedEventHandler(int nPlayerId, int nReason);
    public delegate void _IPlayerEvents_OnBufferEventHandler(int nPlayerId, int nPercent);
    public delegate void _IPlayerEvents_OnPlayingEventHandler(int nPlayerId);
    public delegate void _IPlayerEvents_OnPlayCompleteEventHandler(int nPlayerId);
    public delegate void _IPlayerEvents_OnPlayFailedEventHandler(int nPlayerId, int nReason);
    public delegate void _IPlayerEvents_OnNeedLicenseEventHandler(int nPlayerId);
    public delegate void _IPlayerEvents_OnDownloadCodecsEventHandler(int nPlayerId, string pCodecPath, string pDescription);
    public delegate void _IPlayerEvents_OnDvdEventEventHandler(int nPlayerId, int nEventCode, string pEventParameter);
    public delegate void _IPlayerEvents_OnVideoSizeChangedEventHandler(int nPlayerId);
    public delegate void _IPlayerEvents_OnStateChangedEventHandler(int nPlayerId, int nOldState, int nNewState);
    public delegate void _IPlayerEvents_OnAskOpenChainEventHandler(int nPlayerId, int nErrorCode);
    public delegate void _IPlayerEvents_OnSeekCompletedEventHandler(int nPlayerId, int nPosition);
    public delegate void _IPlayerEvents_OnSourceStatusNotifyEventHandler(int nPlayerId, int nPosition, int nSourceId);
    public delegate void _IPlayerEvents_OnDLNAEventEventHandler(int nPlayerId, int nEventCode, string pEventParameter);

    /// <summary>
    /// Subscription to the player's events. The runtime hands a subscription on the player to the
    /// event provider, which advises a sink on the player's connection point for each handler.
    /// </summary>
    [ComEventInterface(typeof(_IPlayerEvents), typeof(_IPlayerEvents_EventProvider))]
    public interface _IPlayerEvents_Event
    {
        /// <summary>
        /// Handlers come in add/remove pairs, one pair per callback. In the provider test, two
        /// handlers added for OnPlaying both run, in the order they were added, and removing one
        /// leaves the other still called.
        /// </summary>
        void add_OnMessage(_IPlayerEvents_OnMessageEventHandler handler);
        void remove_OnMessage(_IPlayerEvents_OnMessageEventHandler handler);
        void add_OnOpenSuccess(_IPlayerEvents_OnOpenSuccessEventHandler handler);
        void remove_OnOpenSuccess(_IPlayerEvents_OnOpenSuccessEventHandler handler);
        void add_OnOpenFailed(_IPlayerEvents_OnOpenFailedEventHandler handler);
        void remove_OnOpenFailed(_IPlayerEvents_OnOpenFailedEventHandler handler);
        void add_OnBuffer(_IPlayerEvents_OnBufferEventHandler handler);
        void remove_OnBuffer(_IPlayerEvents_OnBufferEventHandler handler);
        void add_OnPlaying(_IPlayerEvents_OnPlayingEventHandler handler);
        void remove_OnPlaying(_IPlayerEvents_OnPlayingEventHandler handler);
        void add_OnPlayComplete(_IPlayerEvents_OnPlayCompleteEventHandler handler);
        void remove_OnPlayComplete(_IPlayerEvents_OnPlayCompleteEventHandler handler);
        void add_OnPlayFailed(_IPlayerEvents_OnPlayFailedEventHandler handler);
        void remove_OnPlayFailed(_IPlayerEvents_OnPlayFailedEventHandler handler);
        void add_OnNeedLicense(_IPlayerEvents_OnNeedLicenseEventHandler handler);
        void remove_OnNeedLicense(_IPlayerEvents_OnNeedLicenseEventHandler handler);
        void add_OnDownloadCodecs(_IPlayerEvents_OnDownloadCodecsEventHandler handler);
        void remove_OnDownloadCodecs(_IPlayerEvents_OnDownloadCodecsEventHandler handler);
        void add_OnDvdEvent(_IPlayerEvents_OnDvdEventEventHandler handler);
        void remove_OnDvdEvent(_IPlayerEvents_OnDvdEventEventHandler handler);
        void add_OnVideoSizeChanged(_IPlayerEvents_OnVideoSizeChangedEventHandler handler);
        void remove_OnVideoSizeChanged(_IPlayerEvents_OnVideoSizeChangedEventHandler handler);
        void add_OnStateChanged(_IPlayerEvents_OnStateChangedEventHandler handler);
        void remove_OnStateChanged(_IPlayerEvents_OnStateChangedEventHandler handler);
        void add_OnAskOpenChain(_IPlayerEvents_OnAskOpenChainEventHandler handler);
        void remove_OnAskOpenChain(_IPlayerEvents_OnAskOpenChainEventHandler handler);
        void add_OnSeekCompleted(_IPlayerEvents_OnSeekCompletedEventHandler handler);
        void remove_OnSeekCompleted(_IPlayerEvents_OnSeekCompletedEventHandler handler);
        void add_OnSourceStatusNotify(_IPlayerEvents_OnSourceStatusNotifyEventHandler handler);
        void remove_OnSourceStatusNotify(_IPlayerEvents_OnSourceStatusNotifyEventHandler handler);
        void add_OnDLNAEvent(_IPlayerEvents_OnDLNAEventEventHandler handler);
        void remove_OnDLNAEvent(_IPlayerEvents_OnDLNAEventEventHandler handler);
    }

    /// <summary>
    /// The sink that the event provider advises for one handler: it keeps the cookie of its
    /// connection and, in the slot of its event, the handler that each callback calls.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class _IPlayerEvents_SinkHelper : _IPlayerEvents
    {
        /// <summary>
        /// Holds the cookie that Advise returned for this sink, and Finalize hands it back to
        /// Unadvise. It must be the cookie Advise gave, because PlayerStandIn throws for a cookie
        /// it does not know.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// There is one slot per callback, matching the sixteen methods below. The slots are public
        /// fields so that code outside this class can fill the slot for the handler this sink
        /// carries.
        /// </summary>
        public _IPlayerEvents_OnMessageEventHandler m_OnMessageDelegate;
        public _IPlayerEvents_OnOpenSuccessEventHandler m_OnOpenSuccessDelegate;
        public _IPlayerEvents_OnOpenFailedEventHandler m_OnOpenFailedDelegate;
        public _IPlayerEvents_OnBufferEventHandler m_OnBufferDelegate;
        public _IPlayerEvents_OnPlayingEventHandler m_OnPlayingDelegate;
        public _IPlayerEvents_OnPlayCompleteEventHandler m_OnPlayCompleteDelegate;
        public _IPlayerEvents_OnPlayFailedEventHandler m_OnPlayFailedDelegate;
        public _IPlayerEvents_OnNeedLicenseEventHandler m_OnNeedLicenseDelegate;
        public _IPlayerEvents_OnDownloadCodecsEventHandler m_OnDownloadCodecsDelegate;
        public _IPlayerEvents_OnDvdEventEventHandler m_OnDvdEventDelegate;
        public _IPlayerEvents_OnVideoSizeChangedEventHandler m_OnVideoSizeChangedDelegate;
        public _IPlayerEvents_OnStateChangedEventHandler m_OnStateChangedDelegate;
        public _IPlayerEvents_OnAskOpenChainEventHandler m_OnAskOpenChainDelegate;
        public _IPlayerEvents_OnSeekCompletedEventHandler m_OnSeekCompletedDelegate;
        public _IPlayerEvents_OnSourceStatusNotifyEventHandler m_OnSourceStatusNotifyDelegate;
        public _IPlayerEvents_OnDLNAEventEventHandler m_OnDLNAEventDelegate;

        /// <summary>
        /// The null-conditional call turns a callback on an empty slot into a no-op. The player
        /// makes each callback on every advised sink, so in the provider test the OnStateChanged
        /// raise also reaches the two OnPlaying sinks and does nothing there.
        /// </summary>
        public void OnMessage(int nPlayerId, int nMessage, uint wParam, int lParam)
        {
            // The handler runs synchronously on the caller's thread, so an exception it throws
            // goes back to whoever made the callback.
            m_OnMessageDelegate?.Invoke(nPlayerId, nMessage, wParam, lParam);
        }

        public void OnOpenSuccess(int nPlayerId)
        {
            m_OnOpenSuccessDelegate?.Invoke(nPlayerId);
        }

        public void OnOpenFailed(int nPlayerId, int nReason)
        {
            m_OnOpenFailedDelegate?.Invoke(nPlayerId, nReason);
        }

        public void OnBuffer(int nPlayerId, int nPercent)
        {
            m_OnBufferDelegate?.Invoke(nPlayerId, nPercent);
        }

        public void OnPlaying(int nPlayerId)
        {
            // OnPlaying carries only the player id. In the provider test the player sends 4, and
            // both OnPlaying handlers receive 4.
            m_OnPlayingDelegate?.Invoke(nPlayerId);
        }

        public void OnPlayComplete(int nPlayerId)
        {
            m_OnPlayCompleteDelegate?.Invoke(nPlayerId);
        }

        public void OnPlayFailed(int nPlayerId, int nReason)
        {
            m_OnPlayFailedDelegate?.Invoke(nPlayerId, nReason);
        }

        public void OnNeedLicense(int nPlayerId)
        {
            m_OnNeedLicenseDelegate?.Invoke(nPlayerId);
        }

        public void OnDownloadCodecs(int nPlayerId, string pCodecPath, string pDescription)
        {
            m_OnDownloadCodecsDelegate?.Invoke(nPlayerId, pCodecPath, pDescription);
        }

        public void OnDvdEvent(int nPlayerId, int nEventCode, string pEventParameter)
        {
            m_OnDvdEventDelegate?.Invoke(nPlayerId, nEventCode, pEventParameter);
        }

        public void OnVideoSizeChanged(int nPlayerId)
        {
            m_OnVideoSizeChangedDelegate?.Invoke(nPlayerId);
        }

        public void OnStateChanged(int nPlayerId, int nOldState, int nNewState)
        {
            // The arguments keep their order. Swapping nOldState and nNewState here would reverse
            // every recorded transition, so 2>3 in the provider test would read 3>2.
            m_OnStateChangedDelegate?.Invoke(nPlayerId, nOldState, nNewState);
        }

        public void OnAskOpenChain(int nPlayerId, int nErrorCode)
        {
            m_OnAskOpenChainDelegate?.Invoke(nPlayerId, nErrorCode);
        }

        public void OnSeekCompleted(int nPlayerId, int nPosition)
        {
            m_OnSeekCompletedDelegate?.Invoke(nPlayerId, nPosition);
        }

        public void OnSourceStatusNotify(int nPlayerId, int nPosition, int nSourceId)
        {
            m_OnSourceStatusNotifyDelegate?.Invoke(nPlayerId, nPosition, nSourceId);
        }

        /// <summary>
        /// As in the other string-carrying callbacks, a null pEventParameter reaches the handler as
        /// it is, because nothing here checks it.
        /// </summary>
        public void OnDLNAEvent(int nPlayerId, int nEventCode, string pEventParameter)
        {
            m_OnDLNAEventDelegate?.Invoke(nPlayerId, nEventCode, pEventParameter);
        }
    }
}
