/*
 * Turns one tab-separated alarm record into a read-only IAlarm. CreateFromTsvString returns null
 * for a null string and otherwise parses the fields by fixed position. A record with fewer than
 * eleven fields, or a number field that is not numeric, throws from the constructor instead of
 * giving a partial alarm.
 */
using System;

namespace VALREVEX.Service.Data.COM
{
	internal class Alarm
		: IAlarm
	{
		~Alarm()
		{
		}

		private static char[] m_FieldSeperator = new char[] { '\t' };

		private Alarm( string a )
		{
			string[] fields = a.Split( m_FieldSeperator );

			AlarmLogID = UInt64.Parse( fields[ 0 ] );
			ID = UInt64.Parse( fields[ 1 ] );
			// Both timestamps arrive as Unix-time integers and are converted through
			// VALREVEX.Static.FromUnixTime.
			ulong _setat = UInt64.Parse( fields[ 2 ] );
			SetAt = VALREVEX.Static.FromUnixTime( _setat );
			ulong _cleareat = UInt64.Parse( fields[ 3 ] );
			ClearedAt = VALREVEX.Static.FromUnixTime( _cleareat );
			// A cleared time of zero means the alarm is still active; IsSet is derived from the
			// raw number, not from the converted ClearedAt.
			IsSet = _cleareat == 0;
			Address = fields[ 4 ];
			UnitType = fields[ 5 ];
			Description = fields[ 6 ];
			Value = fields[ 7 ];
			Priority = UInt32.Parse( fields[ 8 ] );
			RepeatCount = UInt32.Parse( fields[ 9 ] );
			UnitPhysicalName = fields[ 10 ];
		}

		public ulong AlarmLogID { get; private set; }

		public ulong ID { get; private set; }

		public DateTime SetAt { get; private set; }

		public DateTime ClearedAt { get; private set; }

		public bool IsSet { get; private set; }

		public string Address { get; private set; }

		public string UnitType { get; private set; }

		public string Description { get; private set; }

		public string Value { get; private set; }

		public uint Priority { get; private set; }

		public uint RepeatCount { get; private set; }

		public string UnitPhysicalName { get; private set; }

		public static IAlarm CreateFromTsvString( string a )
		{
			if( a == null )
				return null;

			return new Alarm( a );
		}
	}
}
