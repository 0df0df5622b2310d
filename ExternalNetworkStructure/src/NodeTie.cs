namespace ExternalNetworkStructure
{
    using System.Xml.Serialization;

    /// <summary>
    /// One tie of a node: the unit and port at the near and the far end.
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("NodeTie", IsNullable = false)]
    public class NodeTie
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public NodeTie()
        {
            this.NodeID = 0;
            this.UnitIdNear = 0;
            this.PortIdNear = 0;
            this.UnitIdFar = 0;
            this.PortIdFar = 0;
        }

        [XmlAttribute]
        public ulong NodeID { get; set; }

        [XmlAttribute]
        public int UnitIdNear { get; set; }

        [XmlAttribute]
        public int PortIdNear { get; set; }

        [XmlAttribute]
        public int UnitIdFar { get; set; }

        [XmlAttribute]
        public int PortIdFar { get; set; }
    }
}
