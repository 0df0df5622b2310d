namespace TrafficAnalyser
{
    /// <summary>
    /// Where a line port's traffic comes from. A port value of -1 means no port is set, and a ring
    /// or node value of 0 means none is set yet.
    /// </summary>
    public class LinePortSource
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="LinePortSource"/> class.
        /// </summary>
        public LinePortSource()
        {
            Ring = 0;
            Node = 0;
            Port = -1;
            Type = string.Empty;
        }

        /// <summary>
        /// Gets or sets the node.
        /// </summary>
        /// <value>The node.</value>
        public int Node { get; set; }

        /// <summary>
        /// Gets or sets the port.
        /// </summary>
        /// <value>The port.</value>
        public int Port { get; set; }

        /// <summary>
        /// Gets or sets the ring.
        /// </summary>
        /// <value>The ring.</value>
        public int Ring { get; set; }

        /// <summary>
        /// Gets or sets the type.
        /// </summary>
        /// <value>The type.</value>
        public string Type { get; set; }
    }
}
