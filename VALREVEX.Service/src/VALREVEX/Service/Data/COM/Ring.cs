using System.Collections.Generic;
using System.Runtime.InteropServices;

using Lextm.SharpSnmpLib;

using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Data.COM
{
	/// <summary>
	/// A ring group entity of the inventory tree. Its ID is the packed ring ID of its vendor
	/// instance; positions go to the COM ring, fetched lazily by Name.
	/// </summary>
	internal sealed class Ring
		: IRing
	{
		private Server m_Server;
		private VistaNetService.CH7Ring m_H7Ring_ = null;
		private Dictionary<int, IPhysicalEntity> m_ChildrenItems = new Dictionary<int, IPhysicalEntity>();
		private List<IPhysicalEntity> m_ParentItems = new List<IPhysicalEntity>();
		static List<string> m_Uris = new List<string>();
		private string m_alias;

		public Ring( Server server, uint[] vendor_instance, int PhysicalID_, int[] ParentIDs_, int ParentRelPosition_, bool IsFRU_, string Description_, ObjectIdentifier VendorType_, string Name_, string SerialNumber_, string HardwareVersion_, string FirmwareVersion_, string SoftwareVersion_, string ModelName_, string Alias_ )
		{
			m_Server = server;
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
			m_alias = Alias_;
			ID = vendor_instance[0];
		}

		~Ring()
		{
			if( m_H7Ring_ != null && Marshal.IsComObject( m_H7Ring_ ) )
				Marshal.ReleaseComObject( m_H7Ring_ );
			m_H7Ring_ = null;
			m_Server = null;
		}

		private VistaNetService.CH7Ring H7Ring
		{
			get
			{
				lock( this )
				{
					if( m_H7Ring_ != null )
						return m_H7Ring_;
				}
				VistaNetService.CH7Ring h7ring = m_Server.GetRingByPhysicalName( Name );
				lock( this )
				{
					if( m_H7Ring_ == null )
						m_H7Ring_ = h7ring;
					return m_H7Ring_;
				}
			}
		}

		public int PhysicalID { get; private set; }
		public int[] ParentIDs { get; private set; }
		public IDictionary<int, IPhysicalEntity> Children { get { return m_ChildrenItems; } }
		public IList<IPhysicalEntity> Parents { get { return m_ParentItems; } }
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
		public IEnumerable<string> Uris { get { return m_Uris; } }

		public bool CanSetAlias
		{
			get { return true; }
		}

		public string Alias
		{
			get { return m_alias; }
			set
			{
				m_alias = value;
				m_Server.SetAlias( PhysicalID, value );
			}
		}

		public ulong ID { get; private set; }

		public void SetPositions( int SysX, int SysY )
		{
			H7Ring.SetPositions( ( short )SysX, ( short )SysY );
		}

		public int SysX { get { return H7Ring.SysX; } }

		public int SysY { get { return H7Ring.SysY; } }
	}
}
