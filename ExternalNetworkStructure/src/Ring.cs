namespace ExternalNetworkStructure
{
    using System;
    using System.Collections.Generic;
    using System.Xml.Serialization;

    /// <summary>
    /// A ring and its nodes; Type 3 is a T1MX group.
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("Ring", IsNullable = false)]
    public class Ring
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public Ring()
        {
            this.ID = 0;
            this.Number = 0;
            this.Alias = string.Empty;
            this.Type = 0;
            this.Timestamp = new DateTime(0);
            this.NodesCount = 0;
            this.Nodes = new List<Node>();
        }

        [XmlAttribute]
        public ulong ID { get; set; }

        [XmlAttribute]
        public byte Number { get; set; }

        [XmlAttribute]
        public string Alias { get; set; }

        [XmlAttribute]
        public uint Type { get; set; }

        [XmlAttribute]
        public DateTime Timestamp { get; set; }

        [XmlIgnore]
        public int NodesCount { get; set; }

        [XmlArray("Nodes")]
        [XmlArrayItem("Node")]
        public List<Node> Nodes { get; set; }

        /// <summary>
        /// Display text for the capture lists: "Ring 3", or "Ring 3 [North]" with an alias; a T1MX
        /// group (Type 3) shows as "Group".
        /// </summary>
        [XmlIgnore]
        public string RingNameAndAlias
        {
            get
            {
                string ringType = this.Type == 3 ? "Group" : "Ring";
                return string.IsNullOrEmpty(this.Alias)
                           ? string.Format("{0} {1}", ringType, this.Number)
                           : string.Format("{0} {1} [{2}]", ringType, this.Number, this.Alias);
            }
        }
    }
}
