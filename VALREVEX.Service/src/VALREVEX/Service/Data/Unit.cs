using System;
using System.Collections.Generic;
using System.Diagnostics.CodeAnalysis;
using System.Linq;
using System.Runtime.InteropServices;
using VALREVEX.Extensions;
using VALREVEX.Service.Enums;
using VistaNetService;

namespace VALREVEX.Service.Data
{
	/// <summary>
	/// Represents a unit. This is a hierarchical structure containing other units. 
    /// This is the Service implementation
	/// </summary>
	internal class Unit : IUnit
	{
		/// <summary>
		/// Reference to the underlying server instance
		/// The server is the farthest away we need to know
		/// </summary>
		private Server m_Server;

		/// <summary>
		/// Reference to the underlying h7 unit instance
		/// </summary>
		private CH7Unit m_H7Unit;

		/// <summary>
		/// The aggregated list of groups within this unit
		/// </summary>
		[SuppressMessage("Microsoft.Usage", "CA2213:DisposableFieldsShouldBeDisposed", Justification = "Don't dispose items in IEnumerable")]
		private List<IGroup> m_Groups;

		/// <summary>
		/// Whether this unit is for an SDH system
		/// </summary>
		private bool m_Sdh;

		/// <summary>
		/// Construct a new unit instance using the server and underlying h7 unit
		/// </summary>
		/// <remarks>
		/// This was done for compatibility as well as to avoid blowing the stack 
		/// with recursion to construct remote units
		/// </remarks>
		/// <param name="server">Server instance that is visible to this unit</param>
		/// <param name="H7Unit">Underlying COM CH7Unit object</param>
		private Unit(Server server, CH7Unit H7Unit)
		{
			// ID, IsLocal, Infos and the SDH flag are read once here and then fixed for the life
			// of this instance. Every other property goes back to the COM object on each access,
			// so those can change between calls.
			m_Server = server;
			m_H7Unit = H7Unit;

			// ToDictionary on the next lines throws ArgumentException if the info vector repeats a
			// key, and then no Unit is constructed.
			ID = m_H7Unit.ID;
			IsLocal = m_H7Unit.IsLocal;
			//build dict from string vector
			Infos = m_H7Unit.Info.SplitVector2().ToDictionary<string[], string, string>(s => s[0], s => s[1]);
			// This per-unit SDH flag is one of the two inputs to FibreDataFormat, together with
			// the server-wide format.
			m_Sdh = m_H7Unit.IsSdh;
		}

		/// <summary>
		/// Unit destructor
		/// </summary>
		~Unit()
		{
			// This runs on the finalizer thread and releases the one runtime-callable-wrapper
			// reference held here. Nulling the field afterwards stops a second release.
			if(m_H7Unit != null)
				Marshal.ReleaseComObject(m_H7Unit);
			m_H7Unit = null;
			//the m_Server is handled for us - do not clean up here
			m_Server = null;

			//the groups are handled for us - do not cleanup here
		}

		/// <summary>
		/// Static constructor for making new instance
		/// </summary>
		public static IUnit Create(Server server, CH7Unit v)
		{
			// A null COM unit gives a null IUnit rather than an exception, so callers must check
			// the result.
			if(v == null)
				return null;
			return new Unit(server, v);
		}

		/// <summary>
		/// Property: Returns the unique ID number that identifies this unit instance on the network.
		/// </summary>
		public ulong ID { get; private set; }

		/// <summary>
		/// Property: Returns true if backup of configuration is possible (RA2, RA3)
		/// </summary>
		public bool BackupAllowed { get { return m_H7Unit.BackupAllowed; } }

		/// <summary>
		/// Information associated with this unit.
		/// The list of info is specified by the device contract
		/// </summary>
		public IDictionary<string, string> Infos { get; private set; }

		/// <summary>
		/// Property: The fibre data format of the system
		/// </summary>
		public FibreFormats FibreDataFormat
		{
			// This is worked out again on each read, so a change to the server's format shows up
			// here. The SDH column is fixed at construction.
			get { return LookupSonetType(m_Server.FibreDataFormat, m_Sdh); }
		}

		/// <summary>
		/// Property: The user-defined alias for this unit instance, always reflecting the last function call
		/// </summary>
		[SuppressMessage("Microsoft.Portability", "CA1903:UseOnlyApiFromTargetedFramework"), 
		SuppressMessage("Microsoft.Interoperability", "CA1404:CallGetLastErrorImmediatelyAfterPInvoke")]
		public string Alias { get { return null;/* never implemented */} }

		/// <summary>
		/// Property: Returns the product's caption, which is typically used in the navigation tree and dialog boxes
		/// </summary>
		public string Caption { get { return m_H7Unit.Caption; } }

		/// <summary>
		/// Property: Returns the compound alias of this unit instance
		/// </summary>
		public string CompoundAlias { get { return m_H7Unit.CompoundAlias; } }

		/// <summary>
		/// Property: Returns the existing address of this unit instance.
		/// </summary>
		public string Address { get { return m_H7Unit.Address; } }

		/// <summary>
		/// Property: Returns the IP address of the last sender of a valid claim-ID message in order to locate this unit or
		/// the last parent unit, if this unit has no usable address at the moment.
		/// </summary>
		public string DiscoveryAddress { get { return m_H7Unit.DiscoveryAddress; } }

		/// <summary>
		/// Property: Returns the unique identifier that identifies the first tree node instance for this unit instance
		/// </summary>
		/// <remarks>
		/// Show only first tree node - otherwise will have multiple entries for the same unit
		/// </remarks>
		public ulong FirstTreeNodeID
		{
			get
			{
				var nodes = m_H7Unit.TreeNodes;
				if(nodes != null)
				{
					// Only the first non-zero NodeID is used, so a unit that sits under several
					// tree nodes appears once.
					foreach(CH7TreeNode node in nodes)
					{

						ulong ix = node.NodeID;
						if(ix != 0)
							return ix;
					}
				}
				// 0 means no node was found, either because there are no tree nodes or because
				// every NodeID was 0. Callers have to treat 0 as "not found".
				return 0; //error return
			}
		}

		/// <summary>
		/// Property: Returns true if the server's current session is an admin session.
		/// Note: this session may or may not be our session
		/// </summary>
		public bool HasAdminSession { get { return m_Server.IsAdminSession(m_Server.SessionID); } }

		/// <summary>
		/// Property: Returns true, if this instance represents the unit that is controlled by the local host.
		/// </summary>
		public bool IsLocal { get; private set; }

		/// <summary>
		/// Property: Restore connecion to a unit and if there is no previously ESTABLISHED after a reboot, it should be.
		/// </summary>
		public bool IsConnected { get { return m_H7Unit.IsConnected; } }

		/// <summary>
		/// Property: Returns the market position of the unit.
		/// </summary>
		public ulong Subpath { get { return m_H7Unit.Subpath; } }

		/// <summary>
		/// Property: Returns the server side for this unit. There are one local and three remote side units in RA1 a 
		/// control room setup with 2 VistaNET networks. 
		/// </summary>
		public byte Side { get { return m_H7Unit.Side; } }

		/// <summary>
		/// Property: Returns the unit's option byte. Show RA1 extended or not, FO or PCM, Coupler, etc.
		/// </summary>
		/// <remarks>
		/// Some indexes will yield extended info
		/// </remarks>
		public byte Option { get { return m_H7Unit.Option; } }

		/// <summary>
		/// Property: Returns the unit's display option byte (unextended)
		/// </summary>
		/// <remarks>
		/// In RA1 some indexes will yield extended info
		/// </remarks>
		public byte DisplayOption { get { return (byte)(m_H7Unit.Option & 0x3f); } }

		/// <summary>
		/// Property: Returns the inner version of the unit's firmware.
		/// </summary>
		public byte Version { get { return (byte)m_H7Unit.Version; } }

		/// <summary>
		/// Property: Returns the unit's serial number depending on whether supported.
		/// </summary>
		public uint SerialNumber { get { return m_H7Unit.SerialNumber; } }

		/// <summary>
		/// Property: Returns the name of the (product specific) extension 
		/// .ocx file to be used for configuration of this instance.
		/// </summary>
		public String CustomControl { get { return m_H7Unit.CustomControl; } }

		/// <summary>
		/// Property: Returns if the unit is used for the traffic design in diamond. This affects wether the 
		/// unit is shown in the unit selection dialog for traffic groups.
		/// </summary>
		public bool UsedForTraffic { get { return m_H7Unit.UsedForTraffic; } }

		/// <summary>
		/// Property: Returns the unit's type ID. The unit IDs remains constant throughout updates. New hardware or major updates 
		/// may be assigned a new ID in the product catalog. An Unknown Unit in diamond will usually have ID 0.
		/// </summary>
		public byte TypeID { get { return m_H7Unit.TypeID; } }

		/// <summary>
		/// Property: Returns the type name for this unit instance.
		/// </summary>
		public string Type { get { return m_H7Unit.Type; } }

		/// <summary>
		/// Property: Path elements
		/// </summary>
		public int[] PathElements
		{
			// Each read builds a new array. Convert.ToInt32 throws FormatException if any path
			// element is not numeric.
			get { return m_H7Unit.PathElements.SplitVector().Select(s => Convert.ToInt32(s)).ToArray(); }
		}

		/// <summary>
		/// Property: Path elements as strings
		/// </summary>
		public string[] PathElementsAsStrings
		{
			get { return m_H7Unit.PathElementsAsStrings.SplitVector(); }
		}

		/// <summary>
		/// Property: The parent pathelement (what is stored in the h7 tags)
		/// </summary>
		public string ParentPathElement { get { return m_H7Unit.ParentPathElement; } }

		/// <summary>
		/// Perform a reset on the device
		/// </summary>
		public void Reset()
		{
			m_H7Unit.Reset();
		}

		/// <summary>
		/// Property: The unit reset status
		/// </summary>
		public bool ResetAllowed { get { return m_H7Unit.ResetAllowed; } }

		/// <summary>
		/// Perform an upgrade of the unit's firmware
		/// </summary>
		/// <param name="filename">The firmware file to use</param>
		public void UpgradeFirmware(string filename)
		{
			m_H7Unit.UpgradeFirmware(filename);
		}

		/// <summary>
		/// Set the unit's time
		/// </summary>
		/// <param name="dt">The date and time to set the device to</param>
		public void SetTime(DateTime dt)
		{
			m_H7Unit.SetTime(dt);
		}

		/// <summary>
		/// Reset the subscription timer 
		/// </summary>
		/// <param name="group"></param>
		public void ResetSubscriptionTimer(int group)
		{
			m_H7Unit.ResetSubscriptionTimer(group);
		}

		/// <summary>
		/// Force the subscription to refresh
		/// </summary>
		/// <param name="group"></param>
		public void RefreshSubscription(int group)
		{
			m_H7Unit.RefreshSubscription(group);
		}
		/// <summary>
		/// Get the first level of Groups underneath this unit instance, without the need to add Subunits to the server's segment list.
		/// </summary>
		/// <remarks>
		/// A groups collection cannot be created by the users script language, so in order to get a list of groups, units or trees back from COM runtime 
		/// an IDispatch "safearray" is returned.  The IDispatch Safearray is effectively what Groups.Count in VB6 resolves to.
		/// </remarks>
		public IList<IGroup> Groups
		{
			get
			{
				// The lock makes sure concurrent first reads build the group list only once.
				lock(m_H7Unit)
				{
					// Once built, the list is never rebuilt, so groups added on the COM side after
					// the first read are not seen here.
					if(m_Groups == null)
					{
						//consume the IEnumerable and cache it for future 
						m_Groups = new List<IGroup>(m_H7Unit.Groups.Cast<CH7Group>().Select(v => Group.Create(v)));
					}
					// This is the cached instance itself, not a copy, so any change a caller makes
					// to it changes what every later caller gets.
					return m_Groups;
				}
			}
		}

		/// <summary>
		/// Create all configurations for either all groups or traffic groups only
		/// </summary>
		public void CreateAllData(bool TrafficGroupsOnly)
		{
			m_H7Unit.CreateAllData(TrafficGroupsOnly);
		}

		/// <summary>
		/// Delete all group configurations
		/// </summary>
		public void DeleteGroupData()
		{
			m_H7Unit.DeleteGroupsData();
		}

		/// <summary>
		/// Look up the best SONET type based on what the diamond server tells the us
		/// versus what the unit tells us about SDH (per unit, not whole system) and track ID
		/// </summary>
		/// <param name="system">The system fibre format, as told to us by the diamond server</param>
		/// <param name="sdh">Whether this unit is SDH</param>
		/// <returns>The Fibre Type to report this unit as</returns>
		private static FibreFormats LookupSonetType(FibreFormats system, bool sdh)
		{
			// The enum value is used directly as the row index of the lookup table.
			int type = (int)system;

			// GetUpperBound(0) is 6 because the table has 7 rows. Any format value above 6 throws
			// here. A negative value is not checked here and throws on the array access instead.
			if(type > m_SonetTypeLookup.GetUpperBound(0))//last column - 1
			{
				throw new IndexOutOfRangeException();
			}

			// Convert.ToInt32(bool) gives column 0 for non-SDH and column 1 for SDH. Column 0 is
			// always FF_OC48_STM16. For example, system 2 with an SDH unit gives FF_OC12_STM4, and
			// system 3 with an SDH unit gives FF_OC192_STM64.
			return m_SonetTypeLookup[type, Convert.ToInt32(sdh)];
		}

		/// <summary>
		/// Compatibility lookup table. The first index should be the "plant wide" fibre selection unless
		/// the unit indicates otherwise. In the latter case, the 2nd index will be 1, otherwise it will be 0.
		/// So, for example, if we have a 622 system (3) where the unit specifies SDH, then pick column 1 (sdh)
		/// OC-192/STM-64 (3). E.g. Lookup[3,1] = 3
		/// </summary>
		private static FibreFormats[,] m_SonetTypeLookup = new FibreFormats[,]{
			{ FibreFormats.FF_OC48_STM16, FibreFormats.FF_OC3_STM1},
			{ FibreFormats.FF_OC48_STM16, FibreFormats.FF_OC3_STM1},
			{ FibreFormats.FF_OC48_STM16, FibreFormats.FF_OC12_STM4},
			{ FibreFormats.FF_OC48_STM16, FibreFormats.FF_OC192_STM64},
			{ FibreFormats.FF_OC48_STM16, FibreFormats.FF_OC3_STM1},
			{ FibreFormats.FF_OC48_STM16, FibreFormats.FF_OC12_STM4},
			{ FibreFormats.FF_OC48_STM16, FibreFormats.FF_OC3_STM1}
		};
	};
}
