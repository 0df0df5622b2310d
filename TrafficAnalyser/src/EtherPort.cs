namespace TrafficAnalyser
{
    /// <summary>
    /// Ethernet port
    /// </summary>
    public class EtherPort : PathElement
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="EtherPort"/> class.
        /// </summary>
        public EtherPort()
        {            
            // A new port starts unassigned, so it is offered as free until marked otherwise.
            this.Assigned = false;
        }

        /// <summary>
        /// Gets or sets a value indicating whether this <see cref="EtherPort"/> is assigned.
        /// </summary>
        /// <value><c>true</c> if assigned; otherwise, <c>false</c>.</value>
        public bool Assigned { get; set; }        
    }
}
