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
            bool local_lockTaken = false;
            RuntimeHelpers.PrepareConstrainedRegions();
            try
            {
                RuntimeHelpers.PrepareConstrainedRegions();
                Monitor.Enter(@lock, ref local_lockTaken);
                RuntimeHelpers.PrepareDelegate(handler);
                this.Push(handler);
            }
            finally
            {
                if (local_lockTaken)
                    Monitor.Exit(@lock);
            }
        }

        [SecurityCritical]
        static ModuleUninitializer()
        {
            // Static variable initialization
            @lock = new object();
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
                bool local_lockTaken = false;
                RuntimeHelpers.PrepareConstrainedRegions();
                try
                {
                    RuntimeHelpers.PrepareConstrainedRegions();
                    Monitor.Enter(@lock, ref local_lockTaken);
                    {
                        var mm = GetEnumerator();
                        try
                        {
                            while (mm.MoveNext())
                            {
                                var i = mm.Current;
                                ((EventHandler)i)(source, arguments);
                            }
                        }
                        finally
                        {
                            var _i_dtor = mm as System.IDisposable;
                            if (_i_dtor != null)
                            _i_dtor.Dispose();
                        }
                    }
                }
                finally
                {
                    if (local_lockTaken)
                        Monitor.Exit(@lock);
                }
            }
        }
    }
}
