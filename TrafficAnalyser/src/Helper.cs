/*
 * Looks up a named group on an external unit and reads a datapoint value from that group. Both
 * lookups give back null or an empty string when nothing matches, instead of throwing.
 */
using ExternalNetworkStructure;
using System.Linq;

namespace TrafficAnalyser
{
    public static class Helper
    {
        public static Group GroupByGroupName(ExternalNetworkStructure.Unit externalUnit, string groupName)
        {
            if (externalUnit.Groups == null || externalUnit.Groups.Count < 1)
            {
                return null;
            }

            // Null entries are skipped, and the first group whose name matches wins.
            foreach (var group in externalUnit.Groups)
            {
                if (group != null && group.Name == groupName)
                {
                    return group;
                }
            }

            return null;
        }

        public static string DpValueByDpName(Group dataGroup, string dpName, int dpArrayIndex)
        {
            if (dataGroup != null)
            {
                // The loop returns on its first match, so only the first datapoint matching both
                // the name and the array index counts.
                foreach (var datapoint in dataGroup.Datapoints.Where(datapoint => datapoint.Name == dpName && datapoint.ArrayIndex == dpArrayIndex))
                {
                    return datapoint.Value;
                }
            }

            return string.Empty;
        }
    }
}
