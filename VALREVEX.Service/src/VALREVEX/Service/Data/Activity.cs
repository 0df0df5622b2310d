/*
 * Wraps one CH7Activity record from the service in a read-only IActivity. Create returns null for
 * null input; otherwise the private constructor copies each field once, casting the numeric action
 * code to ActionType. All properties have private setters, so values stay fixed after
 * construction.
 */
using System;

namespace VALREVEX.Service.Data
{
	internal class Activity : IActivity
	{
		private Activity(VistaNetService.CH7Activity a)
		{
			ActivityLogID = a.ActivityLogID;
			// The cast does not check that the code is a defined ActionType member, so an unknown
			// code becomes an unnamed enum value.
			Action = (Enums.ActionType)a.Action;
			StartedAt = a.StartedAt;
			EndedAt = a.EndedAt;

			Address = a.Address;
			Unit = a.Unit;
			UserID = a.UserID;
			Local = a.Local;
			Successful = a.Successful;
			Description = a.Description;
			IP = a.IP;
			NodeID = a.NodeID;
		}
		~Activity()
		{
		}
		public static IActivity Create(VistaNetService.CH7Activity a)
		{
			if (a == null)
				return null;
			return new Activity(a);
		}
		public UInt64 ActivityLogID { get; private set; }
		public Enums.ActionType Action { get; private set; }
		public DateTime StartedAt { get; private set; }
		public DateTime EndedAt { get; private set; }
		public String Address { get; private set; }
		public String Unit { get; private set; }
		public String UserID { get; private set; }
		public Boolean Local { get; private set; }
		public Boolean Successful { get; private set; }
		public String Description { get; private set; }
		public UInt32 IP { get; private set; }
		public UInt64 NodeID { get; private set; }
	}
}
