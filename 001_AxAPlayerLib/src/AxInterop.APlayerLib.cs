#pragma warning disable 1591

namespace AxAPlayerLib {
    
    
    /// <summary>
    ///Ax Host for control Player
    ///</summary>
    [System.Windows.Forms.AxHost.ClsidAttribute("{a9322148-c691-4b9d-91fc-b9c461dbe9dd}")]
    [System.ComponentModel.DefaultEvent("OnMessage")]
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    public class AxPlayer : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Caches the COM control object as APlayerLib.IPlayer. It is null until AttachInterfaces
        /// succeeds, and every public forwarding method tests it before calling through. If the
        /// cast in AttachInterfaces fails, it stays null, and those methods throw instead of
        /// reaching the control.
        /// </summary>
        private APlayerLib.IPlayer ocx;

        /// <summary>
        /// Sink object registered with the control's connection point in CreateSink, constructed
        /// with a reference back to this host. The field keeps it reachable for as long as the
        /// connection exists.
        /// </summary>
        private AxPlayerEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Handle for the connection made in CreateSink, used by DetachSink to disconnect. It stays
        /// null if CreateSink fails before assigning it; DetachSink's Disconnect call then throws,
        /// and its empty catch absorbs the exception.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        
        /// <summary>
        /// Backing delegate for OnMessage. Each per-event field below follows the same rules: it
        /// holds the combined invocation list for one public event, only that event's add and
        /// remove accessors change it, its RaiseOnOn method reads it, and null means no
        /// subscribers.
        /// </summary>
        private _IPlayerEvents_OnMessageEventHandler _IPlayerEvents_OnMessageEvent;
        
        private _IPlayerEvents_OnOpenSuccessEventHandler _IPlayerEvents_OnOpenSuccessEvent;
        
        private _IPlayerEvents_OnOpenFailedEventHandler _IPlayerEvents_OnOpenFailedEvent;
        
        private _IPlayerEvents_OnBufferEventHandler _IPlayerEvents_OnBufferEvent;
        
        private _IPlayerEvents_OnPlayingEventHandler _IPlayerEvents_OnPlayingEvent;
        
        private _IPlayerEvents_OnPlayCompleteEventHandler _IPlayerEvents_OnPlayCompleteEvent;
        
        private _IPlayerEvents_OnPlayFailedEventHandler _IPlayerEvents_OnPlayFailedEvent;
        
        /// <summary>
        /// Backing list for OnNeedLicense, read only by RaiseOnOnNeedLicense.
        /// </summary>
        private _IPlayerEvents_OnNeedLicenseEventHandler _IPlayerEvents_OnNeedLicenseEvent;
        
        private _IPlayerEvents_OnDownloadCodecsEventHandler _IPlayerEvents_OnDownloadCodecsEvent;
        
        private _IPlayerEvents_OnDvdEventEventHandler _IPlayerEvents_OnDvdEventEvent;
        
        private _IPlayerEvents_OnVideoSizeChangedEventHandler _IPlayerEvents_OnVideoSizeChangedEvent;
        
        private _IPlayerEvents_OnStateChangedEventHandler _IPlayerEvents_OnStateChangedEvent;
        
        private _IPlayerEvents_OnAskOpenChainEventHandler _IPlayerEvents_OnAskOpenChainEvent;
        
        private _IPlayerEvents_OnSeekCompletedEventHandler _IPlayerEvents_OnSeekCompletedEvent;
        
        private _IPlayerEvents_OnSourceStatusNotifyEventHandler _IPlayerEvents_OnSourceStatusNotifyEvent;
        
        /// <summary>
        /// Last of the per-event fields, one for each public event declared below; adding an event
        /// needs a field, an event with both accessors, and a RaiseOnOn method.
        /// </summary>
        private _IPlayerEvents_OnDLNAEventEventHandler _IPlayerEvents_OnDLNAEventEvent;
        
        /// <summary>
        /// Hands the control's class id string to AxHost, which creates the COM object later.
        /// Nothing is created here, so ocx is still null right after construction, and calling a
        /// forwarding method at that point throws InvalidActiveXStateException. Subscribing to
        /// events is allowed at once, because handlers are stored in this object's fields, not in
        /// the control.
        /// </summary>
        public AxPlayer() : 
                base("a9322148-c691-4b9d-91fc-b9c461dbe9dd") {
        }

        /// <summary>
        /// The class's DefaultEvent attribute names this event, so the Forms designer wires it when
        /// the control is double-clicked. Its explicit accessors replace field-like event storage
        /// with compare-and-swap loops; every other event repeats the same shape over its own
        /// field.
        /// </summary>
        public event _IPlayerEvents_OnMessageEventHandler OnMessage {
            // Adds a handler without taking a lock. It reads the current list, builds a new list
            // with value appended, and publishes the new list only if the field still holds the
            // list it read. Example: thread A reads list L, then thread B stores L+h2. A's
            // CompareExchange finds L+h2 instead of L and returns it. A retries by appending to
            // L+h2, so neither handler is lost.
            add {
                _IPlayerEvents_OnMessageEventHandler handler;
                _IPlayerEvents_OnMessageEventHandler prevHandler;
                // Initial snapshot; each later pass uses the value that CompareExchange reported
                // instead.
                handler = this._IPlayerEvents_OnMessageEvent;
                do {
                    prevHandler = handler;
                    // Delegate.Combine builds a new immutable delegate and leaves the field
                    // untouched. Combining with a null prevHandler yields value alone, so the
                    // first subscriber needs no special case. Combining with a null value yields
                    // prevHandler, so adding null changes nothing.
                    _IPlayerEvents_OnMessageEventHandler newHandler = ((_IPlayerEvents_OnMessageEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    // Stores newHandler only if the field still equals prevHandler, and returns
                    // the field's prior value either way. A result equal to prevHandler means this
                    // pass won and the loop ends; anything else means another thread changed the
                    // list, and the loop retries with that result.
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnMessageEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            // Removes value with the same retry loop. If value was never added, Delegate.Remove
            // returns the list unchanged, the exchange writes back the same delegate, and the loop
            // ends after one pass without error.
            remove {
                _IPlayerEvents_OnMessageEventHandler handler;
                _IPlayerEvents_OnMessageEventHandler prevHandler;
                handler = this._IPlayerEvents_OnMessageEvent;
                do {
                    prevHandler = handler;
                    // Delegate.Remove drops only the last occurrence of value, so a handler added
                    // twice must be removed twice. Removing the only remaining handler yields
                    // null, which RaiseOnOnMessage treats as having no subscribers.
                    _IPlayerEvents_OnMessageEventHandler newHandler = ((_IPlayerEvents_OnMessageEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnMessageEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// Uses OnMessage's lock-free add and remove over _IPlayerEvents_OnOpenSuccessEvent;
        /// RaiseOnOnOpenSuccess invokes the stored handlers.
        /// </summary>
        public event _IPlayerEvents_OnOpenSuccessEventHandler OnOpenSuccess {
            add {
                _IPlayerEvents_OnOpenSuccessEventHandler handler;
                _IPlayerEvents_OnOpenSuccessEventHandler prevHandler;
                handler = this._IPlayerEvents_OnOpenSuccessEvent;
                do {
                    prevHandler = handler;
                    // If the same handler is added twice, it appears twice in the list and runs
                    // twice per raise.
                    _IPlayerEvents_OnOpenSuccessEventHandler newHandler = ((_IPlayerEvents_OnOpenSuccessEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnOpenSuccessEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnOpenSuccessEventHandler handler;
                _IPlayerEvents_OnOpenSuccessEventHandler prevHandler;
                handler = this._IPlayerEvents_OnOpenSuccessEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnOpenSuccessEventHandler newHandler = ((_IPlayerEvents_OnOpenSuccessEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnOpenSuccessEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// Stores OnOpenFailed handlers in _IPlayerEvents_OnOpenFailedEvent through the same retry
        /// loops; RaiseOnOnOpenFailed invokes them.
        /// </summary>
        public event _IPlayerEvents_OnOpenFailedEventHandler OnOpenFailed {
            add {
                _IPlayerEvents_OnOpenFailedEventHandler handler;
                _IPlayerEvents_OnOpenFailedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnOpenFailedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnOpenFailedEventHandler newHandler = ((_IPlayerEvents_OnOpenFailedEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnOpenFailedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnOpenFailedEventHandler handler;
                _IPlayerEvents_OnOpenFailedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnOpenFailedEvent;
                do {
                    prevHandler = handler;
                    // If another thread adds a handler between the read and the exchange, the
                    // exchange fails and this removal retries on the newer list, so the addition
                    // survives.
                    _IPlayerEvents_OnOpenFailedEventHandler newHandler = ((_IPlayerEvents_OnOpenFailedEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnOpenFailedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// OnBuffer handlers run in the order they were added, because a combined delegate invokes
        /// its list in order.
        /// </summary>
        public event _IPlayerEvents_OnBufferEventHandler OnBuffer {
            add {
                _IPlayerEvents_OnBufferEventHandler handler;
                _IPlayerEvents_OnBufferEventHandler prevHandler;
                handler = this._IPlayerEvents_OnBufferEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnBufferEventHandler newHandler = ((_IPlayerEvents_OnBufferEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnBufferEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnBufferEventHandler handler;
                _IPlayerEvents_OnBufferEventHandler prevHandler;
                handler = this._IPlayerEvents_OnBufferEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnBufferEventHandler newHandler = ((_IPlayerEvents_OnBufferEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnBufferEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// OnPlaying uses the same accessor pattern; handlers stored here are reached only through
        /// RaiseOnOnPlaying.
        /// </summary>
        public event _IPlayerEvents_OnPlayingEventHandler OnPlaying {
            add {
                _IPlayerEvents_OnPlayingEventHandler handler;
                _IPlayerEvents_OnPlayingEventHandler prevHandler;
                handler = this._IPlayerEvents_OnPlayingEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnPlayingEventHandler newHandler = ((_IPlayerEvents_OnPlayingEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnPlayingEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnPlayingEventHandler handler;
                _IPlayerEvents_OnPlayingEventHandler prevHandler;
                handler = this._IPlayerEvents_OnPlayingEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnPlayingEventHandler newHandler = ((_IPlayerEvents_OnPlayingEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnPlayingEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// Handlers for OnPlayComplete live in _IPlayerEvents_OnPlayCompleteEvent. If one handler
        /// throws, the handlers after it in the list do not run, and the exception reaches whoever
        /// called RaiseOnOnPlayComplete.
        /// </summary>
        public event _IPlayerEvents_OnPlayCompleteEventHandler OnPlayComplete {
            add {
                _IPlayerEvents_OnPlayCompleteEventHandler handler;
                _IPlayerEvents_OnPlayCompleteEventHandler prevHandler;
                handler = this._IPlayerEvents_OnPlayCompleteEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnPlayCompleteEventHandler newHandler = ((_IPlayerEvents_OnPlayCompleteEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnPlayCompleteEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnPlayCompleteEventHandler handler;
                _IPlayerEvents_OnPlayCompleteEventHandler prevHandler;
                handler = this._IPlayerEvents_OnPlayCompleteEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnPlayCompleteEventHandler newHandler = ((_IPlayerEvents_OnPlayCompleteEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnPlayCompleteEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }

        /// <summary>
        /// OnPlayFailed follows the OnMessage accessor scheme on its own field, so contention on
        /// one event never makes another event's loop retry.
        /// </summary>
        public event _IPlayerEvents_OnPlayFailedEventHandler OnPlayFailed {
            add {
                _IPlayerEvents_OnPlayFailedEventHandler handler;
                _IPlayerEvents_OnPlayFailedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnPlayFailedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnPlayFailedEventHandler newHandler = ((_IPlayerEvents_OnPlayFailedEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnPlayFailedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnPlayFailedEventHandler handler;
                _IPlayerEvents_OnPlayFailedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnPlayFailedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnPlayFailedEventHandler newHandler = ((_IPlayerEvents_OnPlayFailedEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnPlayFailedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }

        /// <summary>
        /// Subscriptions to OnNeedLicense go to _IPlayerEvents_OnNeedLicenseEvent;
        /// RaiseOnOnNeedLicense reads that field.
        /// </summary>
        public event _IPlayerEvents_OnNeedLicenseEventHandler OnNeedLicense {
            add {
                _IPlayerEvents_OnNeedLicenseEventHandler handler;
                _IPlayerEvents_OnNeedLicenseEventHandler prevHandler;
                handler = this._IPlayerEvents_OnNeedLicenseEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnNeedLicenseEventHandler newHandler = ((_IPlayerEvents_OnNeedLicenseEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnNeedLicenseEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnNeedLicenseEventHandler handler;
                _IPlayerEvents_OnNeedLicenseEventHandler prevHandler;
                handler = this._IPlayerEvents_OnNeedLicenseEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnNeedLicenseEventHandler newHandler = ((_IPlayerEvents_OnNeedLicenseEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnNeedLicenseEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }

        /// <summary>
        /// OnDownloadCodecs uses the same compare-and-swap add and remove, backed by
        /// _IPlayerEvents_OnDownloadCodecsEvent.
        /// </summary>
        public event _IPlayerEvents_OnDownloadCodecsEventHandler OnDownloadCodecs {
            add {
                _IPlayerEvents_OnDownloadCodecsEventHandler handler;
                _IPlayerEvents_OnDownloadCodecsEventHandler prevHandler;
                handler = this._IPlayerEvents_OnDownloadCodecsEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnDownloadCodecsEventHandler newHandler = ((_IPlayerEvents_OnDownloadCodecsEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnDownloadCodecsEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnDownloadCodecsEventHandler handler;
                _IPlayerEvents_OnDownloadCodecsEventHandler prevHandler;
                handler = this._IPlayerEvents_OnDownloadCodecsEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnDownloadCodecsEventHandler newHandler = ((_IPlayerEvents_OnDownloadCodecsEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnDownloadCodecsEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }

        /// <summary>
        /// OnDvdEvent keeps its handlers in _IPlayerEvents_OnDvdEventEvent; the doubled word in the
        /// names comes from the event's own name, OnDvdEvent.
        /// </summary>
        public event _IPlayerEvents_OnDvdEventEventHandler OnDvdEvent {
            add {
                _IPlayerEvents_OnDvdEventEventHandler handler;
                _IPlayerEvents_OnDvdEventEventHandler prevHandler;
                handler = this._IPlayerEvents_OnDvdEventEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnDvdEventEventHandler newHandler = ((_IPlayerEvents_OnDvdEventEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnDvdEventEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnDvdEventEventHandler handler;
                _IPlayerEvents_OnDvdEventEventHandler prevHandler;
                handler = this._IPlayerEvents_OnDvdEventEvent;
                do {
                    prevHandler = handler;
                    // Every removal allocates a new list, or produces null when the list empties;
                    // a raise already invoking the old list still runs the removed handler for
                    // that one call.
                    _IPlayerEvents_OnDvdEventEventHandler newHandler = ((_IPlayerEvents_OnDvdEventEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnDvdEventEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }

        /// <summary>
        /// OnVideoSizeChanged handlers are stored and raised the same way, through
        /// RaiseOnOnVideoSizeChanged.
        /// </summary>
        public event _IPlayerEvents_OnVideoSizeChangedEventHandler OnVideoSizeChanged {
            add {
                _IPlayerEvents_OnVideoSizeChangedEventHandler handler;
                _IPlayerEvents_OnVideoSizeChangedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnVideoSizeChangedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnVideoSizeChangedEventHandler newHandler = ((_IPlayerEvents_OnVideoSizeChangedEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnVideoSizeChangedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnVideoSizeChangedEventHandler handler;
                _IPlayerEvents_OnVideoSizeChangedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnVideoSizeChangedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnVideoSizeChangedEventHandler newHandler = ((_IPlayerEvents_OnVideoSizeChangedEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnVideoSizeChangedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// Subscriptions to OnStateChanged are kept here in the host, not in the COM control, so
        /// they survive whether or not the control object exists yet.
        /// </summary>
        public event _IPlayerEvents_OnStateChangedEventHandler OnStateChanged {
            add {
                _IPlayerEvents_OnStateChangedEventHandler handler;
                _IPlayerEvents_OnStateChangedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnStateChangedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnStateChangedEventHandler newHandler = ((_IPlayerEvents_OnStateChangedEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnStateChangedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnStateChangedEventHandler handler;
                _IPlayerEvents_OnStateChangedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnStateChangedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnStateChangedEventHandler newHandler = ((_IPlayerEvents_OnStateChangedEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnStateChangedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// OnAskOpenChain uses the shared accessor pattern; its handlers receive whatever event
        /// object RaiseOnOnAskOpenChain is given.
        /// </summary>
        public event _IPlayerEvents_OnAskOpenChainEventHandler OnAskOpenChain {
            add {
                _IPlayerEvents_OnAskOpenChainEventHandler handler;
                _IPlayerEvents_OnAskOpenChainEventHandler prevHandler;
                handler = this._IPlayerEvents_OnAskOpenChainEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnAskOpenChainEventHandler newHandler = ((_IPlayerEvents_OnAskOpenChainEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnAskOpenChainEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnAskOpenChainEventHandler handler;
                _IPlayerEvents_OnAskOpenChainEventHandler prevHandler;
                handler = this._IPlayerEvents_OnAskOpenChainEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnAskOpenChainEventHandler newHandler = ((_IPlayerEvents_OnAskOpenChainEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnAskOpenChainEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// OnSeekCompleted stores handlers in _IPlayerEvents_OnSeekCompletedEvent with the usual
        /// retry loops.
        /// </summary>
        public event _IPlayerEvents_OnSeekCompletedEventHandler OnSeekCompleted {
            add {
                _IPlayerEvents_OnSeekCompletedEventHandler handler;
                _IPlayerEvents_OnSeekCompletedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnSeekCompletedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnSeekCompletedEventHandler newHandler = ((_IPlayerEvents_OnSeekCompletedEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnSeekCompletedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnSeekCompletedEventHandler handler;
                _IPlayerEvents_OnSeekCompletedEventHandler prevHandler;
                handler = this._IPlayerEvents_OnSeekCompletedEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnSeekCompletedEventHandler newHandler = ((_IPlayerEvents_OnSeekCompletedEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnSeekCompletedEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// OnSourceStatusNotify follows the same add and remove scheme; RaiseOnOnSourceStatusNotify
        /// reads its field.
        /// </summary>
        public event _IPlayerEvents_OnSourceStatusNotifyEventHandler OnSourceStatusNotify {
            add {
                _IPlayerEvents_OnSourceStatusNotifyEventHandler handler;
                _IPlayerEvents_OnSourceStatusNotifyEventHandler prevHandler;
                handler = this._IPlayerEvents_OnSourceStatusNotifyEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnSourceStatusNotifyEventHandler newHandler = ((_IPlayerEvents_OnSourceStatusNotifyEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnSourceStatusNotifyEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnSourceStatusNotifyEventHandler handler;
                _IPlayerEvents_OnSourceStatusNotifyEventHandler prevHandler;
                handler = this._IPlayerEvents_OnSourceStatusNotifyEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnSourceStatusNotifyEventHandler newHandler = ((_IPlayerEvents_OnSourceStatusNotifyEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnSourceStatusNotifyEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }
        
        /// <summary>
        /// OnDLNAEvent is the last event with this accessor pattern, backed by
        /// _IPlayerEvents_OnDLNAEventEvent.
        /// </summary>
        public event _IPlayerEvents_OnDLNAEventEventHandler OnDLNAEvent {
            add {
                _IPlayerEvents_OnDLNAEventEventHandler handler;
                _IPlayerEvents_OnDLNAEventEventHandler prevHandler;
                handler = this._IPlayerEvents_OnDLNAEventEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnDLNAEventEventHandler newHandler = ((_IPlayerEvents_OnDLNAEventEventHandler)(System.Delegate.Combine(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnDLNAEventEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
            remove {
                _IPlayerEvents_OnDLNAEventEventHandler handler;
                _IPlayerEvents_OnDLNAEventEventHandler prevHandler;
                handler = this._IPlayerEvents_OnDLNAEventEvent;
                do {
                    prevHandler = handler;
                    _IPlayerEvents_OnDLNAEventEventHandler newHandler = ((_IPlayerEvents_OnDLNAEventEventHandler)(System.Delegate.Remove(prevHandler, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this._IPlayerEvents_OnDLNAEventEvent, newHandler, prevHandler);
                }
                while ((handler != prevHandler));
            }
        }

        /// <summary>
        /// Returns the control's version string unchanged. Like every forwarding method below, it
        /// is virtual, so a subclass can intercept the call. It checks ocx first, so a call made
        /// before the control is attached, or after attachment failed, fails with a named exception
        /// instead of a NullReferenceException.
        /// </summary>
        public virtual string GetVersion() {
            if ((this.ocx == null)) {
                // The exception carries the member name and ActiveXInvokeKind.MethodInvoke, so its
                // message identifies which call came too early.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVersion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Nothing in this wrapper catches exceptions from the control call; any error it
            // raises propagates directly to the caller.
            string GetVersion_ret =  this.ocx.GetVersion();
            return GetVersion_ret;
        }
        
        /// <summary>
        /// Nothing is cached; every call asks the control again for the player id.
        /// </summary>
        public virtual int GetPlayerId() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPlayerId", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetPlayerId_ret =  this.ocx.GetPlayerId();
            return GetPlayerId_ret;
        }
        
        /// <summary>
        /// nPlayerId is passed through with no range or sign check in this method.
        /// </summary>
        public virtual void SetPlayerId(int nPlayerId) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPlayerId", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetPlayerId(nPlayerId);
        }
        
        /// <summary>
        /// Reports the control's current setting at the time of the call; the wrapper keeps no copy
        /// of the logo flag.
        /// </summary>
        public virtual bool GetLogoVisible() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLogoVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool GetLogoVisible_ret =  this.ocx.GetLogoVisible();
            return GetLogoVisible_ret;
        }
        
        /// <summary>
        /// Forwards the flag as given; calling it repeatedly with the same value is passed to the
        /// control each time.
        /// </summary>
        public virtual void SetLogoVisible(bool bVisible) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLogoVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetLogoVisible(bVisible);
        }
        
        /// <summary>
        /// The int comes straight from the control, and this method does not interpret or wrap it.
        /// </summary>
        public virtual int GetDefaultLogo() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDefaultLogo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetDefaultLogo_ret =  this.ocx.GetDefaultLogo();
            return GetDefaultLogo_ret;
        }
        
        /// <summary>
        /// hBitmap goes to the control as an int with no conversion. This wrapper neither keeps nor
        /// releases whatever the value refers to.
        /// </summary>
        public virtual void SetCustomLogo(int hBitmap) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCustomLogo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetCustomLogo(hBitmap);
        }
        
        /// <summary>
        /// Brightness is read from the control on each call, with no cached value in the host.
        /// </summary>
        public virtual int GetBrightness() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBrightness", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetBrightness_ret =  this.ocx.GetBrightness();
            return GetBrightness_ret;
        }
        
        /// <summary>
        /// No clamping happens here; any int, including negatives, reaches the control as is.
        /// </summary>
        public virtual void SetBrightness(int nBrightness) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetBrightness", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetBrightness(nBrightness);
        }
        
        /// <summary>
        /// Returns the control's contrast value unchanged.
        /// </summary>
        public virtual int GetContrast() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetContrast", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetContrast_ret =  this.ocx.GetContrast();
            return GetContrast_ret;
        }
        
        /// <summary>
        /// nContrast is forwarded without a range check, in the same way as SetBrightness.
        /// </summary>
        public virtual void SetContrast(int nContrast) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetContrast", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetContrast(nContrast);
        }
        
        /// <summary>
        /// Returns the control's saturation value unchanged.
        /// </summary>
        public virtual int GetSaturation() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSaturation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetSaturation_ret =  this.ocx.GetSaturation();
            return GetSaturation_ret;
        }
        
        /// <summary>
        /// Passes nSaturation through with no validation in this method.
        /// </summary>
        public virtual void SetSaturation(int nSaturation) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSaturation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetSaturation(nSaturation);
        }
        
        /// <summary>
        /// Volume is read fresh from the control on each call.
        /// </summary>
        public virtual int GetVolume() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetVolume_ret =  this.ocx.GetVolume();
            return GetVolume_ret;
        }
        
        /// <summary>
        /// nVolume reaches the control unchecked; the wrapper enforces no minimum or maximum.
        /// </summary>
        public virtual void SetVolume(int nVolume) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetVolume(nVolume);
        }
        
        /// <summary>
        /// Returns the control's balance value unchanged.
        /// </summary>
        public virtual int GetAudioBalance() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetAudioBalance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetAudioBalance_ret =  this.ocx.GetAudioBalance();
            return GetAudioBalance_ret;
        }
        
        /// <summary>
        /// nBalance is forwarded as is, and negative values are not rejected here.
        /// </summary>
        public virtual void SetAudioBalance(int nBalance) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAudioBalance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetAudioBalance(nBalance);
        }
        
        /// <summary>
        /// Reads the loudness flag from the control on each call.
        /// </summary>
        public virtual bool GetLoudEnable() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLoudEnable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool GetLoudEnable_ret =  this.ocx.GetLoudEnable();
            return GetLoudEnable_ret;
        }
        
        /// <summary>
        /// Forwards bEnable without comparing it to the current setting.
        /// </summary>
        public virtual void SetLoudEnable(bool bEnable) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLoudEnable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetLoudEnable(bEnable);
        }
        
        /// <summary>
        /// The speed travels as an int in both directions; no scaling happens in this wrapper.
        /// </summary>
        public virtual int GetPlaySpeed() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPlaySpeed", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetPlaySpeed_ret =  this.ocx.GetPlaySpeed();
            return GetPlaySpeed_ret;
        }
        
        /// <summary>
        /// Despite its name, dSpeed is declared as an int and reaches the control unchanged.
        /// </summary>
        public virtual void SetPlaySpeed(int dSpeed) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPlaySpeed", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetPlaySpeed(dSpeed);
        }
        
        /// <summary>
        /// Returns the control's pre-buffer setting as an int with no unit conversion.
        /// </summary>
        public virtual int GetPreBufferTime() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPreBufferTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetPreBufferTime_ret =  this.ocx.GetPreBufferTime();
            return GetPreBufferTime_ret;
        }
        
        /// <summary>
        /// nTime is passed through without a range check.
        /// </summary>
        public virtual void SetPreBufferTime(int nTime) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPreBufferTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetPreBufferTime(nTime);
        }
        
        /// <summary>
        /// Hands strUrl to the control and returns when that call returns; this method waits for no
        /// event. It does not check strUrl for null or empty before forwarding it.
        /// </summary>
        public virtual void Open(string strUrl) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Open", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Open(strUrl);
        }
        
        /// <summary>
        /// Forwards Close even if nothing was opened; the wrapper does not track whether a source
        /// is open.
        /// </summary>
        public virtual void Close() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Close", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Close();
        }
        
        /// <summary>
        /// Play keeps no state in the wrapper, so calling it before Open or after Close is passed
        /// to the control as is.
        /// </summary>
        public virtual void Play() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Play", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Play();
        }
        
        /// <summary>
        /// Pause is a pure forward, with no check of the current playing state in the host.
        /// </summary>
        public virtual void Pause() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Pause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Pause();
        }
        
        /// <summary>
        /// Stop is forwarded directly; no wrapper state changes, and no event is raised by this
        /// method itself.
        /// </summary>
        public virtual void Stop() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Stop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Stop();
        }
        
        /// <summary>
        /// Returns the control's duration as an int, exactly as reported.
        /// </summary>
        public virtual int GetDuration() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDuration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetDuration_ret =  this.ocx.GetDuration();
            return GetDuration_ret;
        }
        
        /// <summary>
        /// The position is read fresh on each call, so two calls can return different values while
        /// playing.
        /// </summary>
        public virtual int GetPosition() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetPosition_ret =  this.ocx.GetPosition();
            return GetPosition_ret;
        }
        
        /// <summary>
        /// nPosition is forwarded without being compared to GetDuration. The wrapper does not wait
        /// for the seek to finish before returning.
        /// </summary>
        public virtual void SetPosition(int nPosition) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetPosition(nPosition);
        }
        
        /// <summary>
        /// Returns the bit rate the control reports, unconverted.
        /// </summary>
        public virtual int GetBitRate() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBitRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetBitRate_ret =  this.ocx.GetBitRate();
            return GetBitRate_ret;
        }
        
        /// <summary>
        /// Width and height come from two separate calls; nothing here reads both in one step.
        /// </summary>
        public virtual int GetVideoWidth() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVideoWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetVideoWidth_ret =  this.ocx.GetVideoWidth();
            return GetVideoWidth_ret;
        }
        
        /// <summary>
        /// Returns the control's height value unchanged; see GetVideoWidth for its counterpart.
        /// </summary>
        public virtual int GetVideoHeight() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVideoHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int GetVideoHeight_ret =  this.ocx.GetVideoHeight();
            return GetVideoHeight_ret;
        }
        
        /// <summary>
        /// strFileName is passed unchanged; this method creates no file or folder itself and does
        /// not check the name.
        /// </summary>
        public virtual void SnapshotBitmap(string strFileName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SnapshotBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SnapshotBitmap(strFileName);
        }
        
        /// <summary>
        /// AxHost calls this to hook up event delivery. It uses ocx, so it depends on
        /// AttachInterfaces having run. Any exception, including a failure to find the connection
        /// point, is swallowed. That leaves cookie unset, and no control events reach the RaiseOnOn
        /// methods, while the forwarding methods keep working.
        /// </summary>
        protected override void CreateSink() {
            // Create the Event Binder for this control.
            try {
                // The sink is built before the cookie, because the cookie constructor needs it as
                // the object to register.
                this.eventMulticaster = new AxPlayerEventMulticaster(this);
                // Registers eventMulticaster with the connection point that ocx exposes for
                // APlayerLib._IPlayerEvents. The cookie is the only handle DetachSink has for
                // undoing this registration.
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(APlayerLib._IPlayerEvents));
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Undoes CreateSink. If cookie was never created, the call throws, and the empty catch
        /// absorbs it, so detaching never fails from this method's point of view. Neither field is
        /// cleared afterwards.
        /// </summary>
        protected override void DetachSink() {
            try {
                // Disconnecting stops further calls into eventMulticaster; handlers already added
                // to the public events remain stored.
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// AxHost calls this once the COM object exists; the object is cached here as IPlayer. If
        /// the object does not implement IPlayer, the cast throws, the exception is dropped, and
        /// ocx stays null. Every forwarding method then throws InvalidActiveXStateException, and
        /// CreateSink has no usable control object.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                // GetOcx returns the underlying COM object; the explicit cast queries it for
                // IPlayer.
                this.ocx = ((APlayerLib.IPlayer)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Invokes every OnMessage handler in subscription order, using the sender and event object
        /// supplied by the caller. With no subscribers, it does nothing. Being internal, it can be
        /// called only from code in this assembly, not by users of the control.
        /// </summary>
        internal void RaiseOnOnMessage(object sender, _IPlayerEvents_OnMessageEvent e) {
            // A null field means no handlers are attached; invoking a null delegate would throw,
            // so the call is skipped.
            if ((this._IPlayerEvents_OnMessageEvent != null)) {
                this._IPlayerEvents_OnMessageEvent(sender, e);
            }
        }
        
        /// <summary>
        /// sender is passed through exactly as received; this method does not substitute this host
        /// for it.
        /// </summary>
        internal void RaiseOnOnOpenSuccess(object sender, _IPlayerEvents_OnOpenSuccessEvent e) {
            if ((this._IPlayerEvents_OnOpenSuccessEvent != null)) {
                this._IPlayerEvents_OnOpenSuccessEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Runs the OnOpenFailed handlers, or does nothing when none are attached.
        /// </summary>
        internal void RaiseOnOnOpenFailed(object sender, _IPlayerEvents_OnOpenFailedEvent e) {
            if ((this._IPlayerEvents_OnOpenFailedEvent != null)) {
                this._IPlayerEvents_OnOpenFailedEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Exceptions from an OnBuffer handler are not caught here and propagate to whoever called
        /// this method.
        /// </summary>
        internal void RaiseOnOnBuffer(object sender, _IPlayerEvents_OnBufferEvent e) {
            if ((this._IPlayerEvents_OnBufferEvent != null)) {
                this._IPlayerEvents_OnBufferEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the OnPlaying handlers with the event object it was given, unchanged.
        /// </summary>
        internal void RaiseOnOnPlaying(object sender, _IPlayerEvents_OnPlayingEvent e) {
            if ((this._IPlayerEvents_OnPlayingEvent != null)) {
                this._IPlayerEvents_OnPlayingEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises OnPlayComplete. A handler that throws stops the handlers after it in the list.
        /// </summary>
        internal void RaiseOnOnPlayComplete(object sender, _IPlayerEvents_OnPlayCompleteEvent e) {
            if ((this._IPlayerEvents_OnPlayCompleteEvent != null)) {
                this._IPlayerEvents_OnPlayCompleteEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Runs the OnPlayFailed handlers, or does nothing when none are attached.
        /// </summary>
        internal void RaiseOnOnPlayFailed(object sender, _IPlayerEvents_OnPlayFailedEvent e) {
            if ((this._IPlayerEvents_OnPlayFailedEvent != null)) {
                this._IPlayerEvents_OnPlayFailedEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises OnNeedLicense with the caller's sender and event object.
        /// </summary>
        internal void RaiseOnOnNeedLicense(object sender, _IPlayerEvents_OnNeedLicenseEvent e) {
            if ((this._IPlayerEvents_OnNeedLicenseEvent != null)) {
                this._IPlayerEvents_OnNeedLicenseEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the OnDownloadCodecs list, or skips the call when the list is empty.
        /// </summary>
        internal void RaiseOnOnDownloadCodecs(object sender, _IPlayerEvents_OnDownloadCodecsEvent e) {
            if ((this._IPlayerEvents_OnDownloadCodecsEvent != null)) {
                this._IPlayerEvents_OnDownloadCodecsEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises OnDvdEvent. The method name repeats "On" because it is formed from the event's
        /// own name.
        /// </summary>
        internal void RaiseOnOnDvdEvent(object sender, _IPlayerEvents_OnDvdEventEvent e) {
            if ((this._IPlayerEvents_OnDvdEventEvent != null)) {
                this._IPlayerEvents_OnDvdEventEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the OnVideoSizeChanged handlers in the order they were added.
        /// </summary>
        internal void RaiseOnOnVideoSizeChanged(object sender, _IPlayerEvents_OnVideoSizeChangedEvent e) {
            if ((this._IPlayerEvents_OnVideoSizeChangedEvent != null)) {
                this._IPlayerEvents_OnVideoSizeChangedEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises OnStateChanged. The event object is shared by all handlers, so one handler's
        /// changes to it are visible to the next.
        /// </summary>
        internal void RaiseOnOnStateChanged(object sender, _IPlayerEvents_OnStateChangedEvent e) {
            if ((this._IPlayerEvents_OnStateChangedEvent != null)) {
                this._IPlayerEvents_OnStateChangedEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Runs the OnAskOpenChain handlers with the given sender and event object.
        /// </summary>
        internal void RaiseOnOnAskOpenChain(object sender, _IPlayerEvents_OnAskOpenChainEvent e) {
            if ((this._IPlayerEvents_OnAskOpenChainEvent != null)) {
                this._IPlayerEvents_OnAskOpenChainEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises OnSeekCompleted, or does nothing when no handler is attached.
        /// </summary>
        internal void RaiseOnOnSeekCompleted(object sender, _IPlayerEvents_OnSeekCompletedEvent e) {
            if ((this._IPlayerEvents_OnSeekCompletedEvent != null)) {
                this._IPlayerEvents_OnSeekCompletedEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the OnSourceStatusNotify handlers; exceptions from them are not caught.
        /// </summary>
        internal void RaiseOnOnSourceStatusNotify(object sender, _IPlayerEvents_OnSourceStatusNotifyEvent e) {
            if ((this._IPlayerEvents_OnSourceStatusNotifyEvent != null)) {
                this._IPlayerEvents_OnSourceStatusNotifyEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises OnDLNAEvent, the last of the internal raise methods, each of which reads only its
        /// own event's field.
        /// </summary>
        internal void RaiseOnOnDLNAEvent(object sender, _IPlayerEvents_OnDLNAEventEvent e) {
            if ((this._IPlayerEvents_OnDLNAEventEvent != null)) {
                this._IPlayerEvents_OnDLNAEventEvent(sender, e);
            }
        }
    }
}
