using System;
using System.Runtime.InteropServices;
using System.Threading;

namespace udefrag_wrapper
{
	public enum UdefragOperationType
	{
		VOLUME_ANALYSIS = 0,
		VOLUME_DEFRAGMENTATION = 1,
		VOLUME_OPTIMIZATION = 2,
	}
	
	public delegate void UdefragCallbackDelegate(UdefragProgress progress);

	public delegate void UdefragTerminateDelegate(ref bool abort);

	public class UdefragProgress
	{
		private int _completion_status;
		private double _percentage;
		private long _files;
		private long _directories;
		private long _compressed;
		private long _fragmented;
		private decimal _fragments;
		private decimal _total_space;
		private decimal _free_space;
		private decimal _mft_size;
		private UdefragOperationType _current_operation;
		private string _error_description = string.Empty;
		private long _pass_number;
		private decimal _clusters_to_process;
		private decimal _processed_clusters;
		private decimal _moved_clusters;
		private decimal _total_moves;

		public UdefragProgress()
		{
		}

		public double Percentage
		{
			get { return _percentage; }
			internal set { _percentage = value; }
		}

		public int CompletionStatus
		{
			get { return _completion_status; }
			internal set { _completion_status = value; }
		}

		public string ErrorDescription
		{
			get { return _error_description; }
			internal set { _error_description = value; }
		}

		public long Files
		{
			get { return _files; }
			internal set { _files = value; }
		}
		
		public long Directories
		{
			get { return _directories; }
			internal set	{ _directories = value; }
		}

		public long Compressed
		{
			get { return _compressed; }
			internal set { _compressed = value; }
		}

		public long Fragmented
		{
			get { return _fragmented; }
			internal set { _fragmented = value; }
		}

		public decimal Fragments
		{
			get { return _fragments; }
			internal set { _fragments = value; }
		}

		public decimal TotalSpace
		{
			get { return _total_space; }
			internal set { _total_space = value; }
		}

		public decimal FreeSpace
		{
			get { return _free_space; }
			internal set { _free_space = value; }
		}

		public decimal MftSize
		{
			get { return _mft_size; }
			internal set { _mft_size = value; }
		}

		public UdefragOperationType CurrentOperation
		{
			get { return _current_operation; }
			internal set { _current_operation = value; }
		}

		public long PassNumber
		{
			get { return _pass_number; }
			internal set { _pass_number = value; }
		}

		public decimal ClustersToProcess
		{
			get { return _clusters_to_process; }
			internal set { _clusters_to_process = value; }
		}

		public decimal ProcessedClusters
		{
			get { return _processed_clusters; }
			internal set { _processed_clusters = value; }
		}

		public decimal MovedClusters
		{
			get { return _moved_clusters; }
			internal set { _moved_clusters = value; }
		}

		public decimal TotalMoves
		{
			get { return _total_moves; }
			internal set { _total_moves = value; }
		}
	}

	/// <summary>
	/// Class provides functions of Udefrag library 
	/// for Microsoft Windows.
	/// </summary>
	public class Udefrag
	{
		private static object _lockObj = new Object();

		/// <summary>
		/// Runs a job.
		/// </summary>
		/// <param name="path">Volume path: c:, c: or c:\ for entire volume; c:\windows for a folder,
		/// c:\boot.ini for a file; combined form [c:\;c:\windows;c:\boot.ini]</param>
		/// <param name="jobType">Job id</param>
		/// <returns>Job statistics.</returns>
		private static UdefragProgressInfo RunJob(
			string path, 
			UdefragJobType jobType, 
			UdefragCallbackDelegate callback, 
			UdefragTerminateDelegate terminate)
		{
			if(!Monitor.TryEnter(_lockObj))
				throw new UdefragException(MSG_JOB_IN_PROGRESS);
			
			try
			{
				path = path.Trim();
				char volume_letter = path[0];

				/*
				* Builtin cygwin setenv implementation
				* as well as SetEnvironmentVariable function
				* from Microsoft .Net framework do not treat
				* the environment variables as UTF-8. As result
				* such variables could not be properly read 
				* within the native part of the program, because
				* it assumes that they are UTF-8.
				* 
				* Therefore we should not assign the environment
				* variable if the path to process is defined just 
				* by a single letter. This affects the kernel 
				* limitation if any filter bigger than 8191 characters
				* is set. We assume that such situation 
				* will never arise.
				*/
				bool resetEnv = false;
				if(path.Length > 3)
				{
					System.Environment.SetEnvironmentVariable("UD_IN_FILTER", path);
					resetEnv = true;
				}
				
				try
				{
					int rc = udefrag_validate_volume(volume_letter, 0);
					if (rc != 0)
						throw new UdefragException(udefrag_get_error_description(rc));

					// setup callbacks
					udefrag_progress_callback progress_cb = 
						new udefrag_progress_callback(update_progress);
					udefrag_terminate_callback terminate_cb =
						new udefrag_terminate_callback(Udefrag.terminate);
				
					// create event signaling that the job is finished
					ManualResetEvent evt = new ManualResetEvent(false);
					
					// hints for callbacks
					CallbackInfo info = new CallbackInfo(evt, progress_cb, terminate_cb, callback, terminate);
					
					// keep the managed object reachable from unmanaged code
					GCHandle handle = GCHandle.Alloc(info);
					try
					{
						// run the job
						rc = udefrag_start_job(
							volume_letter, jobType, 0, 0, progress_cb, terminate_cb, 
							GCHandle.ToIntPtr(handle)
						);
						if (rc != 0)
							throw new UdefragException(udefrag_get_error_description(rc));
					
						// waits for the completion of the job
						evt.WaitOne();
						if(info.ProgressInfo.completion_status < 0)
							throw new UdefragException(udefrag_get_error_description(info.ProgressInfo.completion_status));
					}
					finally
					{
						handle.Free();
					}

					// return job statistics
					return info.ProgressInfo;
				}
				finally
				{
					if(resetEnv)
					{
						System.Environment.SetEnvironmentVariable("UD_IN_FILTER", string.Empty);
					}
				}
			}
			finally
			{
				Monitor.Exit(_lockObj);
			}
		}
		
		/// <summary>
		/// Calculates percentage of fragmentation.
		/// </summary>
		/// <param name="path">Volume path: c:, c: or c:\ for entire volume; c:\windows for a folder,
		/// c:\boot.ini for a file; combined form [c:\;c:\windows;c:\boot.ini]</param>
		/// <returns>Fragmentation percentage in the range of 0-100.</returns>
		public static double AnalyzeVolume(string path, UdefragCallbackDelegate callback, UdefragTerminateDelegate terminate)
		{
			double percent = 0;
			UdefragProgressInfo info = RunJob(path, UdefragJobType.ANALYSIS_JOB, callback, terminate);
			if(info.files > 0)
			{
				percent = (100.0 * info.fragmented) / info.files;
			} 
			else
			{
				throw new UdefragException(
					string.Format(MSG_INVALID_NUMBER_OF_FILES, info.files)
				);
			}
			return percent;
		}

		/// <summary>
		/// Defragments a volume.
		/// </summary>
		/// <param name="path">Volume path: c:, c: or c:\ for entire volume; c:\windows for a folder,
		/// c:\boot.ini for a file; combined form [c:\;c:\windows;c:\boot.ini]</param>
		public static void DefragVolume(string path, UdefragCallbackDelegate callback, UdefragTerminateDelegate terminate)
		{
			RunJob(path, UdefragJobType.DEFRAGMENTATION_JOB, callback, terminate);
		}

		/// <summary>
		/// Provides progress_callback function for C Udefrag library.
		/// </summary>
		/// <param name="progress_info"></param>
		private static void update_progress(
			ref UdefragProgressInfo progress_info, 
			IntPtr p)
		{
			try
			{
				// restore context
				GCHandle gc_handle = GCHandle.FromIntPtr(p);
				CallbackInfo info = (CallbackInfo)gc_handle.Target;

				// save progress info
				info.ProgressInfo = progress_info;

				try
				{
					// notify
					if (info.Callback != null)
					{
						UdefragProgress progress = new UdefragProgress();

						progress.CompletionStatus = progress_info.completion_status;
						if(progress.CompletionStatus < 0)
						{
							progress.ErrorDescription = udefrag_get_error_description(progress.CompletionStatus);
						} 
						else
						{
							progress.ErrorDescription = string.Empty;
						}

						progress.Percentage = progress_info.percentage;

						progress.ClustersToProcess = progress_info.clusters_to_process;

						progress.Compressed = (long)progress_info.compressed;
						switch((char)progress_info.current_operation)
						{
							/*
								* Defragger treats unknown operation as ANALYSIS job,
								* so we will avoid misconceptions by replacing it by spec. values.
								*/
							case (char)'A': progress.CurrentOperation = UdefragOperationType.VOLUME_ANALYSIS; break;
							case (char)'D': progress.CurrentOperation = UdefragOperationType.VOLUME_DEFRAGMENTATION; break;
							case (char)'O': progress.CurrentOperation = UdefragOperationType.VOLUME_OPTIMIZATION; break;
							default:
								progress.CurrentOperation = (UdefragOperationType)progress_info.current_operation;
								break;
						}
						progress.Directories = (long)progress_info.directories;
						progress.Files = (long)progress_info.files;
						progress.Fragmented = (long)progress_info.fragmented;
						progress.Fragments = progress_info.fragments;
						progress.FreeSpace = progress_info.free_space;
						progress.MftSize = progress_info.mft_size;
						progress.MovedClusters = progress_info.moved_clusters;
						progress.PassNumber = (long)progress_info.pass_number;
						progress.ProcessedClusters = progress_info.processed_clusters;
						progress.TotalSpace = progress_info.total_space;
						progress.TotalMoves = progress_info.total_moves;

						info.Callback(progress);
					}
				}
				catch
				{
					/* safely ignore all errors we may get in callback function */
				}

				// set stop event in the case of failure or completion
				if(progress_info.completion_status != 0)
				{
					info.EventFinish.Set();
				}
			}
			catch
			{
				/* 
				 * safely ignore all errors we may get in callback function,
				 * we shouldn't pass any exceptions to unmanaged code 
				 */
			}
		}
		
		/// <summary>
		/// Provides terminator_callback function for C Udefrag library.
		/// </summary>
		private static int terminate(IntPtr p)
		{
			try
			{
				GCHandle gc_handle = GCHandle.FromIntPtr(p);
				CallbackInfo info = (CallbackInfo)gc_handle.Target;

				bool abort = false;

				try
				{
					// notify
					if (info.Terminate != null)
					{
						info.Terminate(ref abort);
					}
				}
				catch
				{
					/* safely ignore all errors we may get in callback function */
				}

				return abort ? 1 : 0;
			}
			catch
			{
				/* safely ignore all the errors we may get here */
			}
			return 0;
		}

		class CallbackInfo
		{
			private ManualResetEvent _evt;
			private UdefragProgressInfo _info;
			private udefrag_progress_callback _progress_cb;
			private udefrag_terminate_callback _terminate_cb;
			private UdefragCallbackDelegate _callback;
			private UdefragTerminateDelegate _terminate;

			public CallbackInfo(
				ManualResetEvent evt,
				udefrag_progress_callback progress_cb,
				udefrag_terminate_callback terminate_cb,
				UdefragCallbackDelegate callback,
				UdefragTerminateDelegate terminate)
			{
				_evt = evt;
				_progress_cb = progress_cb;
				_terminate_cb = terminate_cb;
				_callback = callback;
				_terminate = terminate;
				_info = new UdefragProgressInfo();
			}

			public ManualResetEvent EventFinish
			{
				get { return _evt; }
			}

			public UdefragProgressInfo ProgressInfo
			{
				get { return _info; }
				set { _info = value; }
			}

			public UdefragCallbackDelegate Callback
			{
				get { return _callback; }
				set { _callback = value; }
			}

			public UdefragTerminateDelegate Terminate
			{
				get { return _terminate; }
				set { _terminate = value; }
			}
		}

		private const string MSG_INVALID_NUMBER_OF_FILES = "Invalid number of files found: {0}";
		private const string MSG_JOB_IN_PROGRESS = "There is a job already in progress";

		#region C Udefrag Library Interface

		private enum UdefragJobType
		{
			ANALYSIS_JOB = 0,
			DEFRAGMENTATION_JOB = 1,
			FULL_OPTIMIZATION_JOB = 2,
			QUICK_OPTIMIZATION_JOB = 3,
			MFT_OPTIMIZATION_JOB = 4,
		}

		private struct UdefragProgressInfo
		{
			public uint files;
			public uint directories;
			public uint compressed;
			public uint fragmented;
			public ulong fragments;
			public ulong total_space;
			public ulong free_space;
			public ulong mft_size;
			public UdefragOperationType current_operation;
			public uint pass_number;
			public ulong clusters_to_process;
			public ulong processed_clusters;
			public double percentage;
			public int completion_status;
			public IntPtr cluster_map;
			public int cluster_map_size;
			public ulong moved_clusters;
			public ulong total_moves;
		}

		private delegate void udefrag_progress_callback(ref UdefragProgressInfo progress_info, IntPtr p);
		private delegate int udefrag_terminate_callback(IntPtr p);

		[DllImport("udefrag")]
		private static extern int udefrag_start_job(char volume_letter, 
			UdefragJobType jobType, int flags, int cluster_map_size,
			udefrag_progress_callback callback,
			udefrag_terminate_callback terminator, IntPtr p);

		[DllImport("udefrag", EntryPoint = "udefrag_get_error_description")]
		private static extern IntPtr udefrag_get_error_description_ptr(int error_code);

		private static string udefrag_get_error_description(int error_code)
		{
			return Marshal.PtrToStringAnsi(udefrag_get_error_description_ptr(error_code));
		}

		[DllImport("udefrag")]
		private static extern int udefrag_validate_volume(char volume_letter, int skip_removable);

		#endregion
	}
}
