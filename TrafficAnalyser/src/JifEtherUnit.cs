namespace TrafficAnalyser
{
    using System.Collections.Generic;

    /// <summary>
    /// JIF / Ethernet functional unit
    /// </summary>
    public class JifEtherUnit : Unit
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="JifEtherUnit"/> class.
        /// </summary>
        /// <param name="id">The id.</param>
        public JifEtherUnit(ulong id)
            : base(id)
        {
            // Starts empty so callers can add slots without a null check.
            this.JifSlots = new List<JifSlot>();
        }

        /// <summary>
        /// Gets or sets the jif slots.
        /// </summary>
        /// <value>The jif slots.</value>
        public List<JifSlot> JifSlots { get; set; }

        /// <summary>
        /// Gets the type of the unit level.
        /// </summary>
        /// <returns></returns>
        public override UnitLevels GetUnitLevel()
        {
            // Overrides the base level so this unit is handled at the Jif level.
            return UnitLevels.Jif;
        }
    }
}
