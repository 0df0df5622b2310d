/*
 * Loads a network inventory from an XML file and turns it into rings keyed by ID, each holding
 * nodes keyed by ID along with their ties and units. LoadInventory deserializes the file and
 * compares the build number stored in it with the running executable's. Only when they match does
 * it hand the data to PopulateRings; a missing version or a mismatch gives null. Any failure while
 * reading or deserializing surfaces as InvalidOperationException. Units are built through
 * UnitCreator, chosen by unit level and, for some levels, by unit type.
 */
using ExternalNetworkStructure;
using System;
using System.Collections.Generic;
using System.IO;
using System.Reflection;
using System.Xml;
using System.Xml.Serialization;


namespace TrafficAnalyser
{
    public static class LoadManager
    {
        public static Dictionary<ulong, Ring> LoadInventory(string fileName)
        {
            // Build version of this executable.
            var versionCurrent = Assembly.GetEntryAssembly().GetName().Version;

            // Deserialize inventory data.
            var externalNetwork = DeserializeData(fileName);

            if (externalNetwork != null && !string.IsNullOrEmpty(externalNetwork.VistaNETVersion))
            {
                // Build version of the XML file.
                var versionXml = new Version(externalNetwork.VistaNETVersion);

                // Compare builds (there is no need to compare revisions).
                if (versionCurrent.Build == versionXml.Build)
                {
                    return PopulateRings(externalNetwork);
                }
                else
                {
                    return null;
                }
            }
            else
            {
                return null;
            }
        }

        /// <summary>
        /// Any exception raised here, such as a missing file, denied access or malformed XML, is
        /// replaced by one InvalidOperationException with a fixed message.
        /// </summary>
        private static ExternalNetworkStructure.Network DeserializeData(string fileName)
        {
            ExternalNetworkStructure.Network externalNetwork = null;
            FileStream fileStream = null;

            try
            {
                var xmlSerializer = new XmlSerializer(typeof(ExternalNetworkStructure.Network));
                fileStream = new FileStream(fileName, FileMode.Open, FileAccess.Read);

                // With DTD processing prohibited and no resolver, a document that carries a
                // DOCTYPE throws rather than being expanded. That exception then becomes the
                // InvalidOperationException below.
                var readerSettings = new XmlReaderSettings { DtdProcessing = DtdProcessing.Prohibit, XmlResolver = null };
                using (var xmlReader = XmlReader.Create(fileStream, readerSettings))
                {
                    externalNetwork = (ExternalNetworkStructure.Network)xmlSerializer.Deserialize(xmlReader); // Possible InvalidCastException when cast from object to Network.
                }
                return externalNetwork;
            }
            catch
            {
                throw new InvalidOperationException("XML file is invalid.");
            }
            finally
            {
                // fileStream stays null if the serializer constructor or the file open threw. The
                // stream is closed here because XmlReader.Create does not close its input stream
                // by default (CloseInput is false).
                if (fileStream != null)
                {
                    fileStream.Close();
                }
            }
        }

        /// <summary>
        /// Null rings and null nodes are skipped. Dictionary.Add throws ArgumentException on a
        /// duplicate ring, node or unit ID. Nothing in LoadInventory catches that, so it reaches
        /// the caller.
        /// </summary>
        private static Dictionary<ulong, Ring> PopulateRings(ExternalNetworkStructure.Network network)
        {
            var rings = new Dictionary<ulong, Ring>();

            foreach (var externalRing in network.Rings)
            {
                if (externalRing != null)
                {
                    // Each ring gets a fresh node dictionary. The ring is stored before its nodes
                    // are added, which is fine because the dictionary holds a reference to this
                    // same object.
                    var ring = new Ring(externalRing.ID)
                    {
                        Alias = externalRing.Alias,
                        Nodes = new Dictionary<ulong, Node>(),
                        LastUpdated = externalRing.Timestamp
                    };

                    rings.Add(ring.ID, ring);

                    foreach (var externalNode in externalRing.Nodes)
                    {
                        if (externalNode != null)
                        {
                            var node = new Node(externalNode.ID)
                            {
                                Alias = externalNode.Alias,
                                LeftOpticID = externalNode.LeftOpticID,
                                RightOpticID = externalNode.RightOpticID,
                                LeftSyncID = externalNode.LeftSyncID,
                                RightSyncID = externalNode.RightSyncID,
                                RightNodeID = externalNode.RightNodeID,
                                MasterNodeID = externalNode.MasterNodeID
                            };

                            ring.Nodes.Add(node.ID, node);

                            // Every tie is copied with the owning node's ID, so a tie can be
                            // traced back to its node without its parent.
                            foreach (var externalNodeTie in externalNode.NodeTies)
                            {
                                node.CbwTies.Add(new NodeTie()
                                {
                                    NodeID = node.ID,
                                    UnitIdNear = externalNodeTie.UnitIdNear,
                                    PortIdNear = externalNodeTie.PortIdNear,
                                    UnitIdFar = externalNodeTie.UnitIdFar,
                                    PortIdFar = externalNodeTie.PortIdFar
                                });
                            }

                            foreach (var externalUnit in externalNode.Units)
                            {
                                // Units not flagged UsedForTM are dropped and never reach
                                // node.Units.
                                if (externalUnit.UsedForTM)
                                {
                                    var unitLevel = Unit.UnitLevelByUnitTypeID(externalUnit.TypeID);
                                    var unitType = Unit.UnitTypeByUnitTypeID(externalUnit.TypeID);
                                    Unit unit = null;

                                    // The unit level picks the creator. The Jif and ETH levels
                                    // split further by unit type, and any other level falls back
                                    // to the generic CreateUnit.
                                    switch (unitLevel)
                                    {
                                        case Unit.UnitLevels.Optic:
                                            unit = UnitCreator.CreateOpticUnit(externalUnit);
                                            break;
                                        case Unit.UnitLevels.SpeJif:
                                            unit = UnitCreator.CreateSpeJifUnit(externalUnit);
                                            break;
                                        case Unit.UnitLevels.Jif:
                                            // Both JIF1560 ether variants and the 4x4 mapper get
                                            // type-specific creators. Every other Jif type goes to
                                            // CreateJifUnit.
                                            switch (unitType)
                                            {
                                                case Unit.UnitTypes.JIF1560Ether:
                                                case Unit.UnitTypes.JIF1560Ether_LED:
                                                    unit = UnitCreator.CreateJifEtherUnit(externalUnit, unitLevel, unitType);
                                                    break;
                                                case Unit.UnitTypes.VMapper4x4:
                                                    unit = UnitCreator.CreateVMapperUnit(externalUnit, unitLevel, unitType);
                                                    break;
                                                default:
                                                    unit = UnitCreator.CreateJifUnit(externalUnit, unitLevel);
                                                    break;
                                            }
                                            break;
                                        case Unit.UnitLevels.ETH:
                                            switch (unitType)
                                            {
                                                // At the ETH level a VMapper4x4, and any type not
                                                // listed in this switch, leaves unit null, so
                                                // nothing is added for it.
                                                case Unit.UnitTypes.VMapper4x4:
                                                    break;
                                                case Unit.UnitTypes.ETHMGMT:
                                                case Unit.UnitTypes.COPPERGATE4:
                                                    unit = UnitCreator.CreateEtherUnit(externalUnit, unitType);
                                                    break;
                                                case Unit.UnitTypes.VMapper16x8:
                                                case Unit.UnitTypes.VMapper8x8:
                                                    unit = UnitCreator.CreateVMapperUnit(externalUnit, unitLevel, unitType);
                                                    break;
                                                case Unit.UnitTypes.Mux4x4:
                                                    unit = UnitCreator.CreateUnit(externalUnit);
                                                    break;
                                            }
                                            break;
                                        case Unit.UnitLevels.Channel:
                                            unit = UnitCreator.CreateChannelUnit(externalUnit, unitLevel);
                                            break;
                                        default:
                                            unit = UnitCreator.CreateUnit(externalUnit);
                                            break;
                                    }

                                    // Only units that a creator actually produced are stored. A
                                    // second unit with the same ID in one node throws.
                                    if (unit != null)
                                    {
                                        node.Units.Add(unit.ID, unit);
                                    }
                                }
                            }
                        }
                    }
                }
            }

            return rings;
        }
    }
}
