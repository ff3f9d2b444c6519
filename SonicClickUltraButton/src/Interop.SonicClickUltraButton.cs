/*
 * Connects .NET delegates to the control's COM connection point, one advisory connection per
 * registered handler. Each add_ method wraps its delegate in a new sink helper, calls Advise with
 * it, and stores the helper and its cookie in a list shared by all events. Each remove_ method
 * finds the first helper holding an equal delegate for its event, unadvises it and drops it from
 * the list. Init looks up the connection point lazily on the first add, and it is released when
 * the last helper of any event is removed, so the next add looks it up again. The constructor must
 * run first, since Init reads the container it stores, and every add and remove locks this
 * provider instance.
 */
#pragma warning disable 1591

using System.Collections;

namespace SonicClickUltraButton
{
    internal sealed partial class __SonicClickUltra_EventProvider : System.IDisposable
    {
        /// <summary>
        /// Looks up the control's connection point for one event interface and starts an empty
        /// helper list. Every add_ method calls it when m_ConnectionPoint is null, which is the
        /// case before the first add and again after a remove has released the connection point. It
        /// reads m_ConnectionPointContainer, which the constructor sets. It also overwrites
        /// m_aEventSinkHelpers with a new list, so it belongs only at the start of a cycle of
        /// registrations, while no helper is being tracked.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.UCOMIConnectionPoint tempConnectionPoint = null;
            System.Guid eventInterfaceId;
            // These 16 bytes are the interface ID of the outgoing event interface, in the byte
            // layout the Guid(byte[]) constructor reads. That constructor throws unless the array
            // holds exactly 16 bytes.
            byte[] eventInterfaceIdBytes = { 0xe, 0x55, 0xb5, 0x46, 0x1a, 0xe6, 0xbf, 0x47, 0xbd, 0xad, 0x9a, 0x9, 0xe9, 0xd1, 0x56, 0x38 };
            eventInterfaceId = new System.Guid(eventInterfaceIdBytes);
            // Asks the container for the connection point that serves that interface ID. If this
            // call throws, neither shared field below has been set, so m_ConnectionPoint stays
            // null and the next add_ call tries the lookup again.
            m_ConnectionPointContainer.FindConnectionPoint(ref eventInterfaceId, out tempConnectionPoint);
            // Every add_ and remove_ method works through this one connection point, whichever
            // event it handles.
            m_ConnectionPoint = tempConnectionPoint;
            // A fresh list that will hold one sink helper per registered handler, across all
            // events. A remove_ method sets it back to null when it removes the last helper.
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        /// <summary>
        /// Registers one OLEStartDrag handler by giving it its own sink helper and its own advisory
        /// connection. N registered handlers, whatever their events, therefore mean N Advise calls
        /// on the one shared connection point. Nothing here looks for a handler that is already
        /// registered, so adding the same delegate twice creates two helpers with two cookies, and
        /// two removes are needed to end both.
        /// </summary>
        public void add_OLEStartDrag(__SonicClickUltra_OLEStartDragEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                // Null means either that no add has run yet or that the last remove released the
                // connection point. In both cases Init looks it up again and starts a new list.
                // Because the lock is held here, two threads cannot both see null and both run
                // Init.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                // A new helper per handler gives each registration its own cookie. That is what
                // lets remove_OLEStartDrag unadvise one handler without touching the others.
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // Advise hands the helper to the control as an event sink and returns the cookie
                // that identifies this connection. If Advise throws, the helper is never added to
                // the list, and the finally block still releases the lock.
                // The cookie is kept on the helper because Unadvise needs the same value to end
                // this connection later.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // This is the field remove_OLEStartDrag compares against. Its loop passes over any
                // helper whose OLEStartDrag field is null.
                helper.m_OLEStartDragDelegate = handler;
                // The list is the only record of live cookies. A helper that was advised but is
                // missing from this list could not be unadvised by any remove_ method.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                // Exit sits in finally so that an exception from Init or Advise still releases the
                // lock on this provider. Without it, later add_ or remove_ calls from other
                // threads would wait on the lock forever.
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes the first registered OLEStartDrag handler equal to the one given and unadvises
        /// only that helper's connection. Delegate equality compares target and method, so a new
        /// delegate built from the same instance method on the same object still matches. If
        /// nothing matches, the list and the connection point are left unchanged. When the helper
        /// removed was the last one in the list, for any event, the connection point is released
        /// and both shared fields are cleared.
        /// </summary>
        public void remove_OLEStartDrag(__SonicClickUltra_OLEStartDragEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                // count is read once, before the loop, and is not updated after RemoveAt. The loop
                // stops right after the one removal, so this stale value is never used to index
                // the list again, only in the count <= 1 test. A null list, before the first add
                // or after the last remove, counts as empty.
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                // Guards the do-while loop, whose body would otherwise run once and read index 0
                // of an empty list. With count 0 the method does nothing.
                if (0 < count)
                {
                    do
                    {
                        // Each element is cast to the sink helper type, which is the type every
                        // add_ method stores in the list.
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // The null test skips helpers with no OLEStartDrag delegate before Equals
                        // is called. The equality test then picks the first helper holding an
                        // equal delegate. For example, if h was added twice, the earlier copy at
                        // the lower index is removed first.
                        if (helper.m_OLEStartDragDelegate != null && helper.m_OLEStartDragDelegate.Equals(handler))
                        {
                            // The helper leaves the list before Unadvise runs, so it is gone from
                            // the list even if Unadvise then throws.
                            m_aEventSinkHelpers.RemoveAt(index);
                            // Uses the cookie saved by add_OLEStartDrag to end exactly this
                            // helper's advisory connection.
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // count is the size before RemoveAt, so count <= 1 means the list is
                            // now empty. Example: with three helpers, count is 3, one is removed,
                            // two remain and the connection point stays. With one helper, count is
                            // 1, it is removed and the block below runs.
                            if (count <= 1)
                            {
                                // ReleaseComObject drops this wrapper's reference on the COM
                                // connection point once no helper remains registered.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // With both fields null, the next add_ call for any event sees
                                // m_ConnectionPoint null and runs Init, which builds a new list.
                                m_aEventSinkHelpers = null;
                            }
                            // Only one helper is removed per call, even if several hold an equal
                            // delegate. Each later call removes the next one in list order.
                            break;
                        }
                        // Without a match, the index walks up to count and the loop ends, leaving
                        // the list and the connection point unchanged.
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers one OLESetData handler. Each call adds exactly one helper and one advisory
        /// connection alongside those already made for any event.
        /// </summary>
        public void add_OLESetData(__SonicClickUltra_OLESetDataEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Runs only on the first registration after construction, or after the list
                    // was emptied. A provider that has just lost its last handler looks up the
                    // connection point again here.
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // Helper and cookie are stored together in the list, so the matching remove can
                // unadvise the connection without asking the control anything.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OLESetDataDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes the first OLESetData helper whose delegate equals handler. Example: two
        /// registrations of the same delegate give two helpers. The first call removes the one at
        /// the lower index and leaves the other advised.
        /// </summary>
        public void remove_OLESetData(__SonicClickUltra_OLESetDataEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // The null check comes first, so Equals is only ever called on a delegate
                        // that is present.
                        if (helper.m_OLESetDataDelegate != null && helper.m_OLESetDataDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Only emptying the whole list releases the connection point. Removing
                            // the last OLESetData handler while handlers for other events remain
                            // keeps the connection point in place.
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers an OLEGiveFeedback handler. Because all events share one connection point,
        /// this call may reuse one that Init looked up when a handler for another event was added.
        /// </summary>
        public void add_OLEGiveFeedback(__SonicClickUltra_OLEGiveFeedbackEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // The helper's cookie starts at 0, as its constructor sets it, and is replaced by
                // whatever value Advise returns.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OLEGiveFeedbackDelegate = handler;
                // ArrayList.Add appends, so helpers sit in registration order. That is the order
                // in which the remove loops search.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one OLEGiveFeedback handler. A handler that was never added, or was already
        /// removed, leaves everything as it was.
        /// </summary>
        public void remove_OLEGiveFeedback(__SonicClickUltra_OLEGiveFeedbackEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Example: handler h is registered once, at index 2 among five helpers.
                        // Indices 0 and 1 fail this test, index 2 matches, and count 5 keeps the
                        // connection point after the removal.
                        if (helper.m_OLEGiveFeedbackDelegate != null && helper.m_OLEGiveFeedbackDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // The list is dropped along with the connection point, and Init
                                // replaces both on the next add.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers an OLEDragOver handler under the provider-wide lock. It therefore cannot
        /// interleave with an add_ or remove_ call for any other event.
        /// </summary>
        public void add_OLEDragOver(__SonicClickUltra_OLEDragOverEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // Once Advise has returned, the control holds the helper as a sink for this
                // connection until Unadvise is called with the same cookie.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OLEDragOverDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one OLEDragOver handler, matching by delegate equality rather than reference
        /// identity.
        /// </summary>
        public void remove_OLEDragOver(__SonicClickUltra_OLEDragOverEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_OLEDragOverDelegate != null && helper.m_OLEDragOverDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            // Ends only the matched connection. Every other helper keeps its
                            // cookie and stays advised.
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Example: a single OLEDragOver helper is the only entry. count is 1,
                            // so after its removal the connection point is released, and the next
                            // add of any kind starts over with Init.
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers an OLEDragDrop handler. The handler is not invoked here; it is only stored on
        /// the helper that the control calls back through the connection.
        /// </summary>
        public void add_OLEDragDrop(__SonicClickUltra_OLEDragDropEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OLEDragDropDelegate = handler;
                // If Advise threw above, this line is never reached, so the list holds only
                // helpers whose Advise call returned.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one OLEDragDrop handler. At most one helper is removed, and the loop visits
        /// at most count entries.
        /// </summary>
        public void remove_OLEDragDrop(__SonicClickUltra_OLEDragDropEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Matching only the OLEDragDrop field means an equal delegate registered
                        // for a different event is never removed by this method.
                        if (helper.m_OLEDragDropDelegate != null && helper.m_OLEDragDropDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // After this, the list is null until the next add_ runs Init.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers an OLECompleteDrag handler with the same steps as every add_ method: lazy
        /// Init, new helper, Advise, store the cookie, set the delegate, append to the list.
        /// </summary>
        public void add_OLECompleteDrag(__SonicClickUltra_OLECompleteDragEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Only this event's delegate field is assigned on the new helper.
                helper.m_OLECompleteDragDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one OLECompleteDrag handler. Example: the list is [KeyDown helper,
        /// OLECompleteDrag helper h]. Removing h skips index 0, matches at index 1, and since count
        /// was 2 the connection point is kept for the remaining KeyDown helper.
        /// </summary>
        public void remove_OLECompleteDrag(__SonicClickUltra_OLECompleteDragEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_OLECompleteDragDelegate != null && helper.m_OLECompleteDragDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            // The cookie passed here is the one Advise returned in
                            // add_OLECompleteDrag for this same helper.
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                // Runs only when this removal emptied the list.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a DrawAfterFinalRender handler. The lock is taken on this provider before the
        /// try block, so Exit in finally only runs after Enter has succeeded.
        /// </summary>
        public void add_DrawAfterFinalRender(__SonicClickUltra_DrawAfterFinalRenderEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // The helper is passed as object; the interop layer exposes it to the control as
                // the sink for this connection.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_DrawAfterFinalRenderDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one DrawAfterFinalRender handler. Repeated removes of a handler registered
        /// twice end both connections, one per call, in registration order.
        /// </summary>
        public void remove_DrawAfterFinalRender(__SonicClickUltra_DrawAfterFinalRenderEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Helpers added through any other add_ method are passed over here unless
                        // their DrawAfterFinalRender field holds an equal delegate.
                        if (helper.m_DrawAfterFinalRenderDelegate != null && helper.m_DrawAfterFinalRenderDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                // Releases the wrapper only after Unadvise, so the last connection
                                // is ended while the connection point is still usable.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a DrawBeforeFinalRender handler and keeps its helper until a matching remove,
        /// or until this provider's teardown.
        /// </summary>
        public void add_DrawBeforeFinalRender(__SonicClickUltra_DrawBeforeFinalRenderEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                // Each cycle of first add to last remove gets its own lookup of the connection
                // point and its own list.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_DrawBeforeFinalRenderDelegate = handler;
                // From here on, the matching remove can find this helper by its
                // DrawBeforeFinalRender delegate.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one DrawBeforeFinalRender handler. The search is linear in the number of
        /// helpers registered for all events.
        /// </summary>
        public void remove_DrawBeforeFinalRender(__SonicClickUltra_DrawBeforeFinalRenderEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_DrawBeforeFinalRenderDelegate != null && helper.m_DrawBeforeFinalRenderDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            // If this throws, the lock is still released by the finally block, and
                            // the helper has already left the list.
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        // Advances only when the current helper did not match. A match leaves the
                        // loop through the break statement instead.
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a DrawAfterIcon handler. Registering several different delegates for this
        /// event creates one helper and one connection for each of them.
        /// </summary>
        public void add_DrawAfterIcon(__SonicClickUltra_DrawAfterIconEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                // Example: the first add on a new provider finds the field null and runs Init. A
                // second add finds it set and goes straight to creating its helper.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // Each registration gets its own cookie from Advise.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_DrawAfterIconDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one DrawAfterIcon handler. The connection point is released only if this
        /// helper was the last entry in the list.
        /// </summary>
        public void remove_DrawAfterIcon(__SonicClickUltra_DrawAfterIconEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // A delegate equal to handler but stored in another event's field does not
                        // match here.
                        if (helper.m_DrawAfterIconDelegate != null && helper.m_DrawAfterIconDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Example: the list holds [DrawAfterIcon helper]. count is 1, the
                            // helper is removed and unadvised, then the connection point is
                            // released and both fields become null.
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a DrawBeforeIcon handler using the shared connection point, first creating
        /// that connection point through Init if none is held.
        /// </summary>
        public void add_DrawBeforeIcon(__SonicClickUltra_DrawBeforeIconEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // A failure here leaves the new helper unreferenced, because it is added to the
                // list only after Advise returns.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_DrawBeforeIconDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one DrawBeforeIcon handler, stopping at the first helper whose
        /// DrawBeforeIcon delegate equals handler.
        /// </summary>
        public void remove_DrawBeforeIcon(__SonicClickUltra_DrawBeforeIconEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_DrawBeforeIconDelegate != null && helper.m_DrawBeforeIconDelegate.Equals(handler))
                        {
                            // Removing by index shifts later helpers down by one. That does not
                            // matter here, because the loop ends right after.
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a DrawBeforeBorder handler, giving it a dedicated helper and cookie.
        /// </summary>
        public void add_DrawBeforeBorder(__SonicClickUltra_DrawBeforeBorderEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // The cookie stays with this helper for its whole life in the list.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_DrawBeforeBorderDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one DrawBeforeBorder handler. If several helpers hold equal delegates, only
        /// the first is removed.
        /// </summary>
        public void remove_DrawBeforeBorder(__SonicClickUltra_DrawBeforeBorderEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Example: the list is [DrawBeforeBorder helper with g, DrawBeforeBorder
                        // helper with h], and handler is h. Index 0 holds g, which is not equal,
                        // so the loop moves on and removes index 1. count 2 means the connection
                        // point is kept.
                        if (helper.m_DrawBeforeBorderDelegate != null && helper.m_DrawBeforeBorderDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a BeforeDraw handler. The provider does not call handlers itself; it only
        /// keeps the registration alive through the helper.
        /// </summary>
        public void add_BeforeDraw(__SonicClickUltra_BeforeDrawEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_BeforeDrawDelegate = handler;
                // Appending keeps this helper findable by remove_BeforeDraw and keeps its cookie
                // available for Unadvise.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one BeforeDraw handler and, when the list becomes empty, releases the
        /// connection point.
        /// </summary>
        public void remove_BeforeDraw(__SonicClickUltra_BeforeDrawEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Both conditions must hold: the field is set and it equals handler.
                        if (helper.m_BeforeDrawDelegate != null && helper.m_BeforeDrawDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Dropping the list here means any later add starts from an empty
                                // list created by Init.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MouseWheel handler. The order inside the lock is lookup, then Advise, then
        /// bookkeeping, so the cookie always exists before the helper is stored.
        /// </summary>
        public void add_MouseWheel(__SonicClickUltra_MouseWheelEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // Advise returns the cookie through its out parameter, straight into the helper's
                // cookie field.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_MouseWheelDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MouseWheel handler. With no MouseWheel helpers in the list, the loop
        /// inspects every entry and changes nothing.
        /// </summary>
        public void remove_MouseWheel(__SonicClickUltra_MouseWheelEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_MouseWheelDelegate != null && helper.m_MouseWheelDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            // Ends the control's connection to this helper only; the shared
                            // connection point keeps serving the rest of the list.
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MiddleDblClick handler under the lock on this provider.
        /// </summary>
        public void add_MiddleDblClick(__SonicClickUltra_MiddleDblClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init runs inside the lock, so the list and the connection point it sets are
                    // never seen half-built by another add_ or remove_ call.
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_MiddleDblClickDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MiddleDblClick handler by delegate equality.
        /// </summary>
        public void remove_MiddleDblClick(__SonicClickUltra_MiddleDblClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Example: the list holds three helpers, none for MiddleDblClick. All
                        // three fail the null test, the index reaches 3 and the loop ends without
                        // a removal.
                        if (helper.m_MiddleDblClickDelegate != null && helper.m_MiddleDblClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MiddleClick handler through its own advisory connection.
        /// </summary>
        public void add_MiddleClick(__SonicClickUltra_MiddleClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_MiddleClickDelegate = handler;
                // The list now holds one more helper than before this call, whatever event the
                // other helpers serve.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MiddleClick handler. Removing it does not touch any helper added for
        /// MiddleDblClick or any other event.
        /// </summary>
        public void remove_MiddleClick(__SonicClickUltra_MiddleClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_MiddleClickDelegate != null && helper.m_MiddleClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // The next add after this sees a null connection point and
                                // rebuilds both fields.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a RightDblClick handler, creating the shared connection point on first use.
        /// </summary>
        public void add_RightDblClick(__SonicClickUltra_RightDblClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // Storing the cookie before the helper enters the list means every listed helper
                // carries the cookie of its own connection.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_RightDblClickDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one RightDblClick handler, unadvising its connection and releasing the
        /// shared connection point if the list becomes empty.
        /// </summary>
        public void remove_RightDblClick(__SonicClickUltra_RightDblClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Delegate equality compares target and method.
                        if (helper.m_RightDblClickDelegate != null && helper.m_RightDblClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a RightClick handler. Each call is independent; it neither reuses nor replaces
        /// an earlier RightClick helper.
        /// </summary>
        public void add_RightClick(__SonicClickUltra_RightClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Only the RightClick field is set, so remove_RightClick is the only remove_
                // method that can match this helper.
                helper.m_RightClickDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one RightClick handler. An unknown handler causes no change.
        /// </summary>
        public void remove_RightClick(__SonicClickUltra_RightClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_RightClickDelegate != null && helper.m_RightClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // count holds the number of helpers before the removal; 1 means this
                            // was the last one.
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers an ArrowMouseUp handler with a new helper, cookie and list entry.
        /// </summary>
        public void add_ArrowMouseUp(__SonicClickUltra_ArrowMouseUpEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // The helper's cookie is recorded by the Advise call itself.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_ArrowMouseUpDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one ArrowMouseUp handler, searching helpers in the order they were added.
        /// </summary>
        public void remove_ArrowMouseUp(__SonicClickUltra_ArrowMouseUpEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_ArrowMouseUpDelegate != null && helper.m_ArrowMouseUpDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                // The wrapper is released only once the last advisory connection
                                // has been ended.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers an ArrowMouseDown handler. Its helper is tracked alongside helpers for all
        /// other events in the one list.
        /// </summary>
        public void add_ArrowMouseDown(__SonicClickUltra_ArrowMouseDownEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_ArrowMouseDownDelegate = handler;
                // ArrowMouseDown helpers and ArrowMouseUp helpers share this list and are told
                // apart only by which delegate field is set.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one ArrowMouseDown handler.
        /// </summary>
        public void remove_ArrowMouseDown(__SonicClickUltra_ArrowMouseDownEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // Helpers for ArrowMouseUp have no ArrowMouseDown delegate, so they are
                        // passed over here.
                        if (helper.m_ArrowMouseDownDelegate != null && helper.m_ArrowMouseDownDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MouseOut handler, taking the lock before any shared state is read.
        /// </summary>
        public void add_MouseOut(__SonicClickUltra_MouseOutEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Stores the handler that remove_MouseOut later compares by equality.
                helper.m_MouseOutDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MouseOut handler, ending that one connection.
        /// </summary>
        public void remove_MouseOut(__SonicClickUltra_MouseOutEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_MouseOutDelegate != null && helper.m_MouseOutDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Clears the list reference together with the connection point, so
                                // that the two fields always return to the state they had before
                                // the first add.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MouseIn handler. Pairing it with a later remove_MouseIn using an equal
        /// delegate ends the registration.
        /// </summary>
        public void add_MouseIn(__SonicClickUltra_MouseInEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // A new connection is made even if a MouseIn helper with an equal delegate already
                // exists.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_MouseInDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MouseIn handler, releasing the shared connection point if this empties
        /// the list.
        /// </summary>
        public void remove_MouseIn(__SonicClickUltra_MouseInEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_MouseInDelegate != null && helper.m_MouseInDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Example: five helpers are present, so count is 5; this block is
                            // skipped and four helpers remain advised.
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MouseUp handler by advising a new helper on the shared connection point.
        /// </summary>
        public void add_MouseUp(__SonicClickUltra_MouseUpEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_MouseUpDelegate = handler;
                // Entries are never reordered, only appended here and removed by index in the
                // remove_ methods.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MouseUp handler.
        /// </summary>
        public void remove_MouseUp(__SonicClickUltra_MouseUpEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // First match wins; later helpers with an equal MouseUp delegate stay
                        // registered until further removes.
                        if (helper.m_MouseUpDelegate != null && helper.m_MouseUpDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MouseMove handler. The cost per registration is one Advise call and one list
        /// entry.
        /// </summary>
        public void add_MouseMove(__SonicClickUltra_MouseMoveEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // The delegate field determines which remove_ method can later end this
                // registration.
                helper.m_MouseMoveDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MouseMove handler. The loop reads each helper only until a match is
        /// found.
        /// </summary>
        public void remove_MouseMove(__SonicClickUltra_MouseMoveEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_MouseMoveDelegate != null && helper.m_MouseMoveDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Once the list is null, no remove_ call has anything to search
                                // until an add_ recreates it through Init.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a MouseDown handler with its own sink helper and connection cookie.
        /// </summary>
        public void add_MouseDown(__SonicClickUltra_MouseDownEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Builds the connection point and list only when none is held.
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_MouseDownDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one MouseDown handler and unadvises exactly that helper's connection.
        /// </summary>
        public void remove_MouseDown(__SonicClickUltra_MouseDownEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_MouseDownDelegate != null && helper.m_MouseDownDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            // The cookie identifies this connection to the control; other helpers'
                            // cookies are left untouched.
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a KeyUp handler, adding one helper and one advisory connection.
        /// </summary>
        public void add_KeyUp(__SonicClickUltra_KeyUpEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_KeyUpDelegate = handler;
                // After this line the registration is complete: the helper is advised, holds its
                // cookie and delegate, and is listed.
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one KeyUp handler by equality with the stored delegate.
        /// </summary>
        public void remove_KeyUp(__SonicClickUltra_KeyUpEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        // KeyDown and KeyPress helpers fail the null test here and are skipped.
                        if (helper.m_KeyUpDelegate != null && helper.m_KeyUpDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a KeyPress handler on the shared connection point.
        /// </summary>
        public void add_KeyPress(__SonicClickUltra_KeyPressEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                // If the connection point was released and rebuilt since an earlier add, this
                // Advise call goes to the new connection point.
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_KeyPressDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one KeyPress handler, releasing the connection point when the list empties.
        /// </summary>
        public void remove_KeyPress(__SonicClickUltra_KeyPressEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_KeyPressDelegate != null && helper.m_KeyPressDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Example: the list is [KeyPress helper, KeyDown helper] and the
                            // KeyPress one is removed. count was 2, so the connection point stays
                            // for the KeyDown helper.
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a KeyDown handler with its own helper and cookie.
        /// </summary>
        public void add_KeyDown(__SonicClickUltra_KeyDownEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Only the KeyDown field is set, which keeps this helper invisible to every
                // remove_ method except remove_KeyDown.
                helper.m_KeyDownDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one KeyDown handler.
        /// </summary>
        public void remove_KeyDown(__SonicClickUltra_KeyDownEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_KeyDownDelegate != null && helper.m_KeyDownDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Together with the line above, this returns the provider to its
                                // state before any add, ready for Init on the next registration.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a DblClick handler. A separate helper is used even if a Click handler uses the
        /// same delegate target.
        /// </summary>
        public void add_DblClick(__SonicClickUltra_DblClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Stored on the helper, not on the provider, so each registration carries its own
                // handler.
                helper.m_DblClickDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one DblClick handler, searching every helper in list order until a match is
        /// found.
        /// </summary>
        public void remove_DblClick(__SonicClickUltra_DblClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_DblClickDelegate != null && helper.m_DblClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Example: the list is [DblClick helper] alone. Its removal empties
                            // the list, so the connection point is released.
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Registers a Click handler, the last of the event pairs, with the same lazy lookup and
        /// per-handler Advise as the others.
        /// </summary>
        public void add_Click(__SonicClickUltra_ClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __SonicClickUltra_SinkHelper helper = new __SonicClickUltra_SinkHelper();
                m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Remove_Click can now find this helper by equality with handler.
                helper.m_ClickDelegate = handler;
                m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unregisters one Click handler. After the last helper of any event is removed, the
        /// provider holds no connection point until the next add.
        /// </summary>
        public void remove_Click(__SonicClickUltra_ClickEventHandler handler)
        {
            //**synchronize
            System.Threading.Monitor.Enter(this);
            try
            {
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                int index = 0;
                if (0 < count)
                {
                    do
                    {
                        __SonicClickUltra_SinkHelper helper = (__SonicClickUltra_SinkHelper)m_aEventSinkHelpers[index];
                        if (helper.m_ClickDelegate != null && helper.m_ClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            // Unadvise ends this helper's connection before the shared connection
                            // point is possibly released below.
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                        index++;
                    } while (index < count);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Stores the container only. No COM call happens until the first add_ method runs Init.
        /// </summary>
        public __SonicClickUltra_EventProvider(object TheContainer)
        {
            // The cast to the connection point container interface throws InvalidCastException if
            // TheContainer does not support that interface, so a wrong argument fails here rather
            // than at the first add.
            m_ConnectionPointContainer = (System.Runtime.InteropServices.UCOMIConnectionPointContainer)TheContainer;
        }
        /// <summary>
        /// Runs the teardown now and keeps the garbage collector from running it again later.
        /// </summary>
        public void Dispose()
        {
            // Calls Finalize directly, so the teardown happens on the caller's thread at the time
            // of disposal.
            Finalize();
            // Tells the runtime not to run the finalizer for this instance, so the teardown above
            // is not repeated during garbage collection.
            System.GC.SuppressFinalize(this);
        }
    }
}
