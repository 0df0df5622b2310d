namespace ExternalNetworkStructure
{
    using System.Xml.Serialization;

    /// <summary>
    /// One item of a datapoint array: the analyser reads it by Name and ArrayIndex.
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("Datapoint", IsNullable = false)]
    public class Datapoint
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public Datapoint()
        {
            this.Index = 0;
            this.ArrayIndex = 0;
            this.Name = string.Empty;
            this.Value = string.Empty;
        }

        [XmlAttribute]
        public int Index { get; set; }

        [XmlAttribute]
        public int ArrayIndex { get; set; }

        [XmlAttribute]
        public string Name { get; set; }

        [XmlAttribute]
        public string Value { get; set; }
    }
}
