/*
 * Holds rack, shelf and slot placement records that round-trip through XML as attributes, each
 * paired with a non-serialized previous value so that edits can be detected and undone. The
 * RssSerializer extension methods write a whole list to a file and load one back into an existing
 * list.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Xml.Serialization;

namespace VALREVEX
{
    [Serializable]
    [XmlRoot(ElementName = "Unit", IsNullable = false)]
    public class RSSItem
    {
        private uint m_Rack;

        public RSSItem()
        {

        }

        [XmlAttribute]
        public int ID { get; set; }

        [XmlAttribute]
        public string Description { get; set; }

        [XmlAttribute]
        public string Address { get; set; }

        [XmlAttribute]
        [DefaultValue("")]
        public string Alias { get; set; }

        [XmlAttribute]
        public uint Rack
        {
            get { return m_Rack; }
            set { m_Rack = value; }
        }

        /// <summary>
        /// Baseline for Rack, which RackEdited compares against. Because XML ignores it, it reads 0
        /// after loading, so an item loaded with Rack 3 reports edited until the caller sets
        /// PrevRack.
        /// </summary>
        [XmlIgnore]
        public uint PrevRack { get; set; }

        [XmlIgnore]
        public bool RackEdited
        {
            get { return Rack != PrevRack; }
        }

        [XmlAttribute]
        public uint Shelf { get; set; }

        [XmlIgnore]
        public uint PrevShelf { get; set; }

        [XmlIgnore]
        public bool ShelfEdited
        {
            get { return Shelf != PrevShelf; }
        }

        [XmlAttribute]
        public uint Slot { get; set; }

        [XmlIgnore]
        public uint PrevSlot { get; set; }

        [XmlIgnore]
        public bool SlotEdited
        {
            get { return Slot != PrevSlot; }
        }

        /// <summary>
        /// True when any of rack, shelf or slot differs from its baseline; for example, Shelf 2
        /// with PrevShelf 1 makes it true.
        /// </summary>
        [XmlIgnore]
        public bool Edited
        {
            get { return RackEdited || ShelfEdited || SlotEdited; }
        }

        [XmlIgnore]
        public int RSSGroupIndex { get; set; }

        /// <summary>
        /// Copies all three baselines back into the current values, after which Edited is false.
        /// </summary>
        public void RestoreAll()
        {
            try
            {
                Rack = PrevRack;
                Shelf = PrevShelf;
                Slot = PrevSlot;
            }
            catch
            {
            }
        }
    }

    public static class RssSerializer
    {
        /// <summary>
        /// File.Create overwrites any existing file, and because Alias carries DefaultValue(""), an
        /// empty alias is left out of the written attributes.
        /// </summary>
        public static void SerializeObject(this List<RSSItem> list, string fileName)
        {
            System.Xml.Serialization.XmlSerializer serializer = new System.Xml.Serialization.XmlSerializer(typeof(List<RSSItem>));

            using (System.IO.FileStream stream = System.IO.File.Create(fileName))
            {
                serializer.Serialize(stream, list);
            }
        }

        /// <summary>
        /// Replaces the list's contents with the file's items. Clear runs only after
        /// deserialization has succeeded, so a read or parse exception leaves the caller's list as
        /// it was.
        /// </summary>
        public static void Deserialize(this List<RSSItem> list, string fileName)
        {
            System.Xml.Serialization.XmlSerializer serializer = new System.Xml.Serialization.XmlSerializer(typeof(List<RSSItem>));

            using (System.IO.FileStream stream = System.IO.File.OpenRead(fileName))
            {
                List<RSSItem> newList = (List<RSSItem>)serializer.Deserialize(stream);
                list.Clear();
                list.AddRange(newList);
            }
        }
    }
}
