/*
 * Declares managed views of COM interfaces for a help center server, and bridges two of its event
 * sources to .NET delegates. For the toolbar and connection-check events, each added handler gets
 * its own sink helper. The sink is advised on the server's connection point and forwards each
 * incoming call to the one delegate it holds. The event provider classes look up that connection
 * point on the first add and record each sink with its cookie. On remove they unadvise the
 * matching sink, releasing the connection point once the last sink is gone, and a lock on the
 * provider itself serializes add and remove calls.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Threading;
using System.Security.Permissions;

namespace HelpCenterTypeLib
{
	/// <summary>
	/// Sink object handed to the connection point's Advise, so the server calls onCommand on it
	/// through the event interface. ClassInterfaceType.None means COM clients see only the
	/// implemented event interface, with no generated class interface, and FHidden keeps the type
	/// out of type-library browsers.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public	sealed class DPCHToolBarEvents_SinkHelper: DPCHToolBarEvents
	{
		/// <summary>
		/// Set by add_onCommand only after Advise returns, and compared by remove_onCommand to find
		/// this sink. It is null between construction and that assignment, which is why onCommand
		/// checks it before calling.
		/// </summary>
		public DPCHToolBarEvents_onCommandEventHandler m_onCommandDelegate = null;

		/// <summary>
		/// Cookie returned by Advise for this sink. Unadvise needs this exact value to disconnect
		/// this sink and leave the others connected.
		/// </summary>
		public int m_dwCookie;

		/// <summary>
		/// Forwards a toolbar command to the stored delegate. With no delegate set, the call is
		/// dropped silently instead of throwing back into the server.
		/// </summary>
		public void onCommand(PCHToolBar tb, string bstrID)
		{
			if((m_onCommandDelegate != null))
			{
				m_onCommandDelegate(tb, bstrID);
			}
			return;
		}

		/// <summary>
		/// Internal, so only code in this assembly creates sinks. A cookie of zero and a null
		/// delegate mean the sink has not yet been filled in by an add method.
		/// </summary>
		internal DPCHToolBarEvents_SinkHelper()
		{
			this.m_dwCookie =  0;
			this.m_onCommandDelegate = null;
		}
	}

	internal sealed partial class DPCHToolBarEvents_EventProvider: DPCHToolBarEvents_Event, System.IDisposable
	{
		/// <summary>
		/// Cast from the source object in the constructor, and used only by Init to look up the
		/// connection point.
		/// </summary>
		private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

		/// <summary>
		/// Every advised sink, in the order added. It is null before the first add and again after
		/// the last remove, which is why remove_onCommand checks it for null.
		/// </summary>
		private System.Collections.ArrayList m_aEventSinkHelpers;

		/// <summary>
		/// Null means not connected. add_onCommand calls Init when it finds null, and remove
		/// releases and nulls it when the last sink leaves.
		/// </summary>
		private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

		/// <summary>
		/// Looks up the connection point by interface ID and starts an empty sink list. Both fields
		/// are set together, and add depends on that because it calls Advise and then Add straight
		/// after Init.
		/// </summary>
		private void Init()
		{
			System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;

			// Sixteen bytes in the Guid(byte[]) layout, passed as the outgoing interface ID to
			// FindConnectionPoint.
			System.Guid guid = new System.Guid(
				new byte [] { 
                             0x19, 0x9E, 0x7D, 
			   0xFC, 0x9E, 0x3F, 0xD3, 0x11, 0x93, 
			   0xC0, 0x00, 0xC0, 0x4F, 0x72, 0xDA, 
			   0xF7});

			this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);

			this.m_ConnectionPoint = pCP;

			this.m_aEventSinkHelpers = new System.Collections.ArrayList();
		}

		/// <summary>
		/// Each call advises a new sink, so adding the same handler twice gives two sinks and two
		/// callbacks per event. Example: with no prior handlers the connection point is null, so
		/// Init runs, Advise returns a cookie, and the list ends up holding one sink.
		/// </summary>
		public void add_onCommand(DPCHToolBarEvents_onCommandEventHandler eventHandler)
		{
			// Locks on the provider so that concurrent add and remove calls cannot interleave
			// their list and connection-point updates.
			System.Threading.Monitor.Enter(this);
			try
			{
				if((this.m_ConnectionPoint == null))
				{
					this.Init();
				}
				// The delegate is assigned after Advise, and the sink's null check covers an event
				// that arrives in between.
				DPCHToolBarEvents_SinkHelper newSink = new DPCHToolBarEvents_SinkHelper();
				int dwCookie = 0;
				this.m_ConnectionPoint.Advise(newSink, out dwCookie);
				// The cookie is stored before the sink enters the list, so any sink that remove
				// finds already carries the value Unadvise needs.
				newSink.m_dwCookie = dwCookie;
				newSink.m_onCommandDelegate = (eventHandler);
				this.m_aEventSinkHelpers.Add(newSink);
			}
			finally
			{
				// Released in finally, so an exception from Init or Advise does not leave the
				// provider locked.
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Finds the first sink whose delegate equals the handler, removes and unadvises it, and
		/// stops there. A handler added twice needs two removes, and a handler never added changes
		/// nothing. Delegate equality compares target and method, so a separately built delegate
		/// for the same method and object also matches.
		/// </summary>
		public void remove_onCommand(DPCHToolBarEvents_onCommandEventHandler eventHandler)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if((this.m_aEventSinkHelpers != null))
				{
					// Count is captured before the loop. The loop breaks right after RemoveAt, so
					// the shortened list is never indexed with the old count.
					int consize = this.m_aEventSinkHelpers.Count;
					for(int i = 0; (i < consize); i = (i + 1))
					{
						DPCHToolBarEvents_SinkHelper sink = ((DPCHToolBarEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
						if(((sink.m_onCommandDelegate != null) 
									  && sink.m_onCommandDelegate.Equals(eventHandler)))
						{
							this.m_aEventSinkHelpers.RemoveAt(i);
							this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
							// consize is the count before removal, so a value of 1 means the list
							// is now empty. Example: with two sinks, the first remove sees consize
							// 2 and keeps the connection point. The second sees 1, releases the
							// point and nulls both fields, so the next add runs Init again.
							if((consize == 1))
							{
								// ReleaseComObject drops the runtime wrapper's reference to the
								// connection point at once instead of waiting for garbage
								// collection.
								System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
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
				System.Threading.Monitor.Exit(this);
			}
		}

		/// <summary>
		/// The cast throws InvalidCastException if the object does not implement
		/// IConnectionPointContainer. No connection-point lookup happens until the first add.
		/// </summary>
		public DPCHToolBarEvents_EventProvider(object container)
		{
			this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
		}

		/// <summary>
		/// Runs the finalizer logic directly, then suppresses finalization so the garbage collector
		/// does not run it a second time.
		/// </summary>
		public void Dispose()
		{
			this.Finalize();
			System.GC.SuppressFinalize(this);
		}
	}

	/// <summary>
	/// Same sink pattern for connection-check events, but with two delegate fields. Each sink is
	/// created by one add method and receives only that method's delegate. So a sink added for
	/// onCheckDone ignores status changes, and a status sink ignores check results.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public	sealed class DPCHConnectionCheckEvents_SinkHelper: DPCHConnectionCheckEvents
	{
		/// <summary>
		/// Filled only by add_onCheckDone; sinks created by add_onStatusChange leave it null.
		/// </summary>
		public DPCHConnectionCheckEvents_onCheckDoneEventHandler m_onCheckDoneDelegate = null;

		public DPCHConnectionCheckEvents_onStatusChangeEventHandler m_onStatusChangeDelegate = null;

		public int m_dwCookie;

		/// <summary>
		/// Passes all five arguments through unchanged, including the HRESULT in hr and the context
		/// object vCtx.
		/// </summary>
		public void onCheckDone(PCHConnectionCheck obj, tagCN_URL_STATUS lStatus, int hr, string bstrURL, object vCtx)
		{
			if((m_onCheckDoneDelegate != null))
			{
				m_onCheckDoneDelegate(obj, lStatus, hr, bstrURL, vCtx);
			}
			return;
		}

		/// <summary>
		/// Dropped silently on sinks created for onCheckDone, whose status delegate stays null.
		/// </summary>
		public void onStatusChange(PCHConnectionCheck obj, tagCN_STATUS lStatus)
		{
			if((m_onStatusChangeDelegate != null))
			{
				m_onStatusChangeDelegate(obj, lStatus);
			}
			return;
		}

		/// <summary>
		/// Both delegates start null; the add method that creates the sink sets exactly one of
		/// them.
		/// </summary>
		internal DPCHConnectionCheckEvents_SinkHelper()
		{
			this.m_dwCookie =  0;
			this.m_onCheckDoneDelegate = null;
			this.m_onStatusChangeDelegate = null;
		}
	}

	internal sealed partial class DPCHConnectionCheckEvents_EventProvider: DPCHConnectionCheckEvents_Event, System.IDisposable
	{
		/// <summary>
		/// Both events on this provider share one connection point and one sink list.
		/// </summary>
		private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

		/// <summary>
		/// Holds the sinks of both events mixed together. Each remove method matches only on its
		/// own delegate field, so it skips sinks belonging to the other event.
		/// </summary>
		private System.Collections.ArrayList m_aEventSinkHelpers;

		private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

		/// <summary>
		/// Same lookup as the toolbar provider, with a different sixteen-byte interface ID.
		/// Whichever add method runs first triggers it.
		/// </summary>
		private void Init()
		{
			System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;

			System.Guid guid = new System.Guid(
				new byte [] { 
                             0x72, 0x9E, 0x7D, 
			   0xFC, 0x9E, 0x3F, 0xD3, 0x11, 0x93, 
			   0xC0, 0x00, 0xC0, 0x4F, 0x72, 0xDA, 
			   0xF7});

			this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);

			this.m_ConnectionPoint = pCP;

			this.m_aEventSinkHelpers = new System.Collections.ArrayList();
		}

		/// <summary>
		/// Advises a sink that carries only the check-done delegate. It shares the lock, the
		/// connection point and the list with add_onStatusChange.
		/// </summary>
		public void add_onCheckDone(DPCHConnectionCheckEvents_onCheckDoneEventHandler eventHandler)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if((this.m_ConnectionPoint == null))
				{
					this.Init();
				}
				DPCHConnectionCheckEvents_SinkHelper newSink = new DPCHConnectionCheckEvents_SinkHelper();
				int dwCookie = 0;
				this.m_ConnectionPoint.Advise(newSink, out dwCookie);
				newSink.m_dwCookie = dwCookie;
				newSink.m_onCheckDoneDelegate = (eventHandler);
				this.m_aEventSinkHelpers.Add(newSink);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Here consize counts sinks of both events, so the connection point is released only when
		/// the removed sink was the last of either kind. Example: with one check-done sink and one
		/// status sink, removing the check-done sink sees consize 2 and keeps the connection.
		/// </summary>
		public void remove_onCheckDone(DPCHConnectionCheckEvents_onCheckDoneEventHandler eventHandler)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if((this.m_aEventSinkHelpers != null))
				{
					int consize = this.m_aEventSinkHelpers.Count;
					for(int i = 0; (i < consize); i = (i + 1))
					{
						DPCHConnectionCheckEvents_SinkHelper sink = ((DPCHConnectionCheckEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
						if(((sink.m_onCheckDoneDelegate != null) 
									  && sink.m_onCheckDoneDelegate.Equals(eventHandler)))
						{
							this.m_aEventSinkHelpers.RemoveAt(i);
							// The sink is already out of the list before Unadvise. If Unadvise
							// throws, the list and the server disagree about this sink.
							this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
							if((consize == 1))
							{
								System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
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
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Mirror of add_onCheckDone for status changes; the new sink's check-done delegate stays
		/// null.
		/// </summary>
		public void add_onStatusChange(DPCHConnectionCheckEvents_onStatusChangeEventHandler eventHandler)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if((this.m_ConnectionPoint == null))
				{
					this.Init();
				}
				DPCHConnectionCheckEvents_SinkHelper newSink = new DPCHConnectionCheckEvents_SinkHelper();
				int dwCookie = 0;
				this.m_ConnectionPoint.Advise(newSink, out dwCookie);
				newSink.m_dwCookie = dwCookie;
				newSink.m_onStatusChangeDelegate = (eventHandler);
				this.m_aEventSinkHelpers.Add(newSink);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Same search and release rule as remove_onCheckDone, but matching on the status delegate
		/// field.
		/// </summary>
		public void remove_onStatusChange(DPCHConnectionCheckEvents_onStatusChangeEventHandler eventHandler)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if((this.m_aEventSinkHelpers != null))
				{
					int consize = this.m_aEventSinkHelpers.Count;
					for(int i = 0; (i < consize); i = (i + 1))
					{
						DPCHConnectionCheckEvents_SinkHelper sink = ((DPCHConnectionCheckEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
						if(((sink.m_onStatusChangeDelegate != null) 
									  && sink.m_onStatusChangeDelegate.Equals(eventHandler)))
						{
							this.m_aEventSinkHelpers.RemoveAt(i);
							this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
							if((consize == 1))
							{
								System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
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
				System.Threading.Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Only stores the container; Init runs later, on the first add for either event.
		/// </summary>
		public DPCHConnectionCheckEvents_EventProvider(object container)
		{
			this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
		}

		/// <summary>
		/// Same dispose sequence as the toolbar provider.
		/// </summary>
		public void Dispose()
		{
			this.Finalize();
			System.GC.SuppressFinalize(this);
		}
	}

	/// <summary>
	/// The flags mark a dual, dispatchable interface. ComImport with this GUID binds to the
	/// existing COM interface rather than defining a new one, so member order and dispatch IDs must
	/// match the server's.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E12-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
	public interface IPCHEvent
	{
		[System.Runtime.InteropServices.DispIdAttribute(135266816)]
		string Action
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266816)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Cancel is the only writable member of this interface. The setter's In attribute marshals
		/// the value one way, to the server.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(135266817)]
		bool Cancel
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266817)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
			[System.Runtime.InteropServices.DispIdAttribute(135266817)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.InAttribute()]
			set;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135266818)]
		string URL
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266818)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135266819)]
		string Frame
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266819)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135266820)]
		string Panel
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266820)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135266821)]
		string Place
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266821)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// The three context members are marshaled as interface pointers rather than BStr, so
		/// callers get COM wrappers, not strings.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(135266832)]
		IPCHHelpSessionItem CurrentContext
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266832)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135266833)]
		IPCHHelpSessionItem PreviousContext
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266833)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135266834)]
		IPCHHelpSessionItem NextContext
		{
			[System.Runtime.InteropServices.DispIdAttribute(135266834)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)]
			get;
		}
	}

	/// <summary>
	/// Dual interface with two methods, both returning nothing. StartUrlCheck takes the same URL
	/// and context parameters that onCheckDone on DPCHConnectionCheckEvents delivers.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E71-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
	public interface IPCHConnectionCheck
	{
		/// <summary>
		/// vCtx is marshaled as a VARIANT (UnmanagedType.Struct on object), so it accepts any
		/// COM-compatible value.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(135269456)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void StartUrlCheck([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrURL, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Struct)] 
			object vCtx);

		[System.Runtime.InteropServices.DispIdAttribute(135269457)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void Abort();
	}

	/// <summary>
	/// Dual interface of read-only properties and methods. CreateObject_ConnectionCheck is the
	/// member here that returns a PCHConnectionCheck object.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E70-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
	public interface IPCHConnectivity
	{
		[System.Runtime.InteropServices.DispIdAttribute(135269376)]
		bool IsAModem
		{
			[System.Runtime.InteropServices.DispIdAttribute(135269376)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135269377)]
		bool IsALan
		{
			[System.Runtime.InteropServices.DispIdAttribute(135269377)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135269378)]
		bool AutoDialEnabled
		{
			[System.Runtime.InteropServices.DispIdAttribute(135269378)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135269379)]
		bool HasConnectoid
		{
			[System.Runtime.InteropServices.DispIdAttribute(135269379)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
		}

		[System.Runtime.InteropServices.DispIdAttribute(135269380)]
		string IPAddresses
		{
			[System.Runtime.InteropServices.DispIdAttribute(135269380)]
			[MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Returns the coclass type, marshaled as an interface pointer.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(135269392)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)]
		PCHConnectionCheck CreateObject_ConnectionCheck();

		[System.Runtime.InteropServices.DispIdAttribute(135269393)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool NetworkAlive();

		/// <summary>
		/// The URL is passed as a BStr, and the result comes back as a bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(135269394)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool DestinationReachable([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrURL);

		[System.Runtime.InteropServices.DispIdAttribute(135269395)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void AutoDial([System.Runtime.InteropServices.InAttribute()] 
			bool bUnattended);

		[System.Runtime.InteropServices.DispIdAttribute(135269396)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void AutoDialHangup();

		/// <summary>
		/// vOfflineURL is marked optional and marshaled as a VARIANT, so callers may leave it out.
		/// The three string arguments before it are required BStr values.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(135269397)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void NavigateOnline([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrTargetURL, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrTopicTitle, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrTopicIntro, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Struct)] 
			object vOfflineURL);
	}

	/// <summary>
	/// Dual interface with two methods that add entries and a Display method that returns a BStr
	/// string.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E40-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
	public interface IPCHContextMenu
	{
		/// <summary>
		/// vFlags is optional and marshaled as a VARIANT, while the text and ID are required BStr
		/// strings.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(135268736)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void AddItem([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrText, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrID, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Struct)] 
			object vFlags);

		[System.Runtime.InteropServices.DispIdAttribute(135268737)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void AddSeparator();

		[System.Runtime.InteropServices.DispIdAttribute(135268738)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)]
		string Display();
	}

	/// <summary>
	/// ComVisible(false) keeps the delegate out of COM exports. Its parameter marshaling matches
	/// DPCHToolBarEvents.onCommand, so the sink passes arguments straight through.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void DPCHToolBarEvents_onCommandEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] PCHToolBar 
		tb, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] string bstrID);

	/// <summary>
	/// hr uses UnmanagedType.Error, so the HRESULT arrives as a plain int and is never turned into
	/// an exception.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void DPCHConnectionCheckEvents_onCheckDoneEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] PCHConnectionCheck 
		obj, tagCN_URL_STATUS lStatus, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Error)] int hr, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] string 
		bstrURL, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Struct)] object vCtx);

	/// <summary>
	/// Signature matches DPCHConnectionCheckEvents.onStatusChange, which the sink forwards to it.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void DPCHConnectionCheckEvents_onStatusChangeEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] PCHConnectionCheck 
		obj, tagCN_STATUS lStatus);

	/// <summary>
	/// Dispatch-only source interface. The server raises events through IDispatch with these
	/// dispatch IDs, so sinks implementing it must keep them.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E19-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	[System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
	public interface DPCHToolBarEvents
	{
		[System.Runtime.InteropServices.DispIdAttribute(135269152)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onCommand([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			PCHToolBar tb, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrID);
	}

	/// <summary>
	/// Implemented by DPCHConnectionCheckEvents_SinkHelper. The server calls both methods through
	/// IDispatch, so their dispatch IDs must match the server's.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E72-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	[System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
	public interface DPCHConnectionCheckEvents
	{
		[System.Runtime.InteropServices.DispIdAttribute(135269504)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onCheckDone([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			PCHConnectionCheck obj, tagCN_URL_STATUS lStatus, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Error)] 
			int hr, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrURL, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Struct)] 
			object vCtx);

		[System.Runtime.InteropServices.DispIdAttribute(135269505)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onStatusChange([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			PCHConnectionCheck obj, tagCN_STATUS lStatus);
	}

	/// <summary>
	/// IDispatch-only event interface whose three methods each receive the client object. A sink
	/// implementing it must keep these dispatch IDs.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E61-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	[System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
	public interface DSAFIntercomClientEvents
	{
		[System.Runtime.InteropServices.DispIdAttribute(135269715)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onVoiceConnected([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			ISAFIntercomClient safi);

		[System.Runtime.InteropServices.DispIdAttribute(135269716)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onVoiceDisconnected([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			ISAFIntercomClient safi);

		[System.Runtime.InteropServices.DispIdAttribute(135269717)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onVoiceDisabled([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			ISAFIntercomClient safi);
	}

	/// <summary>
	/// Same three event names as the client interface, but with its own dispatch IDs and a server
	/// object argument, so one sink type cannot serve both.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E63-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	[System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
	public interface DSAFIntercomServerEvents
	{
		[System.Runtime.InteropServices.DispIdAttribute(135269971)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onVoiceConnected([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			ISAFIntercomServer safi);

		[System.Runtime.InteropServices.DispIdAttribute(135269972)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onVoiceDisconnected([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			ISAFIntercomServer safi);

		[System.Runtime.InteropServices.DispIdAttribute(135269973)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onVoiceDisabled([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			ISAFIntercomServer safi);
	}

	/// <summary>
	/// lDone and lTotal are plain ints marshaled as they are. hrRes uses UnmanagedType.Error, so
	/// the completion result stays an int HRESULT.
	/// </summary>
	[System.Runtime.InteropServices.ComImport()]
	[System.Runtime.InteropServices.GuidAttribute("FC7D9E51-3F9E-11D3-93C0-00C04F72DAF7")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	[System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
	public interface DPCHPrintEngineEvents
	{
		[System.Runtime.InteropServices.DispIdAttribute(135268944)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onProgress([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			IPCHPrintEngine pchpe, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.BStr)] 
			string bstrURL, int lDone, int lTotal);

		[System.Runtime.InteropServices.DispIdAttribute(135268945)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void onComplete([System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Interface)] 
			IPCHPrintEngine pchpe, [System.Runtime.InteropServices.MarshalAsAttribute(UnmanagedType.Error)] 
			int hrRes);
	}
}
