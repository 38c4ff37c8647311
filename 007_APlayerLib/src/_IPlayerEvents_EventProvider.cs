/*
 * Bridges COM connection-point events from a player object to .NET delegates. The constructor
 * keeps the source object as a connection-point container, and the first add_ call for any event
 * runs Init, which looks up the connection point for the _IPlayerEvents interface and creates the
 * helper list. Every add_ call creates its own sink helper, advises it on that one connection
 * point and records the returned cookie with the handler. The matching remove_ call finds the
 * helper by handler, unadvises its cookie and, if it was the last helper of any event kind,
 * releases the connection point so the next add_ starts over with Init. All adds and removes lock
 * on the instance, so they take turns with the shared list and connection point.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace APlayerLib
{
    [ComVisible(false)]
    internal sealed partial class _IPlayerEvents_EventProvider : APlayerLib._IPlayerEvents_Event, IDisposable
    {
        /// <summary>
        /// Source object cast in the constructor and kept for the whole lifetime, so Init can query
        /// it again after the last handler has been removed and the connection point released.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one sink helper per add_ call across all event kinds, in the order they were
        /// added. It is null until the first add_ and becomes null again when the last helper is
        /// removed.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Set together with the helper list in Init and cleared together with it on the last
        /// removal. The add_ methods test this field to decide whether to run Init, while the
        /// remove_ methods test the list instead.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Lazy setup, run under the lock by an add_ method when no connection point is held. It
        /// asks the container for the connection point whose IID is the GUID of the _IPlayerEvents
        /// type, then starts a new empty helper list in place of any earlier one.
        /// </summary>
        private void Init()
        {
        	IConnectionPoint tmpConnectionPoint = null;
			// FindConnectionPoint takes the IID by ref, so the GUID is first copied into a local
			// variable.
			Guid IID_IPlayerEvents = typeof(_IPlayerEvents).GUID;
            m_ConnectionPointContainer.FindConnectionPoint(ref IID_IPlayerEvents, out tmpConnectionPoint);
            
            m_ConnectionPoint = tmpConnectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }
        
        /// <summary>
        /// Subscribes one OnMessage handler. Each call makes a fresh sink helper and a fresh Advise
        /// on the shared connection point, so adding the same handler twice gives two connections
        /// and two list entries.
        /// </summary>
        public void add_OnMessage(_IPlayerEvents_OnMessageEventHandler handler)
        {
			// Locking on the instance keeps this from running alongside any other add_ or remove_
			// on the same provider. Init therefore cannot run twice at once, and the list is never
			// changed by two calls together.
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	// Advise comes before the helper is stored. If it throws, nothing is added to the
	        	// list, though the connection point set up by Init stays in place.
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	// Unadvise accepts only this cookie later, so it is kept on the helper next to the
	        	// handler. Only the OnMessage delegate field is set here, and that is the field
	        	// remove_OnMessage matches on.
	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnMessageDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Unsubscribes the first helper whose OnMessage delegate equals the handler, where
		/// delegates are equal when they share target and method. Nothing happens when the list is
		/// null (no add_ yet, or everything already removed) or when no helper matches. A null
		/// handler never matches, because helpers with a null field are skipped.
		/// </summary>
		public void remove_OnMessage(_IPlayerEvents_OnMessageEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		// count is read before RemoveAt, so it is the list size before this removal.
	        		// The loop breaks on the first match, so the shrunken list is never indexed
	        		// after an item is removed.
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnMessageDelegate != null) && tmp.m_OnMessageDelegate.Equals(handler))
				      	{
				         	// The helper leaves the list before Unadvise runs. If Unadvise throws,
				         	// the list no longer holds the helper and the connection point is
				         	// kept.
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	// count == 1 means the removed helper was the only one left for any
				         	// event kind. Example: with helpers for OnMessage, OnBuffer and
				         	// OnPlaying, removing OnBuffer sees count 3 and keeps the connection.
				         	// Later removals see 2 and then 1, and the second of these releases
				         	// the connection point and nulls both fields.
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	// Only one helper is removed per call, so a handler that was added
				         	// twice needs two remove_ calls.
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Same pattern as add_OnMessage, but the handler goes into the OnOpenSuccess field of a
        /// new helper, which shares the connection point and list with every other event.
        /// </summary>
        public void add_OnOpenSuccess(_IPlayerEvents_OnOpenSuccessEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnOpenSuccessDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Matches only on the OnOpenSuccess field, so the same delegate instance subscribed to
		/// another event stays subscribed there.
		/// </summary>
		public void remove_OnOpenSuccess(_IPlayerEvents_OnOpenSuccessEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnOpenSuccessDelegate != null) && tmp.m_OnOpenSuccessDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	// As in remove_OnMessage, count is the size before removal, so 1 means
				         	// the list is now empty for every event kind.
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Subscribes an OnOpenFailed handler through a new helper with its own Advise cookie.
        /// </summary>
        public void add_OnOpenFailed(_IPlayerEvents_OnOpenFailedEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnOpenFailedDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Removes at most one helper: the first whose OnOpenFailed delegate is equal to the
		/// handler. The connection point is released only when that helper was the last of any
		/// kind.
		/// </summary>
		public void remove_OnOpenFailed(_IPlayerEvents_OnOpenFailedEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnOpenFailedDelegate != null) && tmp.m_OnOpenFailedDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// If an earlier last removal released the connection point, Init queries the container
        /// kept from the constructor again before this OnBuffer helper is advised.
        /// </summary>
        public void add_OnBuffer(_IPlayerEvents_OnBufferEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnBufferDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// With no subscribed helpers the list is null, and this OnBuffer removal returns without
		/// touching the connection point.
		/// </summary>
		public void remove_OnBuffer(_IPlayerEvents_OnBufferEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnBufferDelegate != null) && tmp.m_OnBufferDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Each OnPlaying handler gets its own connection, so two handlers mean two Advise cookies
        /// on the one connection point.
        /// </summary>
        public void add_OnPlaying(_IPlayerEvents_OnPlayingEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnPlayingDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// The OnPlaying helper is found by a linear scan over helpers of all kinds in insertion
		/// order, so the cost grows with the total number of subscribed handlers.
		/// </summary>
		public void remove_OnPlaying(_IPlayerEvents_OnPlayingEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnPlayingDelegate != null) && tmp.m_OnPlayingDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Subscribes OnPlayComplete. The cookie and the handler are stored on the helper after
        /// Advise returns, and both steps happen under the lock.
        /// </summary>
        public void add_OnPlayComplete(_IPlayerEvents_OnPlayCompleteEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnPlayCompleteDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Unadvise gets the cookie that add_OnPlayComplete stored on this exact helper, so other
		/// connections, including other OnPlayComplete handlers, stay advised.
		/// </summary>
		public void remove_OnPlayComplete(_IPlayerEvents_OnPlayCompleteEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnPlayCompleteDelegate != null) && tmp.m_OnPlayCompleteDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Adds an OnPlayFailed connection and records it in the shared list next to helpers for
        /// every other event.
        /// </summary>
        public void add_OnPlayFailed(_IPlayerEvents_OnPlayFailedEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnPlayFailedDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Helpers whose OnPlayFailed field is null belong to other events and are skipped by the
		/// null check before Equals is called.
		/// </summary>
		public void remove_OnPlayFailed(_IPlayerEvents_OnPlayFailedEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnPlayFailedDelegate != null) && tmp.m_OnPlayFailedDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Subscribes OnNeedLicense in the same way: run Init if needed, create the helper, call
        /// Advise, then store the cookie and the handler.
        /// </summary>
        public void add_OnNeedLicense(_IPlayerEvents_OnNeedLicenseEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnNeedLicenseDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// When the removed OnNeedLicense helper was the last entry, the connection point is
		/// released with ReleaseComObject and both fields are set to null.
		/// </summary>
		public void remove_OnNeedLicense(_IPlayerEvents_OnNeedLicenseEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnNeedLicenseDelegate != null) && tmp.m_OnNeedLicenseDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Adds an OnDownloadCodecs helper. Adding it after a full removal reconnects through Init.
        /// </summary>
        public void add_OnDownloadCodecs(_IPlayerEvents_OnDownloadCodecsEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnDownloadCodecsDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// If no helper holds an equal OnDownloadCodecs delegate, the loop ends without a match,
		/// the list is left as it is and no Unadvise is made.
		/// </summary>
		public void remove_OnDownloadCodecs(_IPlayerEvents_OnDownloadCodecsEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnDownloadCodecsDelegate != null) && tmp.m_OnDownloadCodecsDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Subscribes OnDvdEvent through a dedicated helper whose OnDvdEvent field is the only
        /// delegate field set here.
        /// </summary>
        public void add_OnDvdEvent(_IPlayerEvents_OnDvdEventEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnDvdEventDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Removes the earliest OnDvdEvent helper with an equal delegate. Later duplicates stay
		/// until further calls remove them.
		/// </summary>
		public void remove_OnDvdEvent(_IPlayerEvents_OnDvdEventEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnDvdEventDelegate != null) && tmp.m_OnDvdEventDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Adds an OnVideoSizeChanged connection on the shared connection point and keeps its
        /// cookie for removal.
        /// </summary>
        public void add_OnVideoSizeChanged(_IPlayerEvents_OnVideoSizeChangedEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnVideoSizeChangedDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Removal for OnVideoSizeChanged. The connection point is released only if this helper was
		/// the single entry before removal.
		/// </summary>
		public void remove_OnVideoSizeChanged(_IPlayerEvents_OnVideoSizeChangedEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnVideoSizeChangedDelegate != null) && tmp.m_OnVideoSizeChangedDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Subscribes OnStateChanged. The lock covers Init, Advise and the list update together.
        /// </summary>
        public void add_OnStateChanged(_IPlayerEvents_OnStateChangedEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnStateChangedDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Matches on the OnStateChanged field, then removes the helper from the list before
		/// calling Unadvise with its cookie.
		/// </summary>
		public void remove_OnStateChanged(_IPlayerEvents_OnStateChangedEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnStateChangedDelegate != null) && tmp.m_OnStateChangedDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Adds an OnAskOpenChain helper with its own connection cookie.
        /// </summary>
        public void add_OnAskOpenChain(_IPlayerEvents_OnAskOpenChainEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnAskOpenChainDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Unsubscribes the first equal OnAskOpenChain handler, and releases the connection point
		/// when the list had exactly one helper.
		/// </summary>
		public void remove_OnAskOpenChain(_IPlayerEvents_OnAskOpenChainEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnAskOpenChainDelegate != null) && tmp.m_OnAskOpenChainDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Subscribes OnSeekCompleted. If Advise throws, no helper is recorded for this call.
        /// </summary>
        public void add_OnSeekCompleted(_IPlayerEvents_OnSeekCompletedEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnSeekCompletedDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Removal for OnSeekCompleted. A null list, or a handler that was never added, leaves
		/// everything unchanged.
		/// </summary>
		public void remove_OnSeekCompleted(_IPlayerEvents_OnSeekCompletedEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnSeekCompletedDelegate != null) && tmp.m_OnSeekCompletedDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Adds an OnSourceStatusNotify connection, storing the handler in that event's field on a
        /// new helper.
        /// </summary>
        public void add_OnSourceStatusNotify(_IPlayerEvents_OnSourceStatusNotifyEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnSourceStatusNotifyDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Finds the OnSourceStatusNotify helper by delegate equality, unadvises it and stops after
		/// the first match.
		/// </summary>
		public void remove_OnSourceStatusNotify(_IPlayerEvents_OnSourceStatusNotifyEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnSourceStatusNotifyDelegate != null) && tmp.m_OnSourceStatusNotifyDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
        /// <summary>
        /// Subscribes OnDLNAEvent in the same way as the other add_ methods, through its own helper
        /// and Advise cookie.
        /// </summary>
        public void add_OnDLNAEvent(_IPlayerEvents_OnDLNAEventEventHandler handler)
        {
			lock(this)
			{
            	if(m_ConnectionPoint == null)
            	{
            		Init();
            	}
            	
           		_IPlayerEvents_SinkHelper _sink = new _IPlayerEvents_SinkHelper();
	        	int cookie = 0;
	        	
	        	m_ConnectionPoint.Advise(_sink, out cookie);

	        	_sink.m_dwCookie = cookie;
	        	_sink.m_OnDLNAEventDelegate = handler;
	        	m_aEventSinkHelpers.Add(_sink);
			}
		}
		
		/// <summary>
		/// Removal for OnDLNAEvent. As in the other remove_ methods, the last helper of any kind
		/// releases the connection point, and the next add_ of any event sets it up again.
		/// </summary>
		public void remove_OnDLNAEvent(_IPlayerEvents_OnDLNAEventEventHandler handler)
		{
        	lock(this)
        	{
        		if(m_aEventSinkHelpers != null)
        		{
	        		int count = m_aEventSinkHelpers.Count;
				   	for (int index = 0; index < count; index++)
				   	{
				      	_IPlayerEvents_SinkHelper tmp = m_aEventSinkHelpers[index] as _IPlayerEvents_SinkHelper;
				      	
				      	if ((tmp.m_OnDLNAEventDelegate != null) && tmp.m_OnDLNAEventDelegate.Equals(handler))
				      	{
				         	m_aEventSinkHelpers.RemoveAt(index);
				         	m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
				         	
				         	if (count == 1)
				         	{
				            	Marshal.ReleaseComObject(m_ConnectionPoint);
				            	m_ConnectionPoint = null;
				            	m_aEventSinkHelpers = null;
				         	}
				         	break;
				      	}
				   	}
        		}
        	}
		}
		
		/// <summary>
		/// Only casts and stores the container, so no connection is made until the first add_ call.
		/// An object that does not support IConnectionPointContainer fails this cast with an
		/// InvalidCastException.
		/// </summary>
		public _IPlayerEvents_EventProvider(Object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}
		
        /// <summary>
        /// Calls Finalize directly, then GC.SuppressFinalize, so the runtime does not also run this
        /// instance's finalizer later.
        /// </summary>
        public void Dispose()
        {
            Finalize();
            GC.SuppressFinalize(this);
        }
        
    }
}
