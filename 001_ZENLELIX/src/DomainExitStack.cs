/*
 * Keeps one process-wide stack of shutdown callbacks. RegisterHandler pushes handlers under
 * syncRoot. The static constructor builds the single Instance, whose constructor subscribes
 * OnDomainExit to both DomainUnload and ProcessExit.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.ConstrainedExecution;
using System.Security;
using System.Threading;

internal class DomainExitStack : Stack
{
	private static object syncRoot;

	internal static DomainExitStack Instance;

	[SecuritySafeCritical]
	internal void RegisterHandler(EventHandler handler)
	{
		bool lockTaken = false;
		RuntimeHelpers.PrepareConstrainedRegions();
		try
		{
			RuntimeHelpers.PrepareConstrainedRegions();
			Monitor.Enter(syncRoot, ref lockTaken);
			// Prepares the handler ahead of time so that its code is ready when OnDomainExit later
			// runs it inside a constrained region.
			RuntimeHelpers.PrepareDelegate(handler);
			Push(handler);
		}
		finally
		{
			if (lockTaken)
			{
				Monitor.Exit(syncRoot);
			}
		}
	}

	[SecurityCritical]
	static DomainExitStack()
	{
		syncRoot = new object();
		Instance = new DomainExitStack();
	}

	[SecuritySafeCritical]
	private DomainExitStack()
	{
		EventHandler value = new EventHandler(OnDomainExit);
		AppDomain.CurrentDomain.DomainUnload += value;
		AppDomain.CurrentDomain.ProcessExit += value;
	}

	[PrePrepareMethod]
	[SecurityCritical]
	private void OnDomainExit(object sender, EventArgs e)
	{
		bool lockTaken = false;
		RuntimeHelpers.PrepareConstrainedRegions();
		try
		{
			RuntimeHelpers.PrepareConstrainedRegions();
			Monitor.Enter(syncRoot, ref lockTaken);
			// Stack enumeration yields the newest entry first, so if A then B were registered, B
			// runs before A.
			foreach (EventHandler item in this)
			{
				item(sender, e);
			}
		}
		finally
		{
			if (lockTaken)
			{
				Monitor.Exit(syncRoot);
			}
		}
	}
}
