namespace TrafficAnalyser
{
    /// <summary>
    /// Ethernet Line port
    /// </summary>
    public class LinePort : PathElement
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="LinePort"/> class.
        /// </summary>
        public LinePort()
        {
            // A new port starts unassigned, with no side and a fresh source object, so Source is
            // never null after construction.
            this.Vna = 0;
            this.Assigned = false;
            this.PortSide = Sides.None;
            this.Source = new LinePortSource();
        }

        /// <summary>
        /// Gets or sets a value indicating whether this <see cref="LinePort"/> has been assigned
        /// </summary>
        /// <value><c>true</c> if assigned; otherwise, <c>false</c>.</value>
        public bool Assigned { get; set; }

        /// <summary>
        /// Gets or sets the port side.
        /// </summary>
        /// <value>The port side.</value>
        public Sides PortSide { get; set; }

        /// <summary>
        /// Gets or sets the source.
        /// </summary>
        /// <value>The source.</value>
        public LinePortSource Source { get; set; }

        /// <summary>
        /// Gets or sets the VNA.
        /// </summary>
        /// <value>The VNA.</value>
        public uint Vna { get; set; }
    }
}
