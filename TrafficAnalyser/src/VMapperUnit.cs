namespace TrafficAnalyser
{
    using System.Collections.Generic;
    using System.Linq;

    /// <summary>
    /// A video mapper unit holding JIF slots, line ports and video ports; only its video ports
    /// count as physical ports.
    /// </summary>
    public class VMapperUnit : Unit
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="VMapperUnit"/> class.
        /// </summary>
        /// <param name="id">The id.</param>
        public VMapperUnit(ulong id)
            : base(id)
        {
            VNA = 0;
            JifSlots = new List<JifSlot>();
            VideoPorts = new List<VideoPort>();
            LinePorts = new List<LinePort>();
        }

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
        /// Gets or sets the jif slots.
        /// </summary>
        /// <value>The jif slot.</value>
        public List<JifSlot> JifSlots { get; set; }

        /// <summary>
        /// Gets or sets the line ports.
        /// </summary>
        /// <value>The line port.</value>
        public List<LinePort> LinePorts { get; set; }

        /// <summary>
        /// Gets or sets the VNA.
        /// </summary>
        /// <value>The VNA.</value>
        public int VNA { get; set; }

        /// <summary>
        /// Gets or sets the video ports.
        /// </summary>
        /// <value>The video port.</value>
        public List<VideoPort> VideoPorts { get; set; }

        /// <summary>
        /// Gets the available video ports.
        /// </summary>
        /// <returns></returns>
        public List<VideoPort> GetAvailableVideoPorts()
        {
            // Null entries and assigned ports are skipped; a null VideoPorts list would throw
            // here.
            return VideoPorts.Where(videoPort => videoPort != null && !videoPort.Assigned).ToList();
        }

        /// <summary>
        /// Gets the Video ports.
        /// </summary>
        /// <returns></returns>
        public override List<PathElement.PortTypes> GetPhysicalPorts()
        {
            return new List<PathElement.PortTypes> { PathElement.PortTypes.VPort };
        }
    }
}
