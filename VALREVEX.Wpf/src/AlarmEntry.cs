/*
 * Holds one alarm record as a bindable object. Most setters store the value and then raise
 * PropertyChanged with the property's name, so any bound view rereads it. PairIndex and ID are
 * plain auto-properties and raise no event. DurationAsString is not stored; it is rebuilt from the
 * current duration on every read.
 */
using System;
using System.ComponentModel;

namespace VALREVEX
{
	public class AlarmEntry : INotifyPropertyChanged
	{
		private ulong m_AlarmLogID;

		private DateTime m_Timeline;

		private DateTime m_SetTime;

		private DateTime m_ClearTime;

		private string m_Sets;

		private TimeSpan m_Duration;

		private string m_Path;

		private string m_Unit;

		private string m_Description;

		private uint m_Priority;

		private string m_Value;

		private string m_UnitPhysicalName;

		public event PropertyChangedEventHandler PropertyChanged;

		public ulong PairIndex { get; set; }

		public ulong AlarmLogID
		{
			get
			{
				return m_AlarmLogID;
			}
			set
			{
				m_AlarmLogID = value;
				NotifyPropertyChanged("AlarmLogID");
			}
		}

		public DateTime Timeline
		{
			get
			{
				return m_Timeline;
			}
			set
			{
				m_Timeline = value;
				NotifyPropertyChanged("Timeline");
			}
		}

		public DateTime SetTime
		{
			get
			{
				return m_SetTime;
			}
			set
			{
				m_SetTime = value;
				NotifyPropertyChanged("SetTime");
			}
		}

		public DateTime ClearTime
		{
			get
			{
				return m_ClearTime;
			}
			set
			{
				m_ClearTime = value;
				NotifyPropertyChanged("ClearTime");
			}
		}

		public string Sets
		{
			get
			{
				return m_Sets;
			}
			set
			{
				m_Sets = value;
				NotifyPropertyChanged("Sets");
			}
		}

		public TimeSpan Duration
		{
			get
			{
				return m_Duration;
			}
			set
			{
				m_Duration = value;
				NotifyPropertyChanged("Duration");
			}
		}

		/// <summary>
		/// Computed on each read. Duration's setter raises only "Duration", so nothing signals a
		/// change under this name.
		/// </summary>
		public string DurationAsString => TimespanAsString(m_Duration);

		public string Path
		{
			get
			{
				return m_Path;
			}
			set
			{
				m_Path = value;
				NotifyPropertyChanged("Path");
			}
		}

		public string Unit
		{
			get
			{
				return m_Unit;
			}
			set
			{
				m_Unit = value;
				NotifyPropertyChanged("Unit");
			}
		}

		public string Description
		{
			get
			{
				return m_Description;
			}
			set
			{
				m_Description = value;
				NotifyPropertyChanged("Description");
			}
		}

		public uint Priority
		{
			get
			{
				return m_Priority;
			}
			set
			{
				m_Priority = value;
				NotifyPropertyChanged("Priority");
			}
		}

		public ulong ID { get; set; }

		public string Value
		{
			get
			{
				return m_Value;
			}
			set
			{
				m_Value = value;
				NotifyPropertyChanged("Value");
			}
		}

		public string UnitPhysicalName
		{
			get
			{
				return m_UnitPhysicalName;
			}
			set
			{
				m_UnitPhysicalName = value;
				NotifyPropertyChanged("UnitPhysicalName");
			}
		}

		/// <summary>
		/// Builds the text from the largest nonzero unit down to seconds. Once a unit is written,
		/// every smaller one follows, zero-padded to two digits. Seconds are always written after a
		/// leading colon. Example: 1 day 2h 3m 4s gives "1d.02h:03m:04s". 5m 7s gives "05m:07s".
		/// 45s alone gives ":45s".
		/// </summary>
		private static string TimespanAsString(TimeSpan ts)
		{
			int days = ts.Days;
			string text = ((days > 0) ? (days + "d.") : "");
			int hours = ts.Hours;
			if (hours > 0 || text != "")
			{
				text = text + hours.ToString("D2") + "h:";
			}
			int minutes = ts.Minutes;
			if (minutes > 0 || text != "")
			{
				text = text + minutes.ToString("D2") + "m";
			}
			return text + ":" + ts.Seconds.ToString("D2") + "s";
		}

		private void NotifyPropertyChanged(string propertyName)
		{
			// The event is copied to a local first, so the null check and the call use the same
			// delegate even if subscribers change in between.
			PropertyChangedEventHandler handler = PropertyChanged;
			if (handler != null)
			{
				handler(this, new PropertyChangedEventArgs(propertyName));
			}
		}
	}
}
