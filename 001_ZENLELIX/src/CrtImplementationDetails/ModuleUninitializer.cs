/*
 * A process-wide stack of EventHandler callbacks that are invoked under one shared lock when the
 * current AppDomain unloads or the process exits. The static constructor creates the lock and then
 * the single instance. The instance's private constructor subscribes SingletonDomainUnload to both
 * DomainUnload and ProcessExit. AddHandler pushes handlers under the lock. At unload, the handlers
 * are run in stack order, so the one added last runs first.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.ConstrainedExecution;
using System.Security;
using System.Threading;

namespace CrtImplementationDetails
{
    class ModuleUninitializer : System.Collections.Stack
    {
        static object @lock;
        internal static ModuleUninitializer _ModuleUninitializer;

        [SecuritySafeCritical]
        internal void AddHandler(EventHandler handler)
        {
            bool lockTaken = false;
            // The try/finally is marked as a constrained execution region so the finally that
            // releases the lock is prepared before the try body runs.
            RuntimeHelpers.PrepareConstrainedRegions();
            try
            {
                RuntimeHelpers.PrepareConstrainedRegions();
                // lockTaken becomes true only once the lock is held, so the finally exits the
                // monitor only when this call entered it.
                Monitor.Enter(@lock, ref lockTaken);
                // Preparing the handler now means it is ready to run during unload, when preparing
                // code may not be possible.
                RuntimeHelpers.PrepareDelegate(handler);
                this.Push(handler);
            }
            finally
            {
                if (lockTaken)
                    Monitor.Exit(@lock);
            }
        }

        [SecurityCritical]
        static ModuleUninitializer()
        {
            // Static variable initialization
            @lock = new object();
            // The lock is assigned first, so AddHandler always has a lock object to enter on the
            // instance published here.
            _ModuleUninitializer = new ModuleUninitializer();
        }

        [SecuritySafeCritical]
        private ModuleUninitializer()
        {
            EventHandler unloadHandler = this.SingletonDomainUnload;
            AppDomain.CurrentDomain.DomainUnload += unloadHandler;
            AppDomain.CurrentDomain.ProcessExit += unloadHandler;
        }

        [SecurityCritical]
        [PrePrepareMethod]
        void SingletonDomainUnload(object source, EventArgs arguments)
        {
            {
                bool lockTaken = false;
                RuntimeHelpers.PrepareConstrainedRegions();
                try
                {
                    RuntimeHelpers.PrepareConstrainedRegions();
                    // The same lock as AddHandler, so no handler can be pushed while the stack is
                    // being walked.
                    Monitor.Enter(@lock, ref lockTaken);
                    {
                        var enumerator = GetEnumerator();
                        try
                        {
                            while (enumerator.MoveNext())
                            {
                                // Each item is cast back to EventHandler and called with the
                                // unload event's own source and arguments; if a handler throws,
                                // the remaining handlers are skipped and the outer finally still
                                // releases the lock.
                                var i = enumerator.Current;
                                ((EventHandler)i)(source, arguments);
                            }
                        }
                        finally
                        {
                            var disposable = enumerator as System.IDisposable;
                            if (disposable != null)
                            disposable.Dispose();
                        }
                    }
                }
                finally
                {
                    if (lockTaken)
                        Monitor.Exit(@lock);
                }
            }
        }
    }
}
