/*
 * Represents a network node in the physical entity tree. Its descriptive fields are fixed at
 * construction, while positioning, tie and maintenance operations are forwarded to a COM CH7Node.
 * That COM object is found through the Server by physical Name on first use and cached until the
 * finalizer releases it. Tie data crosses the COM boundary as vector-encoded strings: NodeTieInfos
 * and GetNodeTies parse them into NodeTieItem lists, and SetTie encodes them in the same
 * four-field order.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Extensions;

using Lextm.SharpSnmpLib;

using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Data.COM
{
	internal sealed class Node
		: INode
	{
		private Server m_Server = null;
		private VistaNetService.CH7Node m_H7Node_ = null;
		private Dictionary<int, IPhysicalEntity> m_ChildrenItems = new Dictionary<int, IPhysicalEntity>();
		private List<IPhysicalEntity> m_ParentItems = new List<IPhysicalEntity>();
		/// <summary>
		/// The list passed to the constructor is exposed as Uris without copying, so changes made
		/// by its owner show through.
		/// </summary>
		private List<string> m_Uris = null;

		public int PhysicalID { get; private set; }

		public int[] ParentIDs { get; private set; }

		public IDictionary<int, IPhysicalEntity> Children { get{ return m_ChildrenItems; } }

		public IList<IPhysicalEntity> Parents { get{ return m_ParentItems; } }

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

		public IEnumerable<string> Uris { get{ return m_Uris; } }

		public bool CanSetAlias
		{
			get { return true; }
		}

		public Node( Server server, uint[] vendor_instance, int PhysicalID_, int[] ParentIDs_, int ParentRelPosition_, bool IsFRU_, string Description_, ObjectIdentifier VendorType_, string Name_, string SerialNumber_, string HardwareVersion_, string FirmwareVersion_, string SoftwareVersion_, string ModelName_, string Alias_, List<string> Uris_ )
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
			m_Uris = Uris_;
		}

		~Node()
		{
			if( m_H7Node_ != null && System.Runtime.InteropServices.Marshal.IsComObject( m_H7Node_ ) )
				System.Runtime.InteropServices.Marshal.ReleaseComObject( m_H7Node_ );

			m_H7Node_ = null;

			m_Server = null;
		}

		private string m_alias = null;
		public string Alias
		{
			get{ return m_alias; }
			// The local alias changes before the server call, so if SetAlias throws, the node
			// already reports the new value.
			set
			{
				m_alias = value;
				m_Server.SetAlias( PhysicalID, value );
			}
		}

		private VistaNetService.CH7Node H7Node
		{
			get
			{
				lock( this )
				{
					if( m_H7Node_ != null )
						return m_H7Node_;
				}

				// The lookup runs outside the lock so a slow server call does not block other
				// readers. If two threads race, the first stored result is kept. A null result is
				// not cached, so the next access retries.
				VistaNetService.CH7Node h7node = m_Server.GetNodeByPhysicalName( Name );
				lock( this )
				{
					if( m_H7Node_ == null )
						m_H7Node_ = h7node;

					return m_H7Node_;
				}
			}
		}

		public void SetPosition( int X, int Y )
		{
			H7Node.SetPosition( X, Y );
		}

		public int X { get{ return H7Node.X; } }

		public int Y { get{ return H7Node.Y; } }

		public IEnumerable<NodeTieInfoItem> NodeTieInfos
		{
			get
			{
				var ret = new List<NodeTieInfoItem>();

				// No COM node means no ties, so an empty list comes back.
				if( H7Node == null )
					return ret;

				String nodes = "";
				H7Node.GetTieNodes( out nodes );
				if( nodes == null )
					return ret;

				string[] nodeids = nodes.SplitVector();
				foreach( var nodeid in nodeids )
				{
					UInt64 actual_nodeid;
					try
					{
						// Items that fail to convert are skipped, and a zero ID is ignored as
						// well.
						actual_nodeid = Convert.ToUInt64( nodeid );
					}
					catch
					{
						continue;
					}

					if( actual_nodeid != 0 )
					{
						NodeTieInfoItem info = default( NodeTieInfoItem );
						info.TieNodeID = actual_nodeid;
						H7Node.GetTieInfo( actual_nodeid, out info.X, out info.Y );
						String ties;
						H7Node.GetTies( actual_nodeid, out ties );
						// A tie node whose tie string comes back null is left out entirely, even
						// though its position was already read.
						if( ties != null )
						{
							// Each inner vector holds near unit, near port, far unit and far port,
							// in that order: ["3","1","7","2"] gives UnitIdNear 3, PortIdNear 1,
							// UnitIdFar 7, PortIdFar 2. A vector with fewer than four items
							// throws.
							info.Ties = ties.SplitVector2().Select( ( s ) =>
							new NodeTieItem()
							{
								UnitIdNear = Convert.ToUInt32( s[0] ),
								PortIdNear = Convert.ToInt32( s[1] ),
								UnitIdFar = Convert.ToUInt32( s[2] ),
								PortIdFar = Convert.ToInt32( s[3] )
							}
							).ToList();
							ret.Add( info );
						}
					}
				}

				return ret;
			}
		}

		public IEnumerable<NodeTieItem> GetNodeTies( ulong tie_node_id )
		{
			var ret = new List<NodeTieItem>();

			string ties;
			H7Node.GetTies( tie_node_id, out ties );
			// Null ties give an empty list rather than null.
			if( ties != null )
			{
				ret = ties.SplitVector2().Select( ( s ) =>
				new NodeTieItem()
				{
					UnitIdNear = Convert.ToUInt32( s[0] ),
					PortIdNear = Convert.ToInt32( s[1] ),
					UnitIdFar = Convert.ToUInt32( s[2] ),
					PortIdFar = Convert.ToInt32( s[3] )
				}
				).ToList();
			}
			return ret;
		}

		public ulong DefaultNodeTieID
		{
			get
			{
				ulong ret;
				try
				{
					H7Node.GetDefaultNodeTie( out ret );
				}
				catch
				{
					// Any exception, including one from the node lookup, makes the default tie ID
					// 0.
					ret = 0;
				}
				return ret;
			}
		}

		public void SetTie( ulong tie_node_id, int X, int Y, IEnumerable<NodeTieItem> ties )
		{
			// Each tie is written as four strings in the order the parsers read them, then joined
			// by JoinVector2.
			string ties_string = ties.Select
			(
				( s ) => new string[] { s.UnitIdNear.ToString(), s.PortIdNear.ToString(), s.UnitIdFar.ToString(), s.PortIdFar.ToString() }
			)
			.JoinVector2();
			H7Node.SetTie( tie_node_id, X, Y, ties_string );
		}

		public void EraseTie( ulong tie_node_id )
		{
			H7Node.EraseTie( tie_node_id );
		}

		public ulong RightNodeID
		{
			// Reads and writes go straight to the COM node; nothing is cached here.
			get{ return H7Node.RightNodeID; }
			set{ H7Node.RightNodeID = value; }
		}

		public UInt64 LeftStatus { get{ return H7Node.LeftStatus; } }
		public UInt64 RightStatus { get{ return H7Node.RightStatus; } }

		public void ResetServUnit( int SessionID )
		{
			H7Node.ResetServUnit( SessionID );
		}

		/// <summary>
		/// Clears the node's yellow (acknowledge) alarm.
		/// </summary>
		public void ClearAck( int SessionID )
		{
			H7Node.ClearAck( SessionID );
		}

		public void SetMaxHops( int MaxHops, int SessionID )
		{
			H7Node.SetMaxHops( MaxHops, SessionID );
		}
	}
}
