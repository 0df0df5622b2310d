// VALREVEX.GUIDebug: the debug-message channel the data layer (COM.Unit) and the VB unit screens
// write to and the GUI debug window (019 GUIDebugForm, via its AddDebugMessage) shows. The message
// is built only while someone listens, which is why callers pass a function.
using System;
using System.Diagnostics;
using System.Linq;

namespace VALREVEX
{
	public static class GUIDebug
	{
		public enum Levels
		{
			Error = 0,
			Info = 1,
			Debug = 2,
			ExtraDebug = 3,
		}

		/// <summary>A message: details, category, the caller's stack and the time.</summary>
		public delegate void MessageHandler(string details, string category, StackTrace trace, DateTime time);

		/// <summary>Raised for each message at or below MaxLevel; the debug window subscribes.</summary>
		public static event MessageHandler MessageAdded;

		/// <summary>Highest level delivered.</summary>
		public static Levels MaxLevel = Levels.ExtraDebug;

		public static void AddMessage(Func<object[]> message, Levels level)
		{
			var handler = MessageAdded;
			if (handler == null || level > MaxLevel || message == null)
				return;
			var parts = message() ?? new object[0];
			handler(string.Join(" ", parts.Select(p => Convert.ToString(p))), level.ToString(), new StackTrace(1, false), DateTime.Now);
		}

		public static void AddMessage(Func<object> message, string category, StackTrace trace)
		{
			var handler = MessageAdded;
			if (handler == null || message == null)
				return;
			handler(Convert.ToString(message()), category, trace ?? new StackTrace(1, false), DateTime.Now);
		}
	}
}
