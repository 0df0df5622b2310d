namespace TrafficAnalyser
{
    /// <summary>
    /// Base class for any node in the hierarchy underneath a Unit
    /// </summary>
    public class PathElement
    {
        /// <summary>
        /// Types of ports which are available for connecting subpaths
        /// </summary>
        public enum PortTypes
        {
            /// <summary>
            /// Cbw port
            /// </summary>
            Cbw = 0,

            /// <summary>
            /// Jif Port
            /// </summary>
            JifPort = 1,

            /// <summary>
            /// Jvt Port
            /// </summary>
            JvtPort = 2,

            /// <summary>
            /// V Port
            /// </summary>
            VPort = 3,

            /// <summary>
            /// Ethernet Port
            /// </summary>
            EtherPort = 4,

            /// <summary>
            /// Channel Port
            /// </summary>
            Chan = 5,

            /// <summary>
            /// Invalid port
            /// </summary>
            Invalid = 6
        };

        /// <summary>
        /// Initializes a new instance of the <see cref="PathElement"/> class.
        /// </summary>
        protected PathElement()
        {
            // An ID of -1 means the element has not been placed in an array yet.
            this.ID = -1;
            // Parent type and option start unset, so decoders that switch on them fall to their
            // default result until the parent is known.
            this.ParentUnitType = Unit.UnitTypes.Invalid;
            this.ParentUnitOption = 0;
        }

        /// <summary>
        /// Gets or sets the ID.
        /// </summary>
        /// <value>The ID.</value>
        /// <remarks>Indexes objects for passing in an array</remarks>
        public int ID { get; set; }

        /// <summary>
        /// Gets or sets the parent unit option.
        /// </summary>
        /// <value>The parent unit option.</value>
        public byte ParentUnitOption { get; set; }

        /// <summary>
        /// Gets or sets the type of the parent unit.
        /// </summary>
        /// <value>The type of the parent unit.</value>
        public Unit.UnitTypes ParentUnitType { get; set; }

        /// <summary>
        /// Lookup table to convert from PortTypes enumeration to string
        /// </summary>
        /// <param name="portType">Port type</param>
        /// <param name="longMsg">True means long abbreviation, e.g. JIF not JP</param>
        /// <returns>String representation</returns>
        public static string PortTypeAsString(PortTypes portType, bool longMsg = false)
        {
            // Cbw and JvtPort have the same text in both forms; Invalid and any value not listed
            // give "?".
            switch (portType)
            {
                case PortTypes.Cbw:
                    return "CBW";
                case PortTypes.JifPort:
                    return longMsg ? "JIF" : "JP";
                case PortTypes.JvtPort:
                    return "JVT";
                case PortTypes.EtherPort:
                    return longMsg ? "Ether" : "EP";
                case PortTypes.VPort:
                    return longMsg ? "Video" : "VP";
                case PortTypes.Chan:
                    return longMsg ? "Channel" : "CH";
                default:
                    return "?";
            }
        }
    }
}
