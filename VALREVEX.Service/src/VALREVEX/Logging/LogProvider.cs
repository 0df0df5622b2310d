// VALREVEX.ILogProvider and TextLogProvider: the program's log, written from CEntry (creates a
// TextLogProvider for the LogFile setting) and the LogFile callers in 012 and 017.
using System;
using System.Diagnostics;
using System.IO;

namespace VALREVEX
{
	public interface ILogProvider : IDisposable
	{
		void LogError(Exception e);
		void LogError(string message);
		void DebugEntry(string message);
		void WriteEntry(string message, EventLogEntryType type);
		void WriteEntry(Exception e, EventLogEntryType type);
	}

	/// <summary>
	/// Appends time-stamped lines to a text file. With no file name (the LogFile setting absent) it
	/// writes to the trace listeners only.
	/// </summary>
	public sealed class TextLogProvider : ILogProvider
	{
		private readonly object m_Lock = new object();
		private StreamWriter m_Writer;

		public TextLogProvider(string fileName)
		{
			FileName = fileName;
			if (!string.IsNullOrWhiteSpace(fileName))
			{
				var dir = Path.GetDirectoryName(Path.GetFullPath(fileName));
				if (!string.IsNullOrEmpty(dir))
					Directory.CreateDirectory(dir);
				m_Writer = new StreamWriter(fileName, true) { AutoFlush = true };
			}
		}

		public string FileName { get; private set; }

		public void LogError(Exception e)
		{
			WriteEntry(e, EventLogEntryType.Error);
		}

		public void LogError(string message)
		{
			WriteEntry(message, EventLogEntryType.Error);
		}

		public void DebugEntry(string message)
		{
			Write("Debug", message);
		}

		public void WriteEntry(string message, EventLogEntryType type)
		{
			Write(type.ToString(), message);
		}

		public void WriteEntry(Exception e, EventLogEntryType type)
		{
			Write(type.ToString(), e == null ? "(null exception)" : e.ToString());
		}

		private void Write(string level, string message)
		{
			var line = string.Format("{0:yyyy-MM-dd HH:mm:ss.fff}\t{1}\t{2}", DateTime.Now, level, message);
			lock (m_Lock)
			{
				if (m_Writer != null)
					m_Writer.WriteLine(line);
				else
					Trace.WriteLine(line);
			}
		}

		public void Dispose()
		{
			lock (m_Lock)
			{
				if (m_Writer != null)
					m_Writer.Dispose();
				m_Writer = null;
			}
		}
	}
}
