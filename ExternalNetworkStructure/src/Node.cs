namespace ExternalNetworkStructure
{
    using System;
    using System.Collections.Generic;
    using System.Xml.Serialization;

    /// <summary>
    /// A node of a ring: its neighbours, status, optic and sync unit IDs (0 = none), ties and units.
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("Node", IsNullable = false)]
    public class Node
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public Node()
        {
            this.ID = 0;
            this.Number = 0;
            this.Alias = string.Empty;
            this.RightNodeID = 0;
            this.MasterNodeID = 0;
            this.LeftStatus = 0;
            this.RightStatus = 0;
            this.Timestamp = new DateTime(0);
            this.LeftOpticID = 0;
            this.RightOpticID = 0;
            this.LeftSyncID = 0;
            this.RightSyncID = 0;
            this.NodeTies = new List<NodeTie>();
            this.Units = new List<Unit>();
        }

        [XmlAttribute]
        public ulong ID { get; set; }

        [XmlAttribute]
        public int Number { get; set; }

        [XmlAttribute]
        public string Alias { get; set; }

        [XmlAttribute]
        public ulong RightNodeID { get; set; }

        [XmlAttribute]
        public ulong MasterNodeID { get; set; }

        [XmlAttribute]
        public ulong LeftStatus { get; set; }

        [XmlAttribute]
        public ulong RightStatus { get; set; }

        [XmlAttribute]
        public DateTime Timestamp { get; set; }

        [XmlAttribute]
        public ulong LeftOpticID { get; set; }

        [XmlAttribute]
        public ulong RightOpticID { get; set; }

        [XmlAttribute]
        public ulong LeftSyncID { get; set; }

        [XmlAttribute]
        public ulong RightSyncID { get; set; }

        [XmlArray("NodeTies")]
        [XmlArrayItem("NodeTie")]
        public List<NodeTie> NodeTies { get; set; }

        [XmlArray("Units")]
        [XmlArrayItem("Unit")]
        public List<Unit> Units { get; set; }
    }
}
