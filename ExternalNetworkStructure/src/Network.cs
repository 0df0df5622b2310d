namespace ExternalNetworkStructure
{
    using System;
    using System.Collections.Generic;
    using System.Xml.Serialization;

    /// <summary>
    /// One inventory file: the header of the capture and the rings it holds.
    /// XmlSerializer maps each value property to an XML attribute and each list to child elements,
    /// as CbwTie does; renaming a property changes the stored name and breaks reading existing files.
    /// </summary>
    [XmlRoot("Network", IsNullable = false)]
    public class Network
    {
        /// <summary>
        /// XmlSerializer requires this public parameterless constructor; values missing from the XML
        /// keep these defaults and lists start empty.
        /// </summary>
        public Network()
        {
            this.CompanyName = string.Empty;
            this.LastUpdated = new DateTime(0);
            this.VistaNETVersion = string.Empty;
            this.Rings = new List<Ring>();
        }

        [XmlAttribute]
        public string CompanyName { get; set; }

        [XmlAttribute]
        public DateTime LastUpdated { get; set; }

        [XmlAttribute]
        public string VistaNETVersion { get; set; }

        [XmlArray("Rings")]
        [XmlArrayItem("Ring")]
        public List<Ring> Rings { get; set; }
    }
}
