/*
 * Exception the wrapper throws when a volume check or job fails, or a job is already running.
 */
using System;

namespace udefrag_wrapper
{
	public class UdefragException : Exception
	{
		/// <summary>
		/// The message is either native error text or a fixed wrapper message.
		/// </summary>
		public UdefragException(string message) : base(message)
		{
		}
	}
}
