/*
 * Connects .NET event handlers to a COM object's outgoing event interface through the
 * connection-point mechanism. The provider wraps an object that must implement
 * IConnectionPointContainer, and the connection point is looked up only when the first handler is
 * added to any of the eight events. Each add creates its own sink helper, registers it with
 * Advise, and keeps it with its cookie in one list that all events share. Each remove finds the
 * first helper holding an equal delegate and unregisters it with Unadvise. When that list becomes
 * empty, the connection point is released, so the next add connects again through the stored
 * container.
 */
namespace MelviTix
{
    internal sealed partial class _IwodAppUpdateComEvents_EventProvider : _IwodAppUpdateComEvents_Event, System.IDisposable
    {
        /// <summary>
        /// Set only by the constructor; Init asks it for the connection point whenever
        /// m_ConnectionPoint is null.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one entry per live subscription across all eight events; each helper carries its
        /// cookie and exactly one filled delegate slot. Null before the first add and again after
        /// the removal that empties it.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null means no connection is held: every add tests it to decide whether Init must run,
        /// and the removal that empties the list sets it back to null after releasing it.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Looks up the connection point for the events interface and starts an empty sink list. It
        /// is reached only from add accessors, under the lock, and only while m_ConnectionPoint is
        /// null.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCPOut = null;
            // These 16 bytes form the identifier of the outgoing events interface requested from
            // the container; the COM object must expose a connection point for exactly this
            // interface.
            System.Guid eventsInterfaceId = new System.Guid(new byte[] { 164, 181, 104, 87, 69, 211, 151, 70, 156, 9, 105, 143, 42, 167, 94, 20 });
            // With this interop signature a failing HRESULT surfaces as an exception, leaving
            // m_ConnectionPoint null and the list untouched, so the add that triggered it fails
            // too.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsInterfaceId, out pCPOut);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)pCPOut;
            // Whenever this runs the list is already null, either never created or cleared by the
            // last removal, so no tracked helper is discarded here.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Each handler gets its own COM registration, so three handlers mean three sinks and three
        /// cookies on the same connection point; the other seven events repeat this pattern with a
        /// different delegate slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_CloseAppEventHandler CloseApp
        {
            add
            {
                // Locking on the instance keeps the lazy Init, the Advise call and the list update
                // together relative to every other add and remove on this provider.
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    // A fresh helper per handler; only its CloseApp slot is filled, so this sink
                    // forwards just that event to this handler.
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    // Advise registers the helper with the COM source as a sink and returns the
                    // cookie that Unadvise needs later; if Advise throws, the helper is never
                    // added to the list.
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_CloseAppDelegate = value;
                    // Adding only after a successful Advise keeps the list limited to sinks that
                    // are actually registered.
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    // A null list means nothing was added yet or the last subscription was already
                    // removed, so the call does nothing; a handler that was never added is
                    // likewise ignored.
                    if (this.m_aEventSinkHelpers != null)
                    {
                        // count is the size before any removal; comparing it with 1 below tells
                        // whether this removal empties the list.
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            // Delegate equality compares target and method, so removal needs a
                            // delegate equal to the one added; helpers made for other events have
                            // this slot null and are skipped.
                            if (eventSinkHelper.m_CloseAppDelegate != null && eventSinkHelper.m_CloseAppDelegate.Equals((object)value))
                            {
                                // Only the first match is removed. Example: adding handler h twice
                                // creates helpers with cookies c1 and c2; one remove unadvises c1
                                // and leaves c2 delivering events.
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                // Example: with one subscription left, count is 1; after RemoveAt
                                // the list is empty, so the connection point is released and both
                                // fields become null, and a later add calls Init again.
                                if (count == 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                // Stopping here matters because RemoveAt shifted the later entries
                                // down, and the loop bound still uses the old count.
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Same subscription logic as CloseApp, with the handler stored in the helper's CheckDone
        /// slot; its helpers share the list and connection point with every other event.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_CheckDoneEventHandler CheckDone
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    // Even when other CheckDone handlers exist, a new Advise is made rather than
                    // reusing an existing sink.
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_CheckDoneDelegate = value;
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            // Only helpers created by the CheckDone add accessor have this slot
                            // filled, so handlers added to other events never match here.
                            if (eventSinkHelper.m_CheckDoneDelegate != null && eventSinkHelper.m_CheckDoneDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                // count covers helpers of all events, so the connection point is
                                // released only when this removal empties the whole shared list,
                                // not when the last CheckDone handler leaves.
                                if (count == 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// StateChange follows the same pattern; the handler goes into the helper's StateChange
        /// slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_StateChangeEventHandler StateChange
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    // The returned cookie is unique to this helper and is the only way to
                    // unregister it later.
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_StateChangeDelegate = value;
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            // A removal with a delegate that was never added to StateChange finds
                            // no match and leaves the list and the COM registration unchanged.
                            if (eventSinkHelper.m_StateChangeDelegate != null && eventSinkHelper.m_StateChangeDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                if (count == 1)
                                {
                                    // ReleaseComObject drops the runtime wrapper's reference to
                                    // the connection point; after this the provider holds no
                                    // reference to it until Init runs again.
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// UpdateDone follows the same pattern; the handler goes into the helper's UpdateDone slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_UpdateDoneEventHandler UpdateDone
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_UpdateDoneDelegate = value;
                    // The helper joins the same list used for all events, which is what the count
                    // test in every remove accessor relies on.
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            // Equality here follows delegate rules, so a new delegate built from
                            // the same target and method still matches the one added.
                            if (eventSinkHelper.m_UpdateDoneDelegate != null && eventSinkHelper.m_UpdateDoneDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                if (count == 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// FileStart follows the same pattern; the handler goes into the helper's FileStart slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_FileStartEventHandler FileStart
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        // After a full release this reconnects through the container the
                        // constructor stored, giving a new connection point and an empty list.
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_FileStartDelegate = value;
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            if (eventSinkHelper.m_FileStartDelegate != null && eventSinkHelper.m_FileStartDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                if (count == 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// FileProgress follows the same pattern; the handler goes into the helper's FileProgress
        /// slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_FileProgressEventHandler FileProgress
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_FileProgressDelegate = value;
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        // Taken under the lock, so no add from another thread can change the list
                        // between this count and the removal below.
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            if (eventSinkHelper.m_FileProgressDelegate != null && eventSinkHelper.m_FileProgressDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                if (count == 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// FileDone follows the same pattern; the handler goes into the helper's FileDone slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_FileDoneEventHandler FileDone
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_FileDoneDelegate = value;
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            if (eventSinkHelper.m_FileDoneDelegate != null && eventSinkHelper.m_FileDoneDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                // Unadvise uses the cookie stored at add time, which ends COM
                                // delivery to this one helper and leaves the other sinks
                                // registered.
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                if (count == 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// DownloadDone follows the same pattern; the handler goes into the helper's DownloadDone
        /// slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_DownloadDoneEventHandler DownloadDone
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_DownloadDoneDelegate = value;
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            if (eventSinkHelper.m_DownloadDoneDelegate != null && eventSinkHelper.m_DownloadDoneDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                if (count == 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// PrevDetected follows the same pattern; the handler goes into the helper's PrevDetected
        /// slot.
        /// </summary>
        public event MelviTix._IwodAppUpdateComEvents_PrevDetectedEventHandler PrevDetected
        {
            add
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    MelviTix._IwodAppUpdateComEvents_SinkHelper helper = new MelviTix._IwodAppUpdateComEvents_SinkHelper();
                    int cookie = 0;
                    this.m_ConnectionPoint.Advise(helper, out cookie);
                    helper.m_dwCookie = cookie;
                    helper.m_PrevDetectedDelegate = value;
                    this.m_aEventSinkHelpers.Add(helper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int index = 0; index < count; ++index)
                        {
                            MelviTix._IwodAppUpdateComEvents_SinkHelper eventSinkHelper = (MelviTix._IwodAppUpdateComEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                            if (eventSinkHelper.m_PrevDetectedDelegate != null && eventSinkHelper.m_PrevDetectedDelegate.Equals((object)value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                                if (count == 1)
                                {
                                    // This branch runs only when the shared list had one entry,
                                    // whichever event that entry belonged to.
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Stores the container without contacting the COM object; the cast throws
        /// InvalidCastException if the object lacks IConnectionPointContainer. No connection is
        /// made until the first handler is added.
        /// </summary>
        public _IwodAppUpdateComEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }

        /// <summary>
        /// Ends the provider by running its finalization logic at once instead of waiting for the
        /// garbage collector.
        /// </summary>
        public void Dispose()
        {
            // Finalize is virtual, so invoking it through reflection dispatches to whatever
            // finalizer this instance's type defines.
            typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            // Suppressing finalization afterwards keeps the garbage collector from running that
            // same finalizer a second time.
            System.GC.SuppressFinalize((object)this);
        }
    }
}
