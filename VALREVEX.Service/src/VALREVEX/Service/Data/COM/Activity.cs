/*
 * Adapts a CH7Activity record into a read-only IActivity. The private constructor copies each
 * field once, so later reads never touch the source object. Create is the only way to build one,
 * and it turns a null record into null.
 */
using System;
using VALREVEX.Service.Enums;

using VistaNetService;

namespace VALREVEX.Service.Data.COM
{
	internal class Activity
		: IActivity
	{
		~Activity()
		{
		}

		private Activity( CH7Activity a )
		{
			ActivityLogID = a.ActivityLogID;
			// The numeric code is cast straight to ActionType, so a value with no named member
			// still passes through unchanged.
			Action = ( ActionType )a.Action;
			StartedAt = a.StartedAt;
			EndedAt = a.EndedAt;
			Address = a.Address;
			Unit = a.Unit;
			UserID = a.UserID;
			Local = a.Local;
			Successful = a.Successful;
			Description = a.Description;
			Details = a.Details;
			IP = a.IP;
			NodeID = a.NodeID;
		}

		public ulong ActivityLogID { get; private set; }

		public ActionType Action { get; private set; }

		public DateTime StartedAt { get; private set; }

		public DateTime EndedAt { get; private set; }

		public string Address { get; private set; }

		public string Unit { get; private set; }

		public string UserID { get; private set; }

		public bool Local { get; private set; }

		public bool Successful { get; private set; }

		public string Description { get; private set; }

		public string Details { get; private set; }

		public uint IP { get; private set; }

		public ulong NodeID { get; private set; }

		public static IActivity Create( CH7Activity a )
		{
			if( a == null )
				return null;

			return new Activity( a );
		}
	}
}
