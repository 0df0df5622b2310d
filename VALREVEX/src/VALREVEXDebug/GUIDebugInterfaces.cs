using System;
using System.Diagnostics;
using VALREVEX.Service.Data;

namespace GUIDebug
{
	/// <summary>
	/// The GUI debug window as the client holds it (GUIDebugForm implements it).
	/// </summary>
	public interface IGUIDebugForm
	{
		bool IsShown { get; }

		void CloseForm();

		void ShowForm();

		bool IsDisposed { get; }

		/// <summary>The window's fake clock (real time unless it is set and shown).</summary>
		DateTime FakeDate { get; }

		/// <summary>The window's fake traffic-licence count (a debug display; no licence check reads it).</summary>
		FakePassportInfo FakePassport { get; }

		/// <summary>Logs a debug message (VALREVEX.GUIDebug.MessageAdded hands them on).</summary>
		void AddDebugMessage(string details, string category, StackTrace trace, DateTime time);
	}

	/// <summary>
	/// Creates the GUI debug window (GUIDebugForm.Factory).
	/// </summary>
	public interface IGUIDebugFormFactory
	{
		IGUIDebugForm CreateForm(IServer system, Func<IMonitor> monitor_creator);
	}

	/// <summary>
	/// The fake passport values of the debug window: a traffic-licence count, or null for none.
	/// </summary>
	public class FakePassportInfo
	{
		public FakePassportInfo(int? trafficLicenses)
		{
			TrafficLicenses = trafficLicenses;
		}

		public int? TrafficLicenses { get; private set; }
	}
}
