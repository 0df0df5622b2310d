namespace TrafficAnalyser.Helpers
{
    /// <summary>
    /// One choice made in a report wizard: a ring or node ID, a unit or port type ID, a side, a
    /// traffic type, an STS, a line VT or a DS0.
    /// </summary>
    public class Parameter
    {
        /// <summary>
        /// NodeUnit and NodePortType (the extended wizard's names) are UnitType and PortType.
        /// </summary>
        public enum ParamType
        {
            Ring,
            Node,
            UnitType,
            PortType,
            Side,
            TrafficType,
            Sts,
            Vt,
            LineDs0,
            NodeUnit = UnitType,
            NodePortType = PortType
        }

        public ParamType Type { get; set; }
        public ulong Value { get; set; }
    }
}
