using System.Collections.Generic;

namespace TrafficAnalyser
{
	/// <summary>
	/// Represents an SPE JIF unit.
	/// </summary>
	public class SpeJifUnit : Unit
	{
		/// <summary>
		/// Initializes a new instance of the <see cref="SpeJifUnit"/> class.
		/// </summary>
		/// <param name="id">The id.</param>
		public SpeJifUnit(ulong id)
			: base(id)
		{
			// A SPE JIF unit owns its CBW ports; GetSpeJifDropVt reads only the first one.
			CbwPorts = new List<CbwPort>();
		}

		/// <summary>
		/// Gets or sets the CBW ports.
		/// </summary>
		public List<CbwPort> CbwPorts { get; set; }

		/// <summary>
		/// Gets a value indicating whether this instance has physical ports.
		/// </summary>
		/// <value>
		/// 	<c>true</c> if this instance has physical ports; otherwise, <c>false</c>.
		/// </value>
		public override bool HasPhysicalPorts
		{
			get { return true; }
		}

		/// <summary>
		/// Returns the JIF port for the SPE JIF unit
		/// </summary>
		/// <returns></returns>
        public override List<PathElement.PortTypes> GetPhysicalPorts()
		{
            // Only a JIF port is exposed, unlike an optic unit, which also exposes CBW.
            return new List<PathElement.PortTypes>{ PathElement.PortTypes.JifPort };
		}

		/// <summary>
		/// Gets the unit level of a SPE JIF unit (Unit.UnitLevels.SpeJif)
		/// </summary>
		/// <returns></returns>
		public override UnitLevels GetUnitLevel()
		{
			return UnitLevels.SpeJif;
		}

		/// <summary>
		/// Gets the drop VT on the SPE Jif unit for a given node (if applicable)
		/// </summary>
		/// <param name="portMode"></param>
		/// <param name="opticUnit"></param>
		/// <param name="node"></param>
		/// <param name="cbwPort"></param>
		/// <param name="dropVtIndex"></param>
		/// <returns></returns>
		public static VT GetSpeJifDropVt(CbwPort.CbwModes portMode, OpticUnit opticUnit, Node node, CbwPort cbwPort, int dropVtIndex)
		{
			//Is this a Jif port and also queried Vt Drop... Get the SPEJIF at that Jif Port...

			if (portMode == CbwPort.CbwModes.VT_Drop && UnitLevelByUnitTypeID(cbwPort.UnitTypeID) == UnitLevels.SpeJif)
			{
				// Works out which CBW subpath on the optic's side feeds this port, then finds the
				// SPE JIF unit at that subpath.
				byte subpathCbw = CbwPort.SubpathCbwFromCbwPortIndex(cbwPort.ID, UnitTypeByUnitTypeID(opticUnit.TypeID), opticUnit.Option);
				var selectedSubpath = new Subpath(TrafficAnalyser.Subpath.PathLevel.plCbw, opticUnit.Side, subpathCbw, 0, 0, 0, 0);

				// Returns null when the port is not a VT drop, when the port's unit is not a SPE
				// JIF, or when no SPE JIF with CBW ports is found at the subpath. The dropVtIndex
				// is not range-checked, so an index beyond the VTs list throws.
				var speJifUnit = node.FindUnitBySubpath(selectedSubpath.Value) as SpeJifUnit;
				if (speJifUnit != null && speJifUnit.CbwPorts != null && speJifUnit.CbwPorts.Count > 0)
				{
					//get the cbw port from the speJif
					var goodCbwPort = speJifUnit.CbwPorts[0];

					//get the vt from the netmodel, based on the index passed in (which will always be 0, 1, or 2);
					return goodCbwPort.VTs[dropVtIndex];
				}
			}
			return null;
		}

	}
}
