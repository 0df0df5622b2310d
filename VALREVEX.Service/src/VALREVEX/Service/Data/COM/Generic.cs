using System.Collections.Generic;

using Lextm.SharpSnmpLib;

using VALREVEX.Service.Enums;

namespace VALREVEX.Service.Data.COM
{
	/// <summary>
	/// An inventory entity of a vendor type the data layer has no class for (the root, the craft
	/// connection, ...): a plain record filled by the server, with no COM object behind it.
	/// </summary>
	internal sealed class Generic
		: IPhysicalEntity
	{
		private readonly Dictionary<int, IPhysicalEntity> m_ChildrenItems = new Dictionary<int, IPhysicalEntity>();
		private readonly List<IPhysicalEntity> m_ParentItems = new List<IPhysicalEntity>();

		public int PhysicalID { get; set; }
		public int[] ParentIDs { get; set; }
		public IDictionary<int, IPhysicalEntity> Children { get { return m_ChildrenItems; } }
		public IList<IPhysicalEntity> Parents { get { return m_ParentItems; } }
		public EntityOperState? OperationalState { get; set; }
		public EntityAlarmStatus? AlarmStatus { get; set; }
		public int ParentRelPosition { get; set; }
		public bool IsFRU { get; set; }
		public string Description { get; set; }
		public ObjectIdentifier VendorType { get; set; }
		public string Name { get; set; }
		public string SerialNumber { get; set; }
		public string HardwareVersion { get; set; }
		public string FirmwareVersion { get; set; }
		public string SoftwareVersion { get; set; }
		public string ModelName { get; set; }
		public string Alias { get; set; }
		public IEnumerable<string> Uris { get; set; }
		public bool CanSetAlias { get; set; }
	}
}
