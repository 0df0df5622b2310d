namespace TrafficAnalyser
{
    using System.Collections.Generic;

    /// <summary>
    /// Ethernet functional unit
    /// </summary>
    public class EtherUnit : Unit
    {
        /// <summary>
        /// Paddleboard types
        /// </summary>
        private enum EtherPaddleboardTypes
        {
            /// <summary>
            /// Missing paddleboard
            /// </summary>
            Missing,
            /// <summary>
            /// Shorted paddleboard
            /// </summary>
            Shorted,
            /// <summary>
            /// Dash-94 paddleboard
            /// </summary>
            Dash94,
            /// <summary>
            /// Dash-51 paddleboard
            /// </summary>
            Dash51,
            /// <summary>
            /// Dash-71 paddleboard
            /// </summary>
            Dash71,
            /// <summary>
            /// Dash-91 paddleboard
            /// </summary>
            Dash91,
            /// <summary>
            /// Dash-53 paddleboard
            /// </summary>
            Dash53,
            /// <summary>
            /// Invalid paddleboard
            /// </summary>
            Invalid
        };

        /// <summary>
        /// Module types
        /// </summary>
        private enum ModuleTypes
        {
            /// <summary>
            /// Missing module
            /// </summary>
            Missing,

            /// <summary>
            /// Shorted module
            /// </summary>
            Shorted,

            /// <summary>
            /// Valid module
            /// </summary>
            Valid,

            /// <summary>
            /// Invalid module
            /// </summary>
            Invalid
        };

        /// <summary>
        /// Initializes a new instance of the <see cref="EtherUnit"/> class.
        /// </summary>
        /// <param name="id">The id.</param>
        public EtherUnit(ulong id)
            : base(id)
        {
            this.EtherPorts = new List<EtherPort>();
            // 0xFF is at least 240, so a unit with no values loaded reads its paddleboard and
            // modules as Missing and offers no ports.
            this.PaddleboardValue = 0xFF;
            this.ModuleAValue = 0xFF;
            this.ModuleBValue = 0xFF;
        }

        /// <summary>
        /// Gets or sets the ether ports.
        /// </summary>
        /// <value>The ether ports.</value>
        public List<EtherPort> EtherPorts { private get; set; }

        /// <summary>
        /// Gets a value indicating whether [has physical ports].
        /// </summary>
        /// <value><c>true</c> if [has physical ports]; otherwise, <c>false</c>.</value>
        public override bool HasPhysicalPorts
        {
            get { return true; }
        }

        /// <summary>
        /// Gets or sets the module A value.
        /// </summary>
        /// <value>The module A value.</value>
        public uint ModuleAValue { private get; set; }

        /// <summary>
        /// Gets or sets the module B value.
        /// </summary>
        /// <value>The module B value.</value>
        public uint ModuleBValue { private get; set; }

        /// <summary>
        /// Gets or sets the paddleboard value.
        /// </summary>
        /// <value>The paddleboard value.</value>
        public uint PaddleboardValue { private get; set; }

        /// <summary>
        /// Gets the type of the paddleboard.
        /// </summary>
        /// <value>The type of the paddleboard.</value>
        private EtherPaddleboardTypes PaddleboardType
        {
            get
            {
                // The value bands differ by unit type; values outside every band give Invalid, and
                // so no ports.
                switch (this.GetUnitType())
                {
                    case UnitTypes.Ether1000:
                        // The Missing and Shorted tests run first, so the band checks below only
                        // see values from 5 to 239.
                        if (this.PaddleboardValue >= 240)
                            return EtherPaddleboardTypes.Missing;
                        else if (this.PaddleboardValue <= 4)
                            return EtherPaddleboardTypes.Shorted;
                        else if (this.PaddleboardValue >= 170 && this.PaddleboardValue <= 200)
                            return EtherPaddleboardTypes.Dash94;
                        else
                            return EtherPaddleboardTypes.Invalid;
                     
                    case UnitTypes.Ether100:
                        if (this.PaddleboardValue >= 240)
                            return EtherPaddleboardTypes.Missing;
                        else if (this.PaddleboardValue <= 4)
                            return EtherPaddleboardTypes.Shorted;
                        else if (this.PaddleboardValue >= 180 && this.PaddleboardValue <= 194)
                            return EtherPaddleboardTypes.Dash51;
                        else if (this.PaddleboardValue >= 84 && this.PaddleboardValue <= 104)
                            return EtherPaddleboardTypes.Dash71;
                        else if (this.PaddleboardValue >= 120 && this.PaddleboardValue <= 136)
                            return EtherPaddleboardTypes.Dash91;
                        else if (this.PaddleboardValue >= 105 && this.PaddleboardValue <= 119)
                            return EtherPaddleboardTypes.Dash53;
                        else
                            return EtherPaddleboardTypes.Invalid;

                    default:
                        return EtherPaddleboardTypes.Invalid;
                }
            }
        }

        /// <summary>
        /// Gets the available ether ports.
        /// </summary>
        /// <returns>Ethernet ports</returns>
        public List<EtherPort> GetAvailableEtherPorts()
        {
            List<EtherPort> tempPorts = new List<EtherPort>();

            // Check paddleboard and module values to determine
            // the number of available ethernet ports, and their enabled/disabled states
            switch (this.PaddleboardType)
            {
                case EtherPaddleboardTypes.Dash71: // -71
                case EtherPaddleboardTypes.Dash91: // -91

                    // This assumes at least one port is listed; an empty EtherPorts throws here.
                    if (this.EtherPorts[0].Assigned == false)
                    {
                        tempPorts.Add(this.EtherPorts[0]);
                    }
                    break;

                case EtherPaddleboardTypes.Dash94: // -94
                case EtherPaddleboardTypes.Dash51: // -51
                case EtherPaddleboardTypes.Dash53: // -53

                    // Starts at 1, so index 0 is never offered by these boards. Indexes 1 to 4
                    // depend on module A and 5 to 8 on module B, and indexes from 9 up are never
                    // returned.
                    for (int i = 1; i < this.EtherPorts.Count; i++)
                    {
                        // Null entries are skipped, so the list may have gaps.
                        if (this.EtherPorts[i] != null && this.EtherPorts[i].Assigned == false)
                        {
                            // As on the single-port boards, assigned ports are skipped.
                            if (i > 0 && i < 5)
                            {
                                if (GetModuleType(this.ModuleAValue) == ModuleTypes.Valid)
                                {
                                    tempPorts.Add(this.EtherPorts[i]);
                                }
                            }
                            if (i > 4 && i < 9)
                            {
                                if (GetModuleType(this.ModuleBValue) == ModuleTypes.Valid)
                                {
                                    tempPorts.Add(this.EtherPorts[i]);
                                }
                            }
                        }
                    }
                    break;
            }

            return tempPorts;
        }

        /// <summary>
        /// Gets the physical ports.
        /// </summary>
        /// <returns>Port(s) as list</returns>
        public override List<PathElement.PortTypes> GetPhysicalPorts()
        {
            return new List<PathElement.PortTypes>() { PathElement.PortTypes.EtherPort };
        }

        /// <summary>
        /// Gets the type of the module.
        /// </summary>
        /// <param name="moduleValue">The module value.</param>
        /// <returns></returns>
        private static ModuleTypes GetModuleType(uint moduleValue)
        {
            // Missing is tested first, so any value from 240 up is Missing even if it would fall
            // in a valid band.
            if (moduleValue >= 240)
                return ModuleTypes.Missing;
            else if (moduleValue <= 4)
                return ModuleTypes.Shorted;
            else if ((moduleValue >= 37 && moduleValue <= 47) ||
                     (moduleValue >= 80 && moduleValue <= 92) ||
                     (moduleValue >= 104 && moduleValue <= 117) ||
                     (moduleValue >= 120 && moduleValue <= 136) ||
                     (moduleValue >= 146 && moduleValue <= 158) ||
                     (moduleValue >= 160 && moduleValue <= 180) ||
                     (moduleValue >= 184 && moduleValue <= 200))
                return ModuleTypes.Valid;
            else
                return ModuleTypes.Invalid;

        }
    }
}
