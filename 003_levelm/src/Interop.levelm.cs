/*
 * Turns COM connection-point events from a source object into .NET delegate subscriptions for
 * eight events: Click, DblClick, MouseDown, MouseUp, MouseMove, Change, Clipped and HighLevel. The
 * constructor only stores the container. The first add_ call for any event runs Init, which looks
 * up one connection point and creates a shared helper list. Each add_ call wraps its handler in a
 * new sink helper, advises that helper and keeps it, with its cookie, in the list. The matching
 * remove_ call finds the helper by delegate equality and unadvises it. When the list empties,
 * remove_ releases the connection point and clears both fields, so a later add_ starts again from
 * Init.
 */
#pragma warning disable 1591

namespace levelm
{
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    using System;

    /// <summary>
    /// __LevelMeter_EventProvider manages connection point based event subscriptions.
    /// </summary>
    internal sealed class __LevelMeter_EventProvider : __LevelMeter_Event, IDisposable
    {
        /// <summary>
        /// Source object cast to IConnectionPointContainer by the constructor; it is used only by
        /// Init to find the connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// One sink helper per successful add_ call, of any event kind, in subscription order. It
        /// is null before the first add_ and again after the last helper is removed, so every
        /// remove_ method checks it for null first.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Connection point for the event interface. It is null until the first add_ and after the
        /// last removal, and add_ uses that null to decide whether to run Init. It is set and
        /// cleared together with the helper list.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Looks up the connection point for the event interface, then creates an empty helper
        /// list. Both add_ and remove_ rely on the two fields being non-null together.
        /// </summary>
        private void Init() 
        {
            // Interface identifier of the outgoing event interface, as given by the inline note;
            // it is built from a fixed 16-byte array.
            Guid g = new Guid	/* Guid for _LevelMeter __LevelMeter interface */ (new byte[] { 
                0xbe, 0x2e, 0x4c, 0x44, 0x48, 0x43, 0x74, 0x40, 0x80, 0x32, 0xfe, 0x60, 0x94, 0x8b, 0x47, 0x48 });

            // Asks the container for the connection point matching that interface and stores it
            // directly in the field that add_ checks.
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out m_ConnectionPoint);
            // Creates a fresh list, which replaces any list that an earlier remove_ cleared when
            // it released the connection point.
            m_aEventSinkHelpers = new ArrayList();
        }

		/// <summary>
		/// Adds a new delegate
		/// </summary>
        public void add_Click (__LevelMeter_ClickEventHandler handler)  
        {
            // Locks on the provider instance, so adds and removes for all eight events run one at
            // a time and see the connection point and list in a consistent state.
            lock (this) 
            {   
                // Runs lazy initialisation on the first subscription, and again after a removal
                // has released the connection point.
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                // Each handler gets its own helper, even when the same handler or event kind is
                // added more than once, so each has a separate advisory connection.
                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                // Registers the helper as a sink with the source. The returned cookie is the only
                // way to end this connection later.
                m_ConnectionPoint.Advise (helper, out cookie); 
                // The cookie is kept on the helper, because remove_ reads it from there when it
                // calls Unadvise.
                helper.m_dwCookie = cookie; 
                // Only the Click slot is set on this helper. remove_Click matches on that slot,
                // and helpers created for other events leave it null, so they are skipped.
                helper.m_ClickDelegate = handler;

                // The list is appended only after Advise returns, so an exception from Advise
                // leaves nothing in the list.
                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_Click (__LevelMeter_ClickEventHandler handler)  
        {
            // Uses the same lock as every add_ method, so a removal cannot interleave with an Init
            // or Advise.
            lock (this) 
            {   
                // A null list means nothing has been added, or the last helper was already
                // removed. In that case the call does nothing.
                if (m_aEventSinkHelpers != null) 
                {
                    // The count is captured before the loop. After RemoveAt it no longer equals
                    // the list size, which is one reason the loop must stop at its first match.
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        // Delegate Equals compares target and method, so the first helper holding
                        // an equal Click handler matches. If the same handler was added twice,
                        // each remove_ call removes only one of those helpers.
                        if (helper.m_ClickDelegate != null && helper.m_ClickDelegate.Equals (handler)) 
                        {   
                            // Removes the helper from the list first, then ends its connection
                            // with the cookie stored when it was added.
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            // helperCount is the size before removal, so a value of 1 means the
                            // list is now empty. Example: with a Click helper and a Change helper,
                            // removing Click sees 2 and keeps the connection point; removing
                            // Change afterwards sees 1 and releases it.
                            if (helperCount <= 1) 
                            { 
                                // Releases the connection point and nulls both fields, which puts
                                // the provider back in its state before Init so the next add_ can
                                // start again.
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
                                m_ConnectionPoint = null; 
                                m_aEventSinkHelpers = null; 
                            }
                            // Stops after one match. Continuing would index past the shortened
                            // list, and only one subscription should end per call.
                            break;
                        }
                    }
                }
            }
        }

		/// <summary>
		/// Adds a new delegate
		/// </summary>
        public void add_DblClick (__LevelMeter_DblClickEventHandler handler)  
        {
            // Same pattern as add_Click, but the handler goes into the DblClick slot of a new
            // helper.
            lock (this) 
            {   
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                m_ConnectionPoint.Advise (helper, out cookie); 
                helper.m_dwCookie = cookie; 
                // Only the DblClick slot is filled, so remove_DblClick can find this helper and
                // the other remove_ methods skip it.
                helper.m_DblClickDelegate = handler;

                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_DblClick (__LevelMeter_DblClickEventHandler handler)  
        {
            lock (this) 
            {   
                // Returns without effect when no subscriptions exist.
                if (m_aEventSinkHelpers != null) 
                {
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        // Matches only helpers whose DblClick slot holds an equal delegate.
                        if (helper.m_DblClickDelegate != null && helper.m_DblClickDelegate.Equals (handler)) 
                        {   
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            // A count of 1 or less before removal means this was the last helper
                            // of any event kind, so the shared connection point is released.
                            if (helperCount <= 1) 
                            { 
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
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
		/// Adds a new delegate
		/// </summary>
        public void add_MouseDown (__LevelMeter_MouseDownEventHandler handler)  
        {
            // Serialises this add_ with every other add_ and remove_ on the provider.
            lock (this) 
            {   
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                m_ConnectionPoint.Advise (helper, out cookie); 
                helper.m_dwCookie = cookie; 
                // The MouseDown handler is stored alone on its helper, which has its own cookie.
                helper.m_MouseDownDelegate = handler;

                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_MouseDown (__LevelMeter_MouseDownEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_aEventSinkHelpers != null) 
                {
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        // Helpers for other events have a null MouseDown slot and are skipped by
                        // the null check before Equals.
                        if (helper.m_MouseDownDelegate != null && helper.m_MouseDownDelegate.Equals (handler)) 
                        {   
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            if (helperCount <= 1) 
                            { 
                                // Tears down the shared connection only when the list has just
                                // become empty.
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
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
		/// Adds a new delegate
		/// </summary>
        public void add_MouseUp (__LevelMeter_MouseUpEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                m_ConnectionPoint.Advise (helper, out cookie); 
                helper.m_dwCookie = cookie; 
                // Stores the MouseUp handler on a helper advised separately from all others.
                helper.m_MouseUpDelegate = handler;

                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_MouseUp (__LevelMeter_MouseUpEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_aEventSinkHelpers != null) 
                {
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        // The first helper whose MouseUp slot equals the handler is removed; later
                        // duplicates stay subscribed.
                        if (helper.m_MouseUpDelegate != null && helper.m_MouseUpDelegate.Equals (handler)) 
                        {   
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            if (helperCount <= 1) 
                            { 
                                // Resets the provider to its uninitialised state, so the next add_
                                // runs Init again.
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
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
		/// Adds a new delegate
		/// </summary>
        public void add_MouseMove (__LevelMeter_MouseMoveEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                m_ConnectionPoint.Advise (helper, out cookie); 
                helper.m_dwCookie = cookie; 
                // Stores the MouseMove handler; each add_ costs one Advise call and one list
                // entry.
                helper.m_MouseMoveDelegate = handler;

                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_MouseMove (__LevelMeter_MouseMoveEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_aEventSinkHelpers != null) 
                {
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        // Matches on the MouseMove slot only, using delegate equality.
                        if (helper.m_MouseMoveDelegate != null && helper.m_MouseMoveDelegate.Equals (handler)) 
                        {   
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            if (helperCount <= 1) 
                            { 
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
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
		/// Adds a new delegate
		/// </summary>
        public void add_Change (__LevelMeter_ChangeEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                m_ConnectionPoint.Advise (helper, out cookie); 
                helper.m_dwCookie = cookie; 
                // Stores the Change handler on its own advised helper.
                helper.m_ChangeDelegate = handler;

                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_Change (__LevelMeter_ChangeEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_aEventSinkHelpers != null) 
                {
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        if (helper.m_ChangeDelegate != null && helper.m_ChangeDelegate.Equals (handler)) 
                        {   
                            m_aEventSinkHelpers.RemoveAt(i);
                            // Ends only this helper's connection; other helpers keep their own
                            // cookies and stay subscribed.
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            if (helperCount <= 1) 
                            { 
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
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
		/// Adds a new delegate
		/// </summary>
        public void add_Clipped (__LevelMeter_ClippedEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                m_ConnectionPoint.Advise (helper, out cookie); 
                helper.m_dwCookie = cookie; 
                // Stores the Clipped handler on its own advised helper.
                helper.m_ClippedDelegate = handler;

                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_Clipped (__LevelMeter_ClippedEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_aEventSinkHelpers != null) 
                {
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        if (helper.m_ClippedDelegate != null && helper.m_ClippedDelegate.Equals (handler)) 
                        {   
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            if (helperCount <= 1) 
                            { 
                                // Released only when this removal empties the shared list.
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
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
		/// Adds a new delegate
		/// </summary>
        public void add_HighLevel (__LevelMeter_HighLevelEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_ConnectionPoint == null) 
                {
                    Init();
                }

                __LevelMeter_SinkHelper helper = new __LevelMeter_SinkHelper();

                int cookie; 
                m_ConnectionPoint.Advise (helper, out cookie); 
                helper.m_dwCookie = cookie; 
                // Stores the HighLevel handler, the last of the eight event kinds handled by the
                // same add_ pattern.
                helper.m_HighLevelDelegate = handler;

                m_aEventSinkHelpers.Add(helper);
            }
        }

		/// <summary>
		/// Removes a delegate
		/// </summary>
        public void remove_HighLevel (__LevelMeter_HighLevelEventHandler handler)  
        {
            lock (this) 
            {   
                if (m_aEventSinkHelpers != null) 
                {
                    int helperCount = m_aEventSinkHelpers.Count;

                    for (int i=0 ; i<helperCount ; i++) 
                    {
                        __LevelMeter_SinkHelper helper = (__LevelMeter_SinkHelper)m_aEventSinkHelpers[i];
                        // Matches on the HighLevel slot; a handler that was never added leaves the
                        // list and connection point unchanged.
                        if (helper.m_HighLevelDelegate != null && helper.m_HighLevelDelegate.Equals (handler)) 
                        {   
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise (helper.m_dwCookie); 
                            if (helperCount <= 1) 
                            { 
                                // Clears the connection point and list together, keeping the rule
                                // that both are null or both are set.
                                Marshal.ReleaseComObject (m_ConnectionPoint); 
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
        /// Takes the event source object and does no COM event work until the first add_ call.
        /// </summary>
        public __LevelMeter_EventProvider(object container)
        {
            // The cast queries the object for IConnectionPointContainer and throws
            // InvalidCastException if the object does not support it.
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) container;
        }
        /// <summary>
        /// Only suppresses finalization; it does not unadvise helpers or release the connection
        /// point, which happens only through remove_ calls.
        /// </summary>
        public void Dispose() 
        {   
            System.GC.SuppressFinalize(this);
        }
    }
}
#pragma warning restore 1591
