/*
 * Declares COM interop types for the ActiveLock control: a coclass whose members are carried out
 * by the COM object at matching DispIds, the dual interface _ActiveLock that lists those members,
 * and the event interface __ActiveLock with its provider. The provider casts the object it is
 * given to IConnectionPointContainer, and Init looks up the connection point for the __ActiveLock
 * event interface. Dispose or finalization then unadvises each sink helper's cookie and releases
 * that connection point.
 */
namespace galbezo
{

	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	using System.Runtime.InteropServices.ComTypes;
	using System.Collections;

	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class __ActiveLock_SinkHelper : __ActiveLock
	{
		/// <summary>
		/// Identifies this sink's subscription on the connection point; Cleanup passes it to
		/// Unadvise.
		/// </summary>
		public int m_dwCookie;
		internal __ActiveLock_SinkHelper()
		{
			this.m_dwCookie = 0;
		}
	}
	internal sealed partial class __ActiveLock_EventProvider : IDisposable, __ActiveLock_Event
	{
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Sink helpers whose cookies Cleanup unadvises; Init creates the list empty.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		private IConnectionPoint m_ConnectionPoint;
		private void Init()
		{
			IConnectionPoint point = null;
			// This GUID equals the one on the __ActiveLock interface, so FindConnectionPoint
			// returns the point for that event interface.
			Guid eventInterfaceId = new Guid("608009F6-E1FB-11D2-9BA1-0040D0002C80");
			this.m_ConnectionPointContainer.FindConnectionPoint(ref eventInterfaceId, out point);
			this.m_ConnectionPoint = point;
			this.m_aEventSinkHelpers = new ArrayList();
		}
		public __ActiveLock_EventProvider(object connectionPoint)
		{
			// The cast throws InvalidCastException if the object lacks IConnectionPointContainer;
			// Init does not run here, so m_ConnectionPoint stays null until it does.
			this.m_ConnectionPointContainer = (IConnectionPointContainer)connectionPoint;
		}
		public void Dispose()
		{
			// Disposing runs the same cleanup as finalization, then suppresses the finalizer so
			// that cleanup never runs twice. C# cannot call the finalizer itself, so both call Cleanup.
			this.Cleanup();
			GC.SuppressFinalize(this);
		}
		~__ActiveLock_EventProvider()
		{
			this.Cleanup();
		}
		private void Cleanup()
		{
			// Init never ran: there is no connection point and nothing was advised.
			if (this.m_ConnectionPoint == null)
			{
				return;
			}
			// Each subscription is removed before the connection point is released, since Unadvise
			// needs the point still held.
			foreach (__ActiveLock_SinkHelper helper in this.m_aEventSinkHelpers)
			{
				this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
			}
			Marshal.ReleaseComObject(this.m_ConnectionPoint);
		}
	}
	/// <summary>
	/// Members are extern and reach the COM object through their DispIds; ComSourceInterfaces names
	/// __ActiveLock as the event source.
	/// </summary>
	[Guid("608009F5-E1FB-11D2-9BA1-0040D0002C80"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("galbezo.__ActiveLock\0\0"), TypeLibType(TypeLibTypeFlags.FControl), ComImport]
	public class ActiveLockClass : _ActiveLock, ActiveLock, __ActiveLock_Event
	{
		// Methods
		[DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void About();
		[DispId(1)]
		public virtual extern bool RegisteredUser { [MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(2)]
		public virtual extern int UsedDays { [MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(3)]
		public virtual extern DateTime LastRunDate { [MethodImpl(MethodImplOptions.InternalCall)] get; }
	}
	/// <summary>
	/// Shares the GUID of _ActiveLock, and CoClass makes `new ActiveLock()` create an
	/// ActiveLockClass.
	/// </summary>
	[Guid("608009F4-E1FB-11D2-9BA1-0040D0002C80"), CoClass(typeof(ActiveLockClass)), ComImport]
	public interface ActiveLock : _ActiveLock, __ActiveLock_Event
	{
	}
	[Guid("608009F6-E1FB-11D2-9BA1-0040D0002C80"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden), ComImport]
	public interface __ActiveLock
	{
	}
	/// <summary>
	/// Links the event interface to __ActiveLock_EventProvider, which serves its subscriptions.
	/// </summary>
	[ComEventInterface(typeof(__ActiveLock), typeof(__ActiveLock_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
	public interface __ActiveLock_Event
	{
	}
	
	[Guid("608009F4-E1FB-11D2-9BA1-0040D0002C80"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), ComImport]
	public interface _ActiveLock
	{
		// Methods
		[DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
		void About();
		[DispId(1)]
		bool RegisteredUser { [MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(2)]
		int UsedDays { [MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(3)]
		DateTime LastRunDate { [MethodImpl(MethodImplOptions.InternalCall)] get; }
	}
}
