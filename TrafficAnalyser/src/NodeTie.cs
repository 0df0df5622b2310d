/*
 * Holds a plain record that ties a node ID to near and far port and unit IDs; every field starts
 * at zero until a caller sets it.
 */
using System;

namespace TrafficAnalyser
{
    public class NodeTie
    {
        public NodeTie()
        {
            NodeID = 0;
            PortIdNear = 0;
            PortIdFar = 0;
            UnitIdNear = 0;
            UnitIdFar = 0;
        }

        public Int32 PortIdNear { get; set; }
        public Int32 PortIdFar { get; set; }
        public UInt64 NodeID { get; set; }
        public Int32 UnitIdNear { get; set; }
        public Int32 UnitIdFar { get; set; }
    }
}
