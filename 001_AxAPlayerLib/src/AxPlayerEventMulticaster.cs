/*
 * Receives the player's event-interface callbacks and turns each into a call on the owning
 * AxPlayer control. Every callback follows one pattern: it copies its arguments, unchanged and in
 * the same order, into the matching _IPlayerEvents_...Event object. It then passes that object,
 * with the parent control as sender, to the parent's corresponding RaiseOnOn method. Because the
 * class interface is set to None, COM callers reach the object only through _IPlayerEvents. The
 * only state is the parent reference, which is assigned only in the constructor.
 */
using System.Runtime.InteropServices;
using System.Windows.Forms;
using APlayerLib;

namespace AxAPlayerLib
{
	/// <summary>
	/// Helper class to dispatch the native event interface callbacks into managed events.
	/// </summary>
	/// <internal/>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxPlayerEventMulticaster : _IPlayerEvents
	{
		/// <summary>
		/// Target of every forwarded event, and also the sender argument, so the sender is the
		/// control rather than this helper.
		/// </summary>
		private AxPlayer parent;

		/// <summary>
		/// Creates a new AxPlayerEventMulticaster for the AxPlayer control.
		/// </summary>
		public AxPlayerEventMulticaster(AxPlayer parent)
		{
			// No null check is made, so a null parent only fails with a NullReferenceException at
			// the first callback.
			this.parent = parent;
		}

		/// <summary>
		/// Every callback is virtual, so a subclass can override one to intercept or drop that
		/// event before it reaches the control; wParam keeps its unsigned type.
		/// </summary>
		public virtual void OnMessage(int nPlayerId, int nMessage, uint wParam, int lParam)
		{
			_IPlayerEvents_OnMessageEvent e = new _IPlayerEvents_OnMessageEvent(nPlayerId, nMessage, wParam, lParam);
			parent.RaiseOnOnMessage(parent, e);
		}

		public virtual void OnOpenSuccess(int nPlayerId)
		{
			_IPlayerEvents_OnOpenSuccessEvent e = new _IPlayerEvents_OnOpenSuccessEvent(nPlayerId);
			parent.RaiseOnOnOpenSuccess(parent, e);
		}

		public virtual void OnOpenFailed(int nPlayerId, int nReason)
		{
			_IPlayerEvents_OnOpenFailedEvent e = new _IPlayerEvents_OnOpenFailedEvent(nPlayerId, nReason);
			parent.RaiseOnOnOpenFailed(parent, e);
		}

		public virtual void OnBuffer(int nPlayerId, int nPercent)
		{
			_IPlayerEvents_OnBufferEvent e = new _IPlayerEvents_OnBufferEvent(nPlayerId, nPercent);
			parent.RaiseOnOnBuffer(parent, e);
		}

		public virtual void OnPlaying(int nPlayerId)
		{
			_IPlayerEvents_OnPlayingEvent e = new _IPlayerEvents_OnPlayingEvent(nPlayerId);
			parent.RaiseOnOnPlaying(parent, e);
		}

		public virtual void OnPlayComplete(int nPlayerId)
		{
			_IPlayerEvents_OnPlayCompleteEvent e = new _IPlayerEvents_OnPlayCompleteEvent(nPlayerId);
			parent.RaiseOnOnPlayComplete(parent, e);
		}

		public virtual void OnPlayFailed(int nPlayerId, int nReason)
		{
			_IPlayerEvents_OnPlayFailedEvent e = new _IPlayerEvents_OnPlayFailedEvent(nPlayerId, nReason);
			parent.RaiseOnOnPlayFailed(parent, e);
		}

		public virtual void OnNeedLicense(int nPlayerId)
		{
			_IPlayerEvents_OnNeedLicenseEvent e = new _IPlayerEvents_OnNeedLicenseEvent(nPlayerId);
			parent.RaiseOnOnNeedLicense(parent, e);
		}

		/// <summary>
		/// Both strings are forwarded as received, with no null or empty check.
		/// </summary>
		public virtual void OnDownloadCodecs(int nPlayerId, string pCodecPath, string pDescription)
		{
			_IPlayerEvents_OnDownloadCodecsEvent e = new _IPlayerEvents_OnDownloadCodecsEvent(nPlayerId, pCodecPath, pDescription);
			parent.RaiseOnOnDownloadCodecs(parent, e);
		}

		public virtual void OnDvdEvent(int nPlayerId, int nEventCode, string pEventParameter)
		{
			_IPlayerEvents_OnDvdEventEvent e = new _IPlayerEvents_OnDvdEventEvent(nPlayerId, nEventCode, pEventParameter);
			parent.RaiseOnOnDvdEvent(parent, e);
		}

		public virtual void OnVideoSizeChanged(int nPlayerId)
		{
			_IPlayerEvents_OnVideoSizeChangedEvent e = new _IPlayerEvents_OnVideoSizeChangedEvent(nPlayerId);
			parent.RaiseOnOnVideoSizeChanged(parent, e);
		}

		/// <summary>
		/// Both the old and the new state code are passed on, so the event carries the whole
		/// transition.
		/// </summary>
		public virtual void OnStateChanged(int nPlayerId, int nOldState, int nNewState)
		{
			_IPlayerEvents_OnStateChangedEvent e = new _IPlayerEvents_OnStateChangedEvent(nPlayerId, nOldState, nNewState);
			parent.RaiseOnOnStateChanged(parent, e);
		}

		public virtual void OnAskOpenChain(int nPlayerId, int nErrorCode)
		{
			_IPlayerEvents_OnAskOpenChainEvent e = new _IPlayerEvents_OnAskOpenChainEvent(nPlayerId, nErrorCode);
			parent.RaiseOnOnAskOpenChain(parent, e);
		}

		public virtual void OnSeekCompleted(int nPlayerId, int nPosition)
		{
			_IPlayerEvents_OnSeekCompletedEvent e = new _IPlayerEvents_OnSeekCompletedEvent(nPlayerId, nPosition);
			parent.RaiseOnOnSeekCompleted(parent, e);
		}

		public virtual void OnSourceStatusNotify(int nPlayerId, int nPosition, int nSourceId)
		{
			_IPlayerEvents_OnSourceStatusNotifyEvent e = new _IPlayerEvents_OnSourceStatusNotifyEvent(nPlayerId, nPosition, nSourceId);
			parent.RaiseOnOnSourceStatusNotify(parent, e);
		}

		/// <summary>
		/// Shares its argument shape with OnDvdEvent but has its own event type and raise method.
		/// </summary>
		public virtual void OnDLNAEvent(int nPlayerId, int nEventCode, string pEventParameter)
		{
			_IPlayerEvents_OnDLNAEventEvent e = new _IPlayerEvents_OnDLNAEventEvent(nPlayerId, nEventCode, pEventParameter);
			parent.RaiseOnOnDLNAEvent(parent, e);
		}
	}
}
