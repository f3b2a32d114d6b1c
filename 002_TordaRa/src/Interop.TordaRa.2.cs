using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security.Permissions;
using System.Collections;

namespace TordaRa
{
	internal sealed partial class IVFVideoEditXEvents_EventProvider : IDisposable 
	{
		private void Init() 
		{
			IConnectionPoint tmp;
			// Identifies the outgoing event interface whose connection point is looked up. Every
			// sink helper is advised on this one point.
			System.Guid guid = new System.Guid(new Byte[] {0xfa,0xe3,0x9a,0xe6,0x1f,0x59,0xf8,0x42,0xb1,0x8,0x36,0xad,0x8f,0xde,0xe9,0x14});
			// A failing lookup surfaces as an exception, so m_ConnectionPoint stays null and the
			// next add runs Init again.
			m_ConnectionPointContainer.FindConnectionPoint(ref guid,out tmp);
			m_ConnectionPoint = (IConnectionPoint) tmp;
			// Init runs only when m_ConnectionPoint is null, which happens before the first add or
			// after the last removal, so replacing the list never drops a live helper.
			m_aEventSinkHelpers = new ArrayList();
		}
		public void add_OnError(IVFVideoEditXEvents_OnErrorEventHandler handler) 
		{
			// Adds and removes on this instance are serialized, so the list and the connection
			// point always change together.
			lock (this) 
			{
				if (m_ConnectionPoint == null) 
				{
					this.Init();
				} 
				// Each add gets its own sink helper and cookie, even for a handler that is already
				// subscribed.
				IVFVideoEditXEvents_SinkHelper sinkHelper = new IVFVideoEditXEvents_SinkHelper();
				Int32 cookie;
				// The helper is recorded only after Advise succeeds. If Advise throws, the list is
				// left unchanged. The cookie is kept because Unadvise needs it.
				m_ConnectionPoint.Advise(sinkHelper,out cookie); 
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_OnErrorDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		public void remove_OnError(IVFVideoEditXEvents_OnErrorEventHandler handler) 
		{
			lock(this) 
			{
				// A null list means nothing was ever added or the last handler was removed, so
				// removal is then a no-op.
				if (m_aEventSinkHelpers != null) 
				{
					// The loop breaks right after a removal, so the count taken here is never used
					// to index the shrunken list.
					int cnt = m_aEventSinkHelpers.Count;
					for (int index = 0; index < cnt; index++) 
					{
						IVFVideoEditXEvents_SinkHelper sinkHelper = (IVFVideoEditXEvents_SinkHelper) m_aEventSinkHelpers[index];
						// Only the first helper whose delegate equals the handler is removed. A
						// handler added twice must be removed twice. A handler that was never
						// added, or a null one, changes nothing.
						if (sinkHelper.m_OnErrorDelegate != null && sinkHelper.m_OnErrorDelegate.Equals(handler)) 
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							// cnt was read before RemoveAt, so 1 means the list is now empty. The
							// connection point is released and both fields are cleared, and the
							// next add starts over through Init.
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
		/// Follows the same pattern as add_OnError, storing the handler in the motion slot.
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
		/// Matches only helpers that carry a motion delegate, so handlers for other events are
		/// never removed here.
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
		public IVFVideoEditXEvents_EventProvider(Object container)
		{
			// Only the container is kept here. The connection point is looked up on the first add.
			// The cast throws if the object does not implement IConnectionPointContainer.
			m_ConnectionPointContainer = (IConnectionPointContainer)container;

		}
		public void Dispose()
		{
			this.Finalize();
			System.GC.SuppressFinalize(this);
		}
	}
}
