using System;
using System.Collections.Generic;
using System.Linq;

namespace TrafficAnalyser
{
    /// <summary>
    /// A ring of nodes keyed by node ID; it also builds the selection lists for the traffic
    /// analysis screen.
    /// </summary>
    public class Ring
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="Ring"/> class.
        /// </summary>
        /// <param name="id">The id.</param>
        public Ring(ulong id)
        {
            ID = id;
            Alias = String.Empty;
            // Tick zero stands for "never updated".
            LastUpdated = new DateTime(0);
            Nodes = new Dictionary<ulong, Node>();
        }

        /// <summary>
        /// Gets or sets the last updated.
        /// </summary>
        /// <value>The last updated.</value>
        public DateTime LastUpdated { get; set; }

        /// <summary>
        /// Gets or sets the alias.
        /// </summary>
        /// <value>The alias.</value>
        public string Alias { get; set; }

        /// <summary>
        /// Gets the node id.
        /// </summary>
        /// <value>The ID.</value>
        public ulong ID { get; private set; }

        /// <summary>
        /// Gets or sets the nodes.
        /// </summary>
        /// <value>The nodes.</value>
        public Dictionary<ulong, Node> Nodes { get; set; }

        /// <summary>
        /// Gets a the number of nodes that are in the ring
        /// I.E. 3 for a 3 node ring
        /// </summary>
        /// <value>The Ring Type.</value>
        public int NodesPerRing
        {
            get
            {
                if (Nodes != null)
                {
                    // A three-node ring gives 3; a null Nodes dictionary gives 0.
                    return Nodes.Count;
                }
                return 0;
            }
        }

        /// <summary>
        /// Gets the OC rate of the ring
        /// </summary>
        /// <value>The size.</value>
        public OpticUnit.OpticRates OpticRate
        {
            // A single rate is returned only when every non-null node agrees; mixed rates, no
            // nodes, or a null dictionary give Invalid.
            get
            {
                if (Nodes != null)
                {
                    // Make sure no node is null (this is based upon some raw code quality checks that we did when we were building this code out)...
                    var opticRates = Nodes.Select(kvp => kvp.Value).Where(node => node != null).Select(node => node.OpticRate).ToList();

                    // Only attempt to determine the overall optic rate if there are nodes...
                    if (opticRates.Count() > 0)
                    {
                        // Make sure they are all the same...
                        bool anyDiffers = false;
                        var opticRate = opticRates[0];
                        foreach (var or in opticRates)
                        {
                            if (opticRate != or)
                                anyDiffers = true;
                        }

                        // If all the same, return the first one...
                        if (!anyDiffers)
                            return opticRate;
                    }
                }
                return OpticUnit.OpticRates.Invalid;
            }
        }

        /// <summary>
        /// Gets the ring number
        /// </summary>
        /// <value>The ring number.</value>
        public uint RingNumber
        {
            // The ring number is bits 20 to 27 of the ID; see Static.GetRingFromID.
            get { return Static.GetRingFromID(ID); }
        }

        /// <summary>
        /// Gets the port types.
        /// </summary>
        /// <param name="nodeIDs">The node ids.</param>
        /// <returns></returns>
        public Dictionary<int, string> GetPortTypes(List<ulong> nodeIDs)
        {
            // Merges the port types of the chosen nodes, keeping the first name seen for each key,
            // and orders them by name. Returns null instead of throwing if anything fails, so
            // callers must check for null.
            var portTypesDictionary = new Dictionary<int, string>();

            try
            {
                foreach (var kvp in Nodes)
                {
                    if (nodeIDs.Contains(kvp.Key))
                    {
                        var nodePortsDictionary = kvp.Value.GetPortTypes();
                        foreach (var nodePortTypeKvp in nodePortsDictionary)
                        {
                            if (!portTypesDictionary.Contains(nodePortTypeKvp))
                            {
                                portTypesDictionary.Add(nodePortTypeKvp.Key, nodePortTypeKvp.Value);
                            }
                        }
                    }
                }

                // Sorting by name relies on the rebuilt dictionary enumerating in insertion order,
                // which Dictionary keeps only while no entries are removed.
                portTypesDictionary = portTypesDictionary.OrderBy(key => key.Value).ToDictionary(keyValuePair => keyValuePair.Key, keyValuePair => keyValuePair.Value);
            }
            catch (Exception)
            {
                //could have thrown it, but we're not interested in specifying ensuing errors....
                portTypesDictionary = null;
            }

            return portTypesDictionary;

        }

        /// <summary>
        /// Gets the unit types.
        /// </summary>
        /// <param name="nodeIDs">The node ids.</param>
        /// <param name="unitLevel">The unit level.</param>
        /// <returns></returns>
        public Dictionary<int, string> GetUnitTypes(List<ulong> nodeIDs, Unit.UnitLevels unitLevel)
        {
            // As with port types: the first name wins for each type ID, the result is sorted by
            // name, and any failure gives null.
            var unitTypesDictionary = new Dictionary<int, string>();

            try
            {
                foreach (var kvp in Nodes)
                {
                    if (nodeIDs.Contains(kvp.Key))
                    {
                        // The Physical level is handled by asking each node for the unit types
                        // that have physical ports, instead of filtering by level.
                        var nodeUnitTypesDictionary = unitLevel == Unit.UnitLevels.Physical ? kvp.Value.GetUnitTypesWithPhysPorts() : kvp.Value.GetUnitTypes(unitLevel);

                        foreach (var nodeUnitTypeKvp in nodeUnitTypesDictionary)
                        {
                            if (!unitTypesDictionary.ContainsKey(nodeUnitTypeKvp.Key))
                            {
                                unitTypesDictionary.Add(nodeUnitTypeKvp.Key, nodeUnitTypeKvp.Value);
                            }
                        }
                    }
                }

                unitTypesDictionary = unitTypesDictionary.OrderBy(key => key.Value).ToDictionary(keyValuePair => keyValuePair.Key, keyValuePair => keyValuePair.Value);
            }
            catch (Exception)
            {
                //could have thrown it, but we're not interested in specifying ensuing errors....
                unitTypesDictionary = null;
            }

            return unitTypesDictionary;
        }

        /// <summary>
        /// Gets the sides of the ring.
        /// </summary>
        /// <returns></returns>
        public List<Sides> GetSides()
        {
            // Always Left then Right; the null branch is reached only if adding to the list
            // throws.
            var sides = new List<Sides>();

            try
            {
                sides.Add(Sides.Left);
                sides.Add(Sides.Right);
            }
            catch (Exception)
            {
                sides = null;
            }

            return sides;
        }

        /// <summary>
        /// Same sides as GetSides, keyed by their integer enum values for use as a selection list.
        /// </summary>
        public Dictionary<int, string> GetSidesDictionary()
        {
            var sidesDictionary = new Dictionary<int, string>();

            try
            {
                sidesDictionary.Add((int)Sides.Left, Sides.Left.ToString());
                sidesDictionary.Add((int)Sides.Right, Sides.Right.ToString());
            }
            catch (Exception)
            {
                sidesDictionary = null;
            }

            return sidesDictionary;
        }

        /// <summary>
        /// Gets the traffic types.
        /// </summary>
        /// <returns></returns>
        public Dictionary<int, string> GetTrafficTypes()
        {
            // Lists every traffic type by its enum name except SpeTug3, which is never offered.
            var trafficTypesDictionary = new Dictionary<int, string>();

            try
            {
                foreach (int trafficTypeValue in Enum.GetValues(typeof(TrafficTypes)))
                {
                    if (trafficTypeValue != (int)TrafficTypes.SpeTug3)
                    {
                        trafficTypesDictionary.Add(trafficTypeValue, Enum.GetName(typeof(TrafficTypes), trafficTypeValue));
                    }
                }
            }
            catch (Exception)
            {
                trafficTypesDictionary = null;
            }

            return trafficTypesDictionary;
        }

        /// <summary>
        ///  Gets the STS-1 for traffic type.
        /// </summary>
        /// <param name="selectedTrafficType">Type of the selected traffic.</param>
        /// <returns></returns>
        public Dictionary<int, string> GetStsForTrafficType(TrafficTypes selectedTrafficType)
        {
            // The STS choices depend on the ring's overall rate; a ring with mixed or unknown
            // rates gives Invalid, and then only an empty dictionary results. Keys are zero based
            // and labels one based.
            var stsDictionary = new Dictionary<int, string>();

            try
            {
                var opticRate = OpticRate;
                

                switch (selectedTrafficType)
                {
                    case TrafficTypes.STS_12c:
                        //these values can be used with an OC-48 link
                        if (opticRate == OpticUnit.OpticRates.OC48)
                        {
                            // STS-12c blocks of four STS-3 groups each; an OC-48 ring has 16
                            // STS-3s, hence four blocks.
                            stsDictionary.Add(0, "1-4");
                            stsDictionary.Add(1, "5-8");
                            stsDictionary.Add(2, "9-12");
                            stsDictionary.Add(3, "13-16");
                        }
                        break;
                    case TrafficTypes.STS_3c:
                        //these values can be used with an OC-48 link
                        if (opticRate == OpticUnit.OpticRates.OC48)
                        {
                            // Sixteen STS-3c choices, since 48 STS-1s divided by 3 gives 16.
                            for (int i = 0; i < 16; i++)
                            {
                                stsDictionary.Add(i, Convert.ToString(i + 1));
                            }
                        }
                        break;
                    case TrafficTypes.STS1_Bulk:
                        var sts1Count = Sts1.Sts1CountByOpticRate(opticRate);
                        for (int i = 0; i < sts1Count; i++)
                        {
                            stsDictionary.Add(i, Convert.ToString(i + 1));
                        }
                        break;
                    case TrafficTypes.STS1_VT:
                    case TrafficTypes.DS0:
                        // VT-level and DS0 choices are capped at 12, so an OC-48 ring offers STS 1
                        // to 12 instead of 48.
                        var sts1VtCount = Sts1.Sts1CountByOpticRate(opticRate);
                        //Limit to 12 if STS-48...
                        if (sts1VtCount > 12)
                            sts1VtCount = 12;
                        for (int i = 0; i < sts1VtCount; i++)
                        {
                            stsDictionary.Add(i, Convert.ToString(i + 1));
                        }
                        break;
                    default:
                        break;
                }
            }
            catch (Exception)
            {
                stsDictionary = null;
            }

            return stsDictionary;
        }
    }
}
