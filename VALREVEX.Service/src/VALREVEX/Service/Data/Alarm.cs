/*
 * Turns one tab-separated alarm line into a read-only IAlarm. CreateFromTsvString returns null for
 * null input; otherwise the constructor splits on tabs and reads ten fields by position. The two
 * timestamps are converted through Static.FromUnixTime.
 */
using System;

namespace VALREVEX.Service.Data
{
	internal class Alarm : IAlarm
	{
		private Alarm(string a)
		{
			String[] fields = a.Split(m_FieldSeperator);
			// Fields are taken by index, so a line with fewer than ten fields throws
			// IndexOutOfRangeException, and a non-numeric numeric field makes Parse throw.
			AlarmLogID = UInt64.Parse(fields[0]);
			ID = UInt64.Parse(fields[1]);
			UInt64 SetAt = UInt64.Parse(fields[2]);
			this.SetAt = VALREVEX.Static.FromUnixTime(SetAt);
			UInt64 ClearedAt = UInt64.Parse(fields[3]);
			this.ClearedAt = VALREVEX.Static.FromUnixTime(ClearedAt);
			// A raw cleared time of 0 marks an alarm still active, so field 3 as "0" gives IsSet
			// true.
			IsSet = (ClearedAt == 0);
			Address = fields[4];
			UnitType = fields[5];
			Description = fields[6];
			Value = fields[7];
			Priority = UInt32.Parse(fields[8]);
			RepeatCount = UInt32.Parse(fields[9]);
		}
		~Alarm()
		{
		}
		static char[] m_FieldSeperator = { '\t' };
		public static IAlarm CreateFromTsvString(String a)
		{
			if (a == null)
				return null;
			return new Alarm(a);
		}
		public UInt64 AlarmLogID { get; private set; }
		public UInt64 ID { get; private set; }
		public DateTime SetAt { get; private set; }
		public DateTime ClearedAt { get; private set; }
		public Boolean IsSet { get; private set; }
		public String Address { get; private set; }
		public String UnitType { get; private set; }
		public String Description { get; private set; }
		public String Value { get; private set; }
		public UInt32 Priority { get; private set; }
		public UInt32 RepeatCount { get; private set; }
	}
}
