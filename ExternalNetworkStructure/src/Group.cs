namespace ExternalNetworkStructure
{
    using System.Collections.Generic;
    using System.Xml.Serialization;

    /// <summary>
    /// A datapoint group of a unit, read by the analyser by its Name.
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("Group", IsNullable = false)]
    public class Group
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public Group()
        {
            this.ID = 0;
            this.Name = string.Empty;
            this.Datapoints = new List<Datapoint>();
        }

        [XmlAttribute]
        public int ID { get; set; }

        [XmlAttribute]
        public string Name { get; set; }

        [XmlArray("Datapoints")]
        [XmlArrayItem("Datapoint")]
        public List<Datapoint> Datapoints { get; set; }
    }
}
