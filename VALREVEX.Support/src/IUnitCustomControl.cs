using System;
using System.Collections.Generic;
using VALREVEX.Service.Data;

namespace VALREVEX
{
	/// <summary>
	/// The contract of a unit screen (VB UnitBaseControl, 020), as the client's unit window, the GUI
	/// debug window and the snap-in use it: the unit shown (and its companion and the server), the
	/// screen's debug information, configure / undo / cancel, copy / paste, print, sleep / awake and
	/// the screen's events.
	/// </summary>
	public interface IUnitCustomControl
	{
		IUnit Unit { get; set; }

		IUnit UnitCompanion { get; set; }

		IServer H7System { get; set; }

		IList<string> GetDebugInfoCategories();

		string GetDebugInfo(string category);

		event ValueChangeHandler OnValueChanged;

		event PassErrorHandler OnError;

		event NavigateHandler OnNavigate;

		bool CanConfigure { get; }

		bool CanUndo { get; }

		bool CanConfigureBothSides { get; }

		bool CanPaste(byte UnitType, byte UnitOption);

		void RefreshGroup();

		void Configure(bool BothSides, ref Array IndicesArray, ref Array ValuesArray);

		/// <summary>The last Configure changes the unit's Rack/Shelf/Slot: the view reloads after it.</summary>
		bool UpdatePhysLocation { get; }

		void ConfigureDone(ConfigureResult result);

		void Undo(ref Array IndicesArray, ref Array ValuesArray);

		void Cancel();

		void Copy(ref IList<InventoryItem> Data);

		void Paste(int IdByte, int Opt, IList<InventoryItem> Data);

		void Sleep();

		void Awake();

		void Print();
	}

	/// <summary>A value of a unit screen or of one of its datapoint controls changed.</summary>
	public delegate void ValueChangeHandler();

	/// <summary>An error of a unit screen or datapoint control, with where it happened.</summary>
	public delegate void PassErrorHandler(Exception ex, string Comment);

	/// <summary>The unit screen asks to go to its unit (a double click on the unit name).</summary>
	public delegate void NavigateHandler();

	/// <summary>
	/// Result of a configure (write) the unit window reports back to its screen and the screen to
	/// its controls. The other names the controls use stand for one of the first five.
	/// </summary>
	public enum ConfigureResult
	{
		Success,
		Failed,
		Cancelled,
		// nothing was written (no edit, still pending, or the values only need to be read again)
		NoChange,
		// too many password attempts: the write was refused and the screen keeps its undo entry
		PasswordLimit,
		aborted = Cancelled,
		Accepted = Success,
		AccessDenied = Failed,
		Ack = Success,
		AllWritesSuccessful = Success,
		Applied = Success,
		Apply = Success,
		ApplyError = Failed,
		Cancel = Cancelled,
		Canceled = Cancelled,
		cnfgFailure = Failed,
		cnfgSuccess = Success,
		Complete = Success,
		Completed = Success,
		CompletedWithErrors = Failed,
		ConfigureAccepted = Success,
		ConfigureComplete = Success,
		Configured = Success,
		ConfigureFailure = Failed,
		ConfigureRejected = Failed,
		Discard = Cancelled,
		Done = Success,
		fail = Failed,
		Failure = Failed,
		InProgress = NoChange,
		MismatchResults = Failed,
		Nak = Failed,
		None = NoChange,
		NotDone = Failed,
		Nothing = NoChange,
		NothingToDo = NoChange,
		OK = Success,
		Okay = Success,
		Partial = Failed,
		PartialSuccess = Failed,
		Quiet = NoChange,
		ReadNeeded = NoChange,
		Rejected = Failed,
		StageSuccessful = Success,
		Submitted = Success,
		Succeeded = Success,
		SuccessAndRefresh = Success,
		timeout = Failed,
		Undo = Cancelled,
		Undone = Cancelled,
		valrevexConfigureCompleted = Success,
		valrevexConfigureFailed = Failed,
		valrevexCrFailed = Failed,
		valrevexCrSuccess = Success,
		valrevexPCC_ConfigureFailed = Failed,
		valrevexPCC_ConfigureSuccess = Success,
		valrevexResultFailed = Failed,
		valrevexResultOk = Success,
		ValueChanged = NoChange,
		waiting = NoChange,
	}
}
