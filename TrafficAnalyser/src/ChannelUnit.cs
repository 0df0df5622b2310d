namespace TrafficAnalyser
{
    using System.Collections.Generic;

    /// <summary>
    /// Channel based unit, Cstr, etc
    /// </summary>
    public class ChannelUnit : Unit
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="ChannelUnit"/> class.
        /// </summary>
        /// <param name="id">The id.</param>
        public ChannelUnit(ulong id)
            : base(id)
        {
            // Starts empty so GetAvailablePorts can run before any channel values are loaded; an
            // empty list gives no free ports.
            this.Channels = new List<int>();
        }

        /// <summary>
        /// Gets or sets the channels.
        /// </summary>
        /// <value>The channels.</value>
        public List<int> Channels { private get; set; }

        /// <summary>
        /// Gets a value indicating whether [has physical ports].
        /// </summary>
        /// <value><c>true</c> if [has physical ports]; otherwise, <c>false</c>.</value>
        public override bool HasPhysicalPorts
        {
            // Only options that give more than one port count as physical ports, so a single-port
            // unit reports none.
            get { return this.PortCapacityByTypeID(this.TypeID) > 1; }
        }

        /// <summary>
        /// Ports the capacity by type ID.
        /// </summary>
        /// <param name="typeId">The type id.</param>
        /// <returns></returns>
        public int PortCapacityByTypeID(int typeId)
        {
            // Capacity depends on both the unit type and this unit's Option, so the typeId
            // argument alone does not fix the answer.
            switch (Unit.UnitTypeByUnitTypeID(typeId))
            {
                case UnitTypes.FXO:
                    // FXO with option 41 or below has one port; above 41 it has four.
                    if (this.Option <= 41) return 1;
                    return 4;
                case UnitTypes.FXS:
                    // FXS with option 31 or below has one port; above 31 it has two.
                    if (this.Option <= 31) return 1;
                    return 2;
                case UnitTypes.VF4W:
                    // VF4W with option 9 or below has one port; above 9 it has two.
                    if (this.Option <= 9) return 1;
                    return 2;
                default:
                    return 1;
            }
        }

        /// <summary>
        /// Gets the available ports.
        /// </summary>
        /// <returns></returns>
        public List<int> GetAvailablePorts()
        {
            var thePortsAvailable = new List<int>();

            // If there is a backup slot assigned, then Subpath.Channel has the available Main and Backup ports
            // If not, then Subpath.Channel has the channel number

            int tempCapacity = this.PortCapacityByTypeID(this.TypeID);

            // Single-port units always return an empty list, even when their one channel is
            // unused.
            if (tempCapacity > 1)
            {
                for (int i = 0; i < Channels.Count; i++)
                {
                    int theFirstOrBackupSlotChannel = this.Channels[i];

                    // A channel value of zero or below marks the port as free; the list index is
                    // the port number, so a Channels list of {3, 0, -1} gives ports 1 and 2.
                    if (theFirstOrBackupSlotChannel <= 0)
                    {
                        thePortsAvailable.Add(i);
                    }
                }
            }
            return thePortsAvailable;
        }

        /// <summary>
        /// Gets the physical ports.
        /// </summary>
        /// <returns></returns>
        public override List<PathElement.PortTypes> GetPhysicalPorts()
        {
            return new List<PathElement.PortTypes>() { PathElement.PortTypes.Chan };
        }
    }
}
