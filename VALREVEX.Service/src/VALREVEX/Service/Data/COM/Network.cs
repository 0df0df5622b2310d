/*
 * Describes a network as a physical entity in the service's entity tree, holding the values passed
 * to its constructor. Parent and child links start empty and are exposed as live collections for
 * other code to fill. The ID is packed from the first vendor instance number.
 */
using System.Collections.Generic;

using Lextm.SharpSnmpLib;

using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Data.COM
{
	internal sealed class Network
		: INetwork
	{
		/// <summary>
		/// vendor_instance must hold at least one element, or computing ID throws.
		/// </summary>
		public Network( Server server, uint[] vendor_instance, int PhysicalID_, int[] ParentIDs_, int ParentRelPosition_, bool IsFRU_, string Description_, ObjectIdentifier VendorType_, string Name_, string SerialNumber_, string HardwareVersion_, string FirmwareVersion_, string SoftwareVersion_, string ModelName_, string Alias_ )
		{
			m_ChildrenItems = new Dictionary<int, IPhysicalEntity>();
			m_ParentItems = new List<IPhysicalEntity>();

			PhysicalID = PhysicalID_;
			ParentIDs = ParentIDs_;
			OperationalState = null;
			AlarmStatus = null;
			ParentRelPosition = ParentRelPosition_;
			IsFRU = IsFRU_;
			Description = Description_;
			VendorType = VendorType_;
			Name = Name_;
			SerialNumber = SerialNumber_;
			HardwareVersion = HardwareVersion_;
			FirmwareVersion = FirmwareVersion_;
			SoftwareVersion = SoftwareVersion_;
			ModelName = ModelName_;
			Alias = Alias_;

			// The first instance number is taken as the PathType, and both other parts are packed
			// as zero.
			ID = NodeID.Pack( ( PathType )( int )vendor_instance[0], 0, 0 );
		}

		private Dictionary<int, IPhysicalEntity> m_ChildrenItems;
		private List<IPhysicalEntity> m_ParentItems;

		public int PhysicalID { get; private set; }

		public int[] ParentIDs { get; private set; }

		public IDictionary<int, IPhysicalEntity> Children
		{
			get{ return m_ChildrenItems; }
		}

		public IList<IPhysicalEntity> Parents
		{
			get{ return m_ParentItems; }
		}

		public EntityOperState? OperationalState { get; set; }

		public EntityAlarmStatus? AlarmStatus { get; set; }

		public int ParentRelPosition { get; private set; }

		public bool IsFRU { get; private set; }

		public string Description { get; private set; }

		public ObjectIdentifier VendorType { get; private set; }

		public string Name { get; private set; }

		public string SerialNumber { get; private set; }

		public string HardwareVersion { get; private set; }

		public string FirmwareVersion { get; private set; }

		public string SoftwareVersion { get; private set; }

		public string ModelName { get; private set; }

		public string Alias { get; set; }

		/// <summary>
		/// Static, so every Network shares one list; nothing in this class adds to it.
		/// </summary>
		static List<string> m_Uris = new List<string>();

		public IEnumerable<string> Uris
		{
			get{ return m_Uris; }
		}

		/// <summary>
		/// Unlike Node, setting Alias here changes only the in-memory value and never reaches the
		/// server.
		/// </summary>
		public bool CanSetAlias
		{
			get { return false; }
		}

		public ulong ID { get; private set; }
	}
}
