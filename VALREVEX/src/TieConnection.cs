using VALREVEX.Service.Data;

namespace VALREVEX
{
	/// <summary>
	/// One choice of a tie-connection pick list: a unit, or a port of a unit (TieConnectionHelpers
	/// GetUnits / GetPorts); IsUsed marks a port an existing tie already uses.
	/// </summary>
	public class TieConnection
	{
		public TieConnection(IUnit unit)
		{
			Entity = unit;
			Description = TieConnectionHelpers.GetUnitDescription(unit);
		}

		public TieConnection(IUnitPort port)
		{
			Entity = port;
			Description = TieConnectionHelpers.GetPortDescription(port);
		}

		public IPhysicalEntity Entity { get; private set; }

		public string Description { get; private set; }

		public bool IsUsed { get; set; }

		public override string ToString()
		{
			return Description;
		}
	}

	/// <summary>
	/// One tie between two nodes: the near unit (permanent ID) and port (relative position), the
	/// far unit and port.
	/// </summary>
	public class TieConnectionsItem
	{
		public uint UnitNearId { get; set; }

		public int PortNearId { get; set; }

		public uint UnitFarId { get; set; }

		public int PortFarId { get; set; }
	}
}
