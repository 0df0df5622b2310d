namespace TrafficAnalyser
{
    /// <summary>
    /// A video port on a video mapper unit; Assigned marks it as taken so that it is left out of
    /// the available list.
    /// </summary>
    public class VideoPort : PathElement
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="VideoPort"/> class.
        /// </summary>
        public VideoPort()
        {
            // VNA, the unit type ID and the paddleboard type start as zero and empty until they
            // are read from the equipment.
            Vna = 0;
            Assigned = false;
            UnitTypeIDValue = 0;
            PaddleboardType = string.Empty;
        }

        /// <summary>
        /// Gets or sets the assigned.
        /// </summary>
        /// <value>
        /// The assigned.
        /// </value>
        public bool Assigned { get; set; }

        /// <summary>
        /// Gets or sets the type of the paddleboard.
        /// </summary>
        /// <value>
        /// The type of the paddleboard.
        /// </value>
        public string PaddleboardType { get; set; }

        /// <summary>
        /// Gets or sets the value.
        /// </summary>
        /// <value>
        /// The value.
        /// </value>
        public uint UnitTypeIDValue { get; set; }

        /// <summary>
        /// Gets or sets the VNA.
        /// </summary>
        /// <value>
        /// The VNA.
        /// </value>
        public uint Vna { get; set; }
    }
}
