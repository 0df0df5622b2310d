/*
 * Holds one tie record as five numeric values, all starting at zero, that XmlSerializer reads and
 * writes as attributes of a CbwTie element.
 */
namespace ExternalNetworkStructure
{
    using System.Xml.Serialization;

    [XmlRoot("CbwTie", IsNullable = false)]
    public class CbwTie
    {
        /// <summary>
        /// XmlSerializer needs this public parameterless constructor; the zero assignments match
        /// the values the properties would already default to.
        /// </summary>
        public CbwTie()
        {
            this.NodeID = 0;
            this.CbwPortNear = 0;
            this.CbwPortTie = 0;
            this.SideNear = 0;
            this.SideTie = 0;
        }
        [XmlAttribute]
        public ulong NodeID { get; set; }

        [XmlAttribute]
        public int CbwPortNear { get; set; }

        [XmlAttribute]
        public int CbwPortTie { get; set; }

        [XmlAttribute]
        public int SideNear { get; set; }

        [XmlAttribute]
        public int SideTie { get; set; }
    }
}
