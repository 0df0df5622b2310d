namespace ExternalNetworkStructure
{
    using System.Xml.Serialization;

    /// <summary>
    /// One non-zero path element of a unit (an alternative VT or channel).
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("PathElement", IsNullable = false)]
    public class PathElement
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public PathElement()
        {
            this.ID = 0;
            this.Value = 0;
        }

        [XmlAttribute]
        public int ID { get; set; }

        [XmlAttribute]
        public int Value { get; set; }
    }
}
