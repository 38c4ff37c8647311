/*
 * Defines plain data holders, one per player notification, and one delegate type per holder taking
 * (object sender, holder e). Each holder carries an int player id plus the values for that
 * notification. A raiser creates a holder with its constructor, which copies every argument
 * unchanged into a public field, then invokes the matching delegate, and handlers read the fields.
 * Nothing here shares state or checks inputs. No holder derives from anything but object, so none
 * can be passed where EventArgs is expected.
 */
namespace AxAPlayerLib
{
    /// <summary>
    /// wParam is unsigned while lParam is signed, so a raw value such as 0xFFFFFFFF fits wParam
    /// directly but becomes -1 when cast unchecked into lParam.
    /// </summary>
    public class _IPlayerEvents_OnMessageEvent
    {
        /// <summary>
        /// Each holder has this field and fills it from its first constructor argument, so one
        /// handler attached to several players can branch on it.
        /// </summary>
        public int nPlayerId;
        public int nMessage;
        public uint wParam;
        public int lParam;

        /// <summary>
        /// The this. prefix is required because the parameters shadow the fields of the same names;
        /// without it each line would assign a parameter to itself and leave the field at its
        /// default of 0.
        /// </summary>
        public _IPlayerEvents_OnMessageEvent(int nPlayerId, int nMessage, uint wParam, int lParam)
        {
            this.nPlayerId = nPlayerId;
            this.nMessage = nMessage;
            this.wParam = wParam;
            this.lParam = lParam;
        }
    }

    public class _IPlayerEvents_OnOpenSuccessEvent
    {
        public int nPlayerId;

        public _IPlayerEvents_OnOpenSuccessEvent(int nPlayerId)
        {
            this.nPlayerId = nPlayerId;
        }
    }
    /// <summary>
    /// nReason is stored exactly as passed, with no mapping or validation, so its meaning depends
    /// entirely on the code that raises it.
    /// </summary>
    public class _IPlayerEvents_OnOpenFailedEvent
    {
        public int nPlayerId;
        public int nReason;

        public _IPlayerEvents_OnOpenFailedEvent(int nPlayerId, int nReason)
        {
            this.nPlayerId = nPlayerId;
            this.nReason = nReason;
        }
    }
    public class _IPlayerEvents_OnBufferEvent
    {
        public int nPlayerId;
        /// <summary>
        /// Not clamped: a raiser passing 150 or -5 leaves 150 or -5 here, so handlers that draw
        /// progress should bound it themselves.
        /// </summary>
        public int nPercent;

        public _IPlayerEvents_OnBufferEvent(int nPlayerId, int nPercent)
        {
            this.nPlayerId = nPlayerId;
            this.nPercent = nPercent;
        }
    }
    public class _IPlayerEvents_OnPlayingEvent
    {
        public int nPlayerId;

        public _IPlayerEvents_OnPlayingEvent(int nPlayerId)
        {
            this.nPlayerId = nPlayerId;
        }
    }
    public class _IPlayerEvents_OnPlayCompleteEvent
    {
        public int nPlayerId;

        public _IPlayerEvents_OnPlayCompleteEvent(int nPlayerId)
        {
            this.nPlayerId = nPlayerId;
        }
    }
    public class _IPlayerEvents_OnPlayFailedEvent
    {
        public int nPlayerId;
        public int nReason;

        public _IPlayerEvents_OnPlayFailedEvent(int nPlayerId, int nReason)
        {
            this.nPlayerId = nPlayerId;
            this.nReason = nReason;
        }
    }
    public class _IPlayerEvents_OnNeedLicenseEvent
    {
        public int nPlayerId;

        public _IPlayerEvents_OnNeedLicenseEvent(int nPlayerId)
        {
            this.nPlayerId = nPlayerId;
        }
    }
    /// <summary>
    /// Both strings are stored as the references passed, null included, so a handler must not
    /// assume either is non-null.
    /// </summary>
    public class _IPlayerEvents_OnDownloadCodecsEvent
    {
        public int nPlayerId;
        public string pCodecPath;
        public string pDescription;

        public _IPlayerEvents_OnDownloadCodecsEvent(int nPlayerId, string pCodecPath, string pDescription)
        {
            this.nPlayerId = nPlayerId;
            this.pCodecPath = pCodecPath;
            this.pDescription = pDescription;
        }
    }
    /// <summary>
    /// Has the same three fields as the DLNA holder below, but the two types are unrelated, so a
    /// handler written for one delegate cannot be attached to the other.
    /// </summary>
    public class _IPlayerEvents_OnDvdEventEvent
    {
        public int nPlayerId;
        public int nEventCode;
        public string pEventParameter;

        public _IPlayerEvents_OnDvdEventEvent(int nPlayerId, int nEventCode, string pEventParameter)
        {
            this.nPlayerId = nPlayerId;
            this.nEventCode = nEventCode;
            this.pEventParameter = pEventParameter;
        }
    }
    public class _IPlayerEvents_OnVideoSizeChangedEvent
    {
        public int nPlayerId;

        public _IPlayerEvents_OnVideoSizeChangedEvent(int nPlayerId)
        {
            this.nPlayerId = nPlayerId;
        }
    }
    /// <summary>
    /// The constructor does not require nOldState and nNewState to differ, so a notification where
    /// both are equal passes through unchanged.
    /// </summary>
    public class _IPlayerEvents_OnStateChangedEvent
    {
        public int nPlayerId;
        public int nOldState;
        public int nNewState;

        public _IPlayerEvents_OnStateChangedEvent(int nPlayerId, int nOldState, int nNewState)
        {
            this.nPlayerId = nPlayerId;
            this.nOldState = nOldState;
            this.nNewState = nNewState;
        }
    }
    public class _IPlayerEvents_OnAskOpenChainEvent
    {
        public int nPlayerId;
        public int nErrorCode;

        public _IPlayerEvents_OnAskOpenChainEvent(int nPlayerId, int nErrorCode)
        {
            this.nPlayerId = nPlayerId;
            this.nErrorCode = nErrorCode;
        }
    }
    public class _IPlayerEvents_OnSeekCompletedEvent
    {
        public int nPlayerId;
        public int nPosition;

        public _IPlayerEvents_OnSeekCompletedEvent(int nPlayerId, int nPosition)
        {
            this.nPlayerId = nPlayerId;
            this.nPosition = nPosition;
        }
    }
    /// <summary>
    /// Both ints are plain copies, and nothing ties nSourceId to any range or list of sources.
    /// </summary>
    public class _IPlayerEvents_OnSourceStatusNotifyEvent
    {
        public int nPlayerId;
        public int nPosition;
        public int nSourceId;

        public _IPlayerEvents_OnSourceStatusNotifyEvent(int nPlayerId, int nPosition, int nSourceId)
        {
            this.nPlayerId = nPlayerId;
            this.nPosition = nPosition;
            this.nSourceId = nSourceId;
        }
    }
    public class _IPlayerEvents_OnDLNAEventEvent
    {
        public int nPlayerId;
        public int nEventCode;
        public string pEventParameter;

        public _IPlayerEvents_OnDLNAEventEvent(int nPlayerId, int nEventCode, string pEventParameter)
        {
            this.nPlayerId = nPlayerId;
            this.nEventCode = nEventCode;
            this.pEventParameter = pEventParameter;
        }
    }

    #region Handlers
    /// <summary>
    /// Each delegate accepts only its own holder type, while sender is typed object, so a handler
    /// that needs the raiser must cast it.
    /// </summary>
    public delegate void _IPlayerEvents_OnAskOpenChainEventHandler(object sender, _IPlayerEvents_OnAskOpenChainEvent e);
    public delegate void _IPlayerEvents_OnBufferEventHandler(object sender, _IPlayerEvents_OnBufferEvent e);
    public delegate void _IPlayerEvents_OnDLNAEventEventHandler(object sender, _IPlayerEvents_OnDLNAEventEvent e);
    public delegate void _IPlayerEvents_OnDownloadCodecsEventHandler(object sender, _IPlayerEvents_OnDownloadCodecsEvent e);
    public delegate void _IPlayerEvents_OnDvdEventEventHandler(object sender, _IPlayerEvents_OnDvdEventEvent e);
    public delegate void _IPlayerEvents_OnMessageEventHandler(object sender, _IPlayerEvents_OnMessageEvent e);
    public delegate void _IPlayerEvents_OnNeedLicenseEventHandler(object sender, _IPlayerEvents_OnNeedLicenseEvent e);
    public delegate void _IPlayerEvents_OnOpenFailedEventHandler(object sender, _IPlayerEvents_OnOpenFailedEvent e);
    public delegate void _IPlayerEvents_OnOpenSuccessEventHandler(object sender, _IPlayerEvents_OnOpenSuccessEvent e);
    public delegate void _IPlayerEvents_OnPlayCompleteEventHandler(object sender, _IPlayerEvents_OnPlayCompleteEvent e);
    public delegate void _IPlayerEvents_OnPlayFailedEventHandler(object sender, _IPlayerEvents_OnPlayFailedEvent e);
    public delegate void _IPlayerEvents_OnPlayingEventHandler(object sender, _IPlayerEvents_OnPlayingEvent e);
    public delegate void _IPlayerEvents_OnSeekCompletedEventHandler(object sender, _IPlayerEvents_OnSeekCompletedEvent e);
    public delegate void _IPlayerEvents_OnSourceStatusNotifyEventHandler(object sender, _IPlayerEvents_OnSourceStatusNotifyEvent e);
    public delegate void _IPlayerEvents_OnStateChangedEventHandler(object sender, _IPlayerEvents_OnStateChangedEvent e);
    public delegate void _IPlayerEvents_OnVideoSizeChangedEventHandler(object sender, _IPlayerEvents_OnVideoSizeChangedEvent e);
    #endregion
}
