/*
 * Bridges events from a COM connection-point source to .NET delegates. Each added handler gets its
 * own sink helper, which is advised on the connection point; the helper keeps the returned cookie
 * and the one delegate it should call. The connection point is looked up lazily on the first add
 * through the container passed to the constructor. It is released, and both the point and the
 * helper list are reset to null, when the last helper is removed, so a later add looks it up
 * again. The adds, removes and Finalize share that state under lock(this); Dispose runs Finalize
 * to unadvise whatever is left.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security.Permissions;
using System.Collections;

namespace TordaRa
{
	internal sealed partial class IVFVideoEditXEvents_EventProvider : IDisposable 
	{
		/// <summary>
		/// Called only from the add methods when m_ConnectionPoint is null, so it runs on the first
		/// add and again after a remove has reset the state.
		/// </summary>
		private void Init() 
		{
			IConnectionPoint tmp;
			System.Guid guid = new System.Guid(new Byte[] {0xfa,0xe3,0x9a,0xe6,0x1f,0x59,0xf8,0x42,0xb1,0x8,0x36,0xad,0x8f,0xde,0xe9,0x14});
			// FindConnectionPoint takes the interface Guid by ref, as the
			// IConnectionPointContainer signature requires.
			m_ConnectionPointContainer.FindConnectionPoint(ref guid,out tmp);
			// A non-null m_ConnectionPoint is the test that lets later adds skip Init.
			m_ConnectionPoint = tmp;
			m_aEventSinkHelpers = new ArrayList();
		}
		/// <summary>
		/// Each call advises a fresh helper, so adding the same handler twice gives two
		/// subscriptions with two cookies, and the handler runs twice per event.
		/// </summary>
		public void add_OnError(IVFVideoEditXEvents_OnErrorEventHandler handler) 
		{
			// Locking the provider serialises adds, removes and Finalize over the shared point and
			// list.
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				// The cookie from Advise is the only key Unadvise accepts later, so it is stored
				// on the helper before the helper joins the list.
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				// Only the OnError field is set, so this helper's other six methods do nothing
				// when the source fires them.
				sinkHelper.m_OnErrorDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Removes at most one subscription: the first helper, in add order, whose OnError delegate
		/// equals handler; an unknown handler, or a null list before any add, changes nothing.
		/// </summary>
		public void remove_OnError(IVFVideoEditXEvents_OnErrorEventHandler handler) 
		{
			lock(this) 
			{
				if (m_aEventSinkHelpers != null) 
				{
					// cnt is the count before removal; the loop breaks right after RemoveAt, so
					// the shifted indices are never read.
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						// Delegate Equals compares target and method, so a newly built delegate
						// for the same method and instance still matches; helpers made for other
						// events have null here and are skipped.
						if (sinkHelper.m_OnErrorDelegate != null && sinkHelper.m_OnErrorDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							// cnt == 1 means this was the only helper for any event; with one
							// OnError and one OnStop helper, removing OnError leaves the point
							// advised.
							if (cnt == 1) 
							{
								// Releasing and nulling both fields sends the next add back
								// through Init.
								Marshal.ReleaseComObject(m_ConnectionPoint);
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
		/// Same steps as add_OnError, storing the delegate in m_OnMotionDelegate.
		/// </summary>
		public void add_OnMotion(IVFVideoEditXEvents_OnMotionEventHandler handler) 
		{
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_OnMotionDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Same as remove_OnError but matches on m_OnMotionDelegate; the last-helper check still
		/// counts helpers of every event.
		/// </summary>
		public void remove_OnMotion(IVFVideoEditXEvents_OnMotionEventHandler handler) 
		{
			lock(this) 
			{
				if (m_aEventSinkHelpers != null) 
				{
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						if (sinkHelper.m_OnMotionDelegate != null && sinkHelper.m_OnMotionDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (cnt == 1) 
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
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
		/// Same steps as add_OnError, storing the delegate in m_OnVideoFrameHDelegate.
		/// </summary>
		public void add_OnVideoFrameH(IVFVideoEditXEvents_OnVideoFrameHEventHandler handler) 
		{
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_OnVideoFrameHDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Matches on m_OnVideoFrameHDelegate; otherwise as remove_OnError.
		/// </summary>
		public void remove_OnVideoFrameH(IVFVideoEditXEvents_OnVideoFrameHEventHandler handler) 
		{
			lock(this) 
			{
				if (m_aEventSinkHelpers != null) 
				{
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						if (sinkHelper.m_OnVideoFrameHDelegate != null && sinkHelper.m_OnVideoFrameHDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (cnt == 1) 
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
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
		/// Same steps as add_OnError, storing the delegate in m_OnVideoFrameIDelegate.
		/// </summary>
		public void add_OnVideoFrameI(IVFVideoEditXEvents_OnVideoFrameIEventHandler handler) 
		{
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_OnVideoFrameIDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Matches on m_OnVideoFrameIDelegate; otherwise as remove_OnError.
		/// </summary>
		public void remove_OnVideoFrameI(IVFVideoEditXEvents_OnVideoFrameIEventHandler handler) 
		{
			lock(this) 
			{
				if (m_aEventSinkHelpers != null) 
				{
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						if (sinkHelper.m_OnVideoFrameIDelegate != null && sinkHelper.m_OnVideoFrameIDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (cnt == 1) 
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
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
		/// Same steps as add_OnError, storing the delegate in m_OnProgressDelegate.
		/// </summary>
		public void add_OnProgress(IVFVideoEditXEvents_OnProgressEventHandler handler) 
		{
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_OnProgressDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Matches on m_OnProgressDelegate; otherwise as remove_OnError.
		/// </summary>
		public void remove_OnProgress(IVFVideoEditXEvents_OnProgressEventHandler handler) 
		{
			lock(this) 
			{
				if (m_aEventSinkHelpers != null) 
				{
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						if (sinkHelper.m_OnProgressDelegate != null && sinkHelper.m_OnProgressDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (cnt == 1) 
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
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
		/// Same steps as add_OnError, storing the delegate in m_OnStartDelegate.
		/// </summary>
		public void add_OnStart(IVFVideoEditXEvents_OnStartEventHandler handler) 
		{
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_OnStartDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Matches on m_OnStartDelegate; otherwise as remove_OnError.
		/// </summary>
		public void remove_OnStart(IVFVideoEditXEvents_OnStartEventHandler handler) 
		{
			lock(this) 
			{
				if (m_aEventSinkHelpers != null) 
				{
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						if (sinkHelper.m_OnStartDelegate != null && sinkHelper.m_OnStartDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (cnt == 1) 
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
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
		/// Same steps as add_OnError, storing the delegate in m_OnStopDelegate.
		/// </summary>
		public void add_OnStop(IVFVideoEditXEvents_OnStopEventHandler handler) 
		{
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_OnStopDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Matches on m_OnStopDelegate; otherwise as remove_OnError.
		/// </summary>
		public void remove_OnStop(IVFVideoEditXEvents_OnStopEventHandler handler) 
		{
			lock(this) 
			{
				if (m_aEventSinkHelpers != null) 
				{
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						if (sinkHelper.m_OnStopDelegate != null && sinkHelper.m_OnStopDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (cnt == 1) 
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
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
		/// The cast throws InvalidCastException if container is not a connection-point container;
		/// no connection point is looked up until the first add.
		/// </summary>
		public IVFVideoEditXEvents_EventProvider(Object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;

		}
		/// <summary>
		/// Runs the unadvise-and-release cleanup in Finalize, then GC.SuppressFinalize marks the
		/// object so the runtime skips finalization for it.
		/// </summary>
		public void Dispose()
		{
			this.Finalize();
			System.GC.SuppressFinalize(this);
		}
	}
}
namespace TordaRa
{
	/// <summary>
	/// The outgoing event interface of the control; its IID is the one Init looks up.
	/// </summary>
	[Guid("e69ae3fa-591f-42f8-b108-36ad8fdee914")]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface IVFVideoEditXEvents
	{
		/// <summary>
		/// Events arrive through IDispatch by dispatch id, so these numbers, not the method names,
		/// decide which method a fired event reaches.
		/// </summary>
		[DispId(1)]
		void OnError([MarshalAs(UnmanagedType.BStr)] string errorText);
		[DispId(2)]
		void OnMotion(int level, [MarshalAs(UnmanagedType.BStr)] string matrix);
		/// <summary>
		/// Differs from OnVideoFrameI only in taking the frame as uint instead of int.
		/// </summary>
		[DispId(3)]
		void OnVideoFrameH(uint frame, int startTime, int stopTime);
		[DispId(4)]
		void OnVideoFrameI(int frame, int startTime, int stopTime);
		[DispId(5)]
		void OnProgress(int progress);
		[DispId(6)]
		void OnStart();
		[DispId(7)]
		void OnStop();
	}

	/// <summary>
	/// Each delegate mirrors the matching interface method, and the sink helper passes the
	/// arguments through unchanged.
	/// </summary>
	public delegate void IVFVideoEditXEvents_OnErrorEventHandler(string errorText);
	public delegate void IVFVideoEditXEvents_OnMotionEventHandler(int level, string matrix);
	public delegate void IVFVideoEditXEvents_OnVideoFrameHEventHandler(uint frame, int startTime, int stopTime);
	public delegate void IVFVideoEditXEvents_OnVideoFrameIEventHandler(int frame, int startTime, int stopTime);
	public delegate void IVFVideoEditXEvents_OnProgressEventHandler(int progress);
	public delegate void IVFVideoEditXEvents_OnStartEventHandler();
	public delegate void IVFVideoEditXEvents_OnStopEventHandler();

	/// <summary>
	/// Links this event interface to the source interface and the provider type, so the runtime can
	/// route event add and remove on the COM object to the provider's add_ and remove_ methods.
	/// </summary>
	[ComEventInterface(typeof(IVFVideoEditXEvents), typeof(IVFVideoEditXEvents_EventProvider))]
	public interface IVFVideoEditXEvents_Event
	{
		event IVFVideoEditXEvents_OnErrorEventHandler OnError;
		event IVFVideoEditXEvents_OnMotionEventHandler OnMotion;
		event IVFVideoEditXEvents_OnVideoFrameHEventHandler OnVideoFrameH;
		event IVFVideoEditXEvents_OnVideoFrameIEventHandler OnVideoFrameI;
		event IVFVideoEditXEvents_OnProgressEventHandler OnProgress;
		event IVFVideoEditXEvents_OnStartEventHandler OnStart;
		event IVFVideoEditXEvents_OnStopEventHandler OnStop;
	}

	/// <summary>
	/// One helper is advised per added handler; it calls the one delegate the provider set on it.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	internal sealed class IVFVideoEditXEvents_SinkHelper : IVFVideoEditXEvents
	{
		/// <summary>
		/// Cookie returned by Advise for this helper; remove and Finalize pass it to Unadvise.
		/// </summary>
		public int m_dwCookie;
		/// <summary>
		/// The provider sets one of these seven fields per helper and leaves the rest null.
		/// </summary>
		public IVFVideoEditXEvents_OnErrorEventHandler m_OnErrorDelegate;
		public IVFVideoEditXEvents_OnMotionEventHandler m_OnMotionDelegate;
		public IVFVideoEditXEvents_OnVideoFrameHEventHandler m_OnVideoFrameHDelegate;
		public IVFVideoEditXEvents_OnVideoFrameIEventHandler m_OnVideoFrameIDelegate;
		public IVFVideoEditXEvents_OnProgressEventHandler m_OnProgressDelegate;
		public IVFVideoEditXEvents_OnStartEventHandler m_OnStartDelegate;
		public IVFVideoEditXEvents_OnStopEventHandler m_OnStopDelegate;

		/// <summary>
		/// Each method checks only its own delegate, so a helper advised for one event ignores
		/// calls for the others.
		/// </summary>
		public void OnError(string errorText)
		{
			if (m_OnErrorDelegate != null) m_OnErrorDelegate(errorText);
		}
		public void OnMotion(int level, string matrix)
		{
			if (m_OnMotionDelegate != null) m_OnMotionDelegate(level, matrix);
		}
		public void OnVideoFrameH(uint frame, int startTime, int stopTime)
		{
			if (m_OnVideoFrameHDelegate != null) m_OnVideoFrameHDelegate(frame, startTime, stopTime);
		}
		public void OnVideoFrameI(int frame, int startTime, int stopTime)
		{
			if (m_OnVideoFrameIDelegate != null) m_OnVideoFrameIDelegate(frame, startTime, stopTime);
		}
		public void OnProgress(int progress)
		{
			if (m_OnProgressDelegate != null) m_OnProgressDelegate(progress);
		}
		public void OnStart()
		{
			if (m_OnStartDelegate != null) m_OnStartDelegate();
		}
		public void OnStop()
		{
			if (m_OnStopDelegate != null) m_OnStopDelegate();
		}
	}

	internal sealed partial class IVFVideoEditXEvents_EventProvider
	{
		/// <summary>
		/// Set once by the constructor; the point and the list stay null until the first add and go
		/// back to null after the last remove.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		private IConnectionPoint m_ConnectionPoint;
		private ArrayList m_aEventSinkHelpers;

#pragma warning disable 465
		/// <summary>
		/// Unadvises every helper and releases the point; failures are swallowed.
		/// </summary>
		public void Finalize()
#pragma warning restore 465
		{
			lock (this)
			{
				// A null point means nothing was added or every helper was removed, so there is
				// nothing to unadvise.
				if (m_ConnectionPoint == null)
				{
					return;
				}
				// One try covers the loop and the release, so the first call that throws ends the
				// cleanup, and no later Unadvise or the release runs.
				try
				{
					foreach (IVFVideoEditXEvents_SinkHelper sinkHelper in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					Marshal.ReleaseComObject(m_ConnectionPoint);
				}
				catch (Exception)
				{
				}
			}
		}
	}
}
