/*
 * Combines cancel tracking, progress reporting, step progress and a geoprocessing message callback
 * in one creatable COM object. All members are InternalCall externs, so values such as the check
 * time, message text and progress range are held by the COM object, not in .NET fields.
 * IProgressor and IStepProgressor both declare Message, Show, Step and Hide, so the public members
 * and the explicit IStepProgressor members are separate entry points, and which one a call reaches
 * depends on the interface reference the caller holds. Init and GetJobMessages tie the object to
 * an IJobTracker and its messages.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{
	[Guid("F6FAB3C2-2427-4F83-8A20-CAC94B817975")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPServerTrackCancelClass : GPServerTrackCancel, IGPServerTrackCancel, ITrackCancel, IProgressor, IStepProgressor, IGPMessagesCallback
	{
		public virtual extern int CheckTime
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Takes and returns an IProgressor, so another progressor can be attached even though this
		/// object implements IProgressor itself.
		/// </summary>
		public virtual extern IProgressor Progressor
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Cancel();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Reset();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Continue();

		public virtual extern bool ProcessMessages
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// The window handle crosses as a 32-bit int, and the interval is given in milliseconds.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void StartTimer([In] int hWnd, [In] int milliseconds);

		public virtual extern bool TimerFired
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void StopTimer();

		public virtual extern bool CancelOnClick
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		public virtual extern bool CancelOnKeyPress
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		public virtual extern string Message
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Show();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Step();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Hide();

		/// <summary>
		/// Reached only through an IStepProgressor reference; the public Message property is a
		/// separate entry point.
		/// </summary>
		extern string IStepProgressor.Message
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IStepProgressor.Show();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IStepProgressor.Step();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IStepProgressor.Hide();

		/// <summary>
		/// MinRange, MaxRange, StepValue and Position are plain ints with no checks on the managed
		/// side, so any range rules are kept by the COM object.
		/// </summary>
		public virtual extern int MinRange
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		public virtual extern int MaxRange
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		public virtual extern int StepValue
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		public virtual extern int Position
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int OffsetPosition([In] int offsetValue);

		/// <summary>
		/// Callback entry point for IGPMessagesCallback: each IGPMessage is handed in as an
		/// interface pointer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void MessageAdded([In] [MarshalAs(UnmanagedType.Interface)] IGPMessage Message);

		/// <summary>
		/// Init takes the IJobTracker this object works with; GetJobMessages takes no JobID, unlike
		/// GPServerLPClass.GetJobMessages, so its answer can come only from state held by the COM
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Init([In] [MarshalAs(UnmanagedType.Interface)] IJobTracker pJobTracker);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IJobMessages GetJobMessages();
	}
}
