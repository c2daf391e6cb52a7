/*
 * Turns the toolbar and connection-check COM source interfaces into .NET events. ComEventInterface
 * links each _Event interface to an event-provider class. Each provider implements those events
 * explicitly and passes every += and -= on to its add_ or remove_ method. A provider holds one
 * connection point and a list of sink helpers, each carrying its advise cookie. Finalize walks
 * that list under the provider's lock, unadvises each cookie, releases the connection point and
 * clears both fields.
 */
using System;
using System.Runtime.InteropServices;

namespace HelpCenterTypeLib
{
	/// <summary>
	/// The managed events of the DPCHToolBarEvents source interface. On a COM object the runtime
	/// hands a subscription to DPCHToolBarEvents_EventProvider, which advises a sink for it.
	/// </summary>
	[System.Runtime.InteropServices.ComEventInterface(typeof(DPCHToolBarEvents), typeof(DPCHToolBarEvents_EventProvider))]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
	[System.Runtime.InteropServices.ComVisible(false)]
	public interface DPCHToolBarEvents_Event
	{
		event DPCHToolBarEvents_onCommandEventHandler onCommand;
	}

	/// <summary>
	/// Same pattern as the toolbar interface, except that one provider serves both of these events.
	/// </summary>
	[System.Runtime.InteropServices.ComEventInterface(typeof(DPCHConnectionCheckEvents), typeof(DPCHConnectionCheckEvents_EventProvider))]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
	[System.Runtime.InteropServices.ComVisible(false)]
	public interface DPCHConnectionCheckEvents_Event
	{
		event DPCHConnectionCheckEvents_onCheckDoneEventHandler onCheckDone;

		event DPCHConnectionCheckEvents_onStatusChangeEventHandler onStatusChange;
	}

	internal sealed partial class DPCHToolBarEvents_EventProvider
	{
		/// <summary>
		/// Explicit implementation, so the event can only be reached through a
		/// DPCHToolBarEvents_Event reference, as the tests do. Each handler goes to add_onCommand
		/// or remove_onCommand unchanged.
		/// </summary>
		event DPCHToolBarEvents_onCommandEventHandler DPCHToolBarEvents_Event.onCommand
		{
			add
			{
				this.add_onCommand(value);
			}
			remove
			{
				this.remove_onCommand(value);
			}
		}

		/// <summary>
		/// Unadvises every sink still listed and releases the connection point, as remove_onCommand
		/// does for the last one.
		/// </summary>
		public void Finalize()
		{
			// The monitor is taken on the provider itself and released in the finally block. An
			// exception from Unadvise or ReleaseComObject therefore cannot leave the provider
			// locked.
			System.Threading.Monitor.Enter(this);
			try
			{
				// This is null before anything was advised and after an earlier teardown. A second
				// Finalize call falls through and does nothing.
				if((this.m_ConnectionPoint != null))
				{
					int consize = this.m_aEventSinkHelpers.Count;
					for(int i = 0; (i < consize); i = (i + 1))
					{
						DPCHToolBarEvents_SinkHelper sink = ((DPCHToolBarEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
						// Each helper's cookie is the value returned when its sink was advised.
						// Unadvising that cookie detaches exactly that sink.
						this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
					}
					System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
					// Both fields are cleared after the release, so the released connection point
					// is never used again.
					this.m_ConnectionPoint = null;
					this.m_aEventSinkHelpers = null;
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
	}

	internal sealed partial class DPCHConnectionCheckEvents_EventProvider
	{
		/// <summary>
		/// Explicit implementation again, so subscribers need a DPCHConnectionCheckEvents_Event
		/// reference.
		/// </summary>
		event DPCHConnectionCheckEvents_onCheckDoneEventHandler DPCHConnectionCheckEvents_Event.onCheckDone
		{
			add
			{
				this.add_onCheckDone(value);
			}
			remove
			{
				this.remove_onCheckDone(value);
			}
		}

		/// <summary>
		/// onStatusChange has its own add_ and remove_ pair. Removing a handler here leaves
		/// onCheckDone subscriptions alone, and the reverse also holds.
		/// </summary>
		event DPCHConnectionCheckEvents_onStatusChangeEventHandler DPCHConnectionCheckEvents_Event.onStatusChange
		{
			add
			{
				this.add_onStatusChange(value);
			}
			remove
			{
				this.remove_onStatusChange(value);
			}
		}

		/// <summary>
		/// Unadvises every sink still listed, whichever event it serves, and releases the
		/// connection point.
		/// </summary>
		public void Finalize()
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if((this.m_ConnectionPoint != null))
				{
					// The count is read once. The loop only reads the list and does not change it.
					int consize = this.m_aEventSinkHelpers.Count;
					for(int i = 0; (i < consize); i = (i + 1))
					{
						DPCHConnectionCheckEvents_SinkHelper sink = ((DPCHConnectionCheckEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
						this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
					}
					System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
					this.m_ConnectionPoint = null;
					this.m_aEventSinkHelpers = null;
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
	}
}
