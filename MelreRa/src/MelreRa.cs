/*
 * Turns FPError calls from a COM connection point into .NET delegate calls. The provider wraps an
 * event source that must be an IConnectionPointContainer. The first handler added looks up a
 * single connection point by a fixed interface id and creates the sink list. Each handler gets its
 * own sink helper, which is advised on that point and keeps its cookie so removal or Dispose can
 * unadvise it. The add, remove and Dispose methods lock on the provider instance. Removing the
 * last sink, or disposing, releases the point and clears the list, so a later add starts again
 * from the lookup.
 */
namespace MelreRa
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __MivolixFPControl_SinkHelper : __MivolixFPControl
    {
        /// <summary>
        /// Stays null until add_FPError sets it, which happens after Advise; an FPError call that
        /// arrives in between is dropped by the null check below.
        /// </summary>
        public __MivolixFPControl_FPErrorEventHandler m_FPErrorDelegate;
        public int m_dwCookie;

        /// <summary>
        /// The COM source calls this through the sink interface; the ref arguments go straight to
        /// the delegate, so any changes it makes flow back to the caller.
        /// </summary>
        public void FPError(ref short errorNumber, ref int errorData)
        {
            if (this.m_FPErrorDelegate != null)
            {
                this.m_FPErrorDelegate(ref errorNumber, ref errorData);
            }
        }

        internal __MivolixFPControl_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_FPErrorDelegate = null;
        }
    }

    internal sealed class __MivolixFPControl_EventProvider : __MivolixFPControl_Event, IDisposable
    {
        private IConnectionPointContainer m_ConnectionPointContainer;
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;

        public void add_FPError(__MivolixFPControl_FPErrorEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                // The point is null on first use and again after the last handler is removed or
                // after Dispose, so Init runs in each of those cases.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __MivolixFPControl_SinkHelper helper = new __MivolixFPControl_SinkHelper();
                int cookie = 0;
                // Advise hands back the cookie that Unadvise needs later, so it is stored on the
                // helper.
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_FPErrorDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        private void Init()
        {
            Guid guid;
            IConnectionPoint ppCP = null;
            guid = new Guid(new byte[] {
                30, 0x8a, 0xc1, 0x66, 0x93, 0x25, 0x40, 0x44, 150, 0x90, 0x1d, 0x70, 0xcb, 0x5b, 0x5d, 0x76
             });
            // Asks the container for the connection point matching the fixed id above; every later
            // sink is advised on this one point.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out ppCP);
            this.m_ConnectionPoint = (IConnectionPoint)ppCP;
            this.m_aEventSinkHelpers = new ArrayList();
        }

        public void remove_FPError(__MivolixFPControl_FPErrorEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    // Only the first sink whose delegate equals the handler is removed before the
                    // loop breaks, so a handler added twice needs two removals.
                    for (int i = 0; i < count; i++)
                    {
                        __MivolixFPControl_SinkHelper sink = (__MivolixFPControl_SinkHelper)this.m_aEventSinkHelpers[i];
                        if ((sink.m_FPErrorDelegate != null) && sink.m_FPErrorDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                            // count was read before RemoveAt, so a value of 1 means the list is
                            // now empty and the point can be released.
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        public __MivolixFPControl_EventProvider(object eventSource)
        {
            // The cast throws InvalidCastException if the source does not implement
            // IConnectionPointContainer.
            this.m_ConnectionPointContainer = (IConnectionPointContainer)eventSource;
        }
        public void Dispose()
        {
            Monitor.Enter(this);
            try
            {
                // If the point is already null, for example on a second Dispose, nothing is
                // unadvised or released.
                if (this.m_ConnectionPoint != null)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        foreach (__MivolixFPControl_SinkHelper sink in this.m_aEventSinkHelpers)
                        {
                            this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                        }
                    }
                    // Released only after every stored cookie has been unadvised.
                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
            GC.SuppressFinalize(this);
        }
    }
}
