namespace ExternalNetworkStructure
{
    using System.Collections.Generic;
    using System.Xml.Serialization;

    /// <summary>
    /// A unit of a node: identity, packed subpath and serial number, path elements and the datapoint groups
    /// captured for traffic analysis (only units with UsedForTM are read by the analyser).
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("Unit", IsNullable = false)]
    public class Unit
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public Unit()
        {
            this.ID = 0;
            this.Alias = string.Empty;
            this.Type = string.Empty;
            this.TypeID = 0;
            this.Address = string.Empty;
            this.Subpath = 0;
            this.Option = 0;
            this.SerialNumber = 0;
            this.Side = 0;
            this.Version = 0;
            this.UsedForTM = false;
            this.PathElements = new List<PathElement>();
            this.Groups = new List<Group>();
        }

        [XmlAttribute]
        public ulong ID { get; set; }

        [XmlAttribute]
        public string Alias { get; set; }

        [XmlAttribute]
        public string Type { get; set; }

        [XmlAttribute]
        public int TypeID { get; set; }

        [XmlAttribute]
        public string Address { get; set; }

        [XmlAttribute]
        public ulong Subpath { get; set; }

        [XmlAttribute]
        public byte Option { get; set; }

        [XmlAttribute]
        public ulong SerialNumber { get; set; }

        [XmlAttribute]
        public byte Side { get; set; }

        [XmlAttribute]
        public short Version { get; set; }

        [XmlAttribute]
        public bool UsedForTM { get; set; }

        [XmlArray("PathElements")]
        [XmlArrayItem("PathElement")]
        public List<PathElement> PathElements { get; set; }

        [XmlArray("Groups")]
        [XmlArrayItem("Group")]
        public List<Group> Groups { get; set; }
    }
}
