using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace VALREVEX.UnitCapture
{
    /// <summary>
    /// The capture's helpers: the capturable networks/rings/nodes of the inventory with their Traffic
    /// Analyzer licences, and the names of the output folders and files.
    /// Output layout (under the capture output folder): Current\network\ring\node\unit.vux (the latest
    /// file of each unit), Archive\network\ring\node\unit_timestamp.vux (every file written or replaced),
    /// Traffic Analyzer\timestamp\R&lt;ring&gt;_....xml, Capture Logs\Capture Log timestamp.txt.
    /// </summary>
    public static class Utility
    {
        /// <summary>
        /// The networks, rings and nodes of the inventory, in inventory order (rings and nodes by number).
        /// The first `licences` nodes are licenced (IsLicenced); the number of nodes beyond them is
        /// returned in excess.
        /// </summary>
        public static List<Network> GetAllNodes(IServer server, int licences, ref int excess)
        {
            var result = new List<Network>();
            excess = 0;
            var root = server == null ? null : server.Root;
            if (root == null)
                return result;
            int count = 0;
            foreach (var h7_network in root.Children.Values.OfType<INetwork>())
            {
                var network = new Network { Name = h7_network.Name, DisplayName = h7_network.DisplayName() };
                foreach (var h7_ring in h7_network.Children.Values.OfType<IRing>().OrderBy(r => r.RingNo()))
                {
                    var ring = new Ring { Number = h7_ring.RingNo(), DisplayName = h7_ring.DisplayName() };
                    foreach (var h7_node in h7_ring.Children.Values.OfType<INode>().OrderBy(n => n.NodeNo()))
                    {
                        var node = new Node { Number = h7_node.NodeNo(), DisplayName = h7_node.DisplayName() };
                        node.IsLicenced = count < licences;
                        if (!node.IsLicenced)
                            excess++;
                        count++;
                        ring.Nodes.Add(node);
                    }
                    network.Rings.Add(ring);
                }
                result.Add(network);
            }
            return result;
        }

        /// <summary>Copies of the networks with only their licenced nodes (and the rings and networks left with any).</summary>
        public static List<Network> RemoveUnlicenced(List<Network> networks)
        {
            var result = new List<Network>();
            foreach (var network in networks)
            {
                var copy = new Network(network);
                foreach (var ring in copy.Rings)
                    ring.Nodes.RemoveAll(n => !n.IsLicenced);
                copy.Rings.RemoveAll(r => r.Nodes.Count == 0);
                if (copy.Rings.Count > 0)
                    result.Add(copy);
            }
            return result;
        }

        /// <summary>
        /// Sets IsLicenced on the capture's nodes as the inventory's licences cover them now (by network
        /// name, ring and node number); nodes no longer in the inventory are not licenced.
        /// </summary>
        public static List<Network> MarkLicenced(List<Network> entityList, IServer server, int licences)
        {
            if (entityList == null)
                return null;
            int excess = 0;
            var all = GetAllNodes(server, licences, ref excess);
            foreach (var network in entityList)
                foreach (var ring in network.Rings)
                    foreach (var node in ring.Nodes)
                        node.IsLicenced = all.Where(n => n.Name == network.Name)
                            .SelectMany(n => n.Rings).Where(r => r.Number == ring.Number)
                            .SelectMany(r => r.Nodes).Any(n => n.Number == node.Number && n.IsLicenced);
            return entityList;
        }

        /// <summary>A time stamp as a file name may hold it ("2024-01-31 13:05:09" -> "2024-01-31 13-05-09").</summary>
        public static string SanitizeTimestamp(string timestamp)
        {
            return Sanitize(timestamp);
        }

        /// <summary>
        /// The folder name of a network, ring or node: its inventory name (which an alias does not
        /// change), with the alias added when withAlias.
        /// </summary>
        public static string GetFolderName(IPhysicalEntity entity, bool withAlias = false)
        {
            var name = entity.Name;
            if (withAlias && !string.IsNullOrWhiteSpace(entity.Alias))
                name += " (" + entity.Alias + ")";
            return Sanitize(name);
        }

        /// <summary>
        /// The file name (without extension) of a unit's data: its inventory name, or model and address,
        /// made unique among the names already used in its node ("name (2)", ...).
        /// </summary>
        public static string GetFileName(IUnit unit, List<string> namesUsed, bool withAlias = false)
        {
            var name = string.IsNullOrWhiteSpace(unit.Name) ? unit.ModelName + " " + unit.Address : unit.Name;
            if (withAlias && !string.IsNullOrWhiteSpace(unit.Alias))
                name += " (" + unit.Alias + ")";
            name = Sanitize(name);
            var unique = name;
            for (int i = 2; namesUsed != null && namesUsed.Any(n => string.Equals(n, unique, StringComparison.OrdinalIgnoreCase)); i++)
                unique = name + " (" + i + ")";
            return unique;
        }

        /// <summary>A unit file's path under Current: network\ring\node\file.</summary>
        public static string GetCurrentFilename(string network, string ring, string node, string file)
        {
            return network + @"\" + ring + @"\" + node + @"\" + file;
        }

        /// <summary>
        /// A unit file's path under Archive: network\ring\node\file_timestamp; when hasExtension, the
        /// file's extension stays at the end.
        /// </summary>
        public static string GetArchiveFilename(bool hasExtension, string network, string ring, string node, string file, string timestamp)
        {
            return GetCurrentFilename(network, ring, node, ArchiveName(hasExtension, file, timestamp));
        }

        /// <summary>
        /// Moves a file of Current (path relative to Current) to the same place under Archive, named with
        /// the capture time stamp its first line holds ("... [timestamp=...]", as the capture writes it
        /// into the archive too) or else its last write time; overwrite replaces an archived file of that
        /// name (the capture's own archive copy of it).
        /// </summary>
        public static void MoveToArchive(string baseFolder, string currentRelativePath, bool overwrite)
        {
            var relative = currentRelativePath.TrimStart('\\', '/');
            var source = baseFolder + @"\Current\" + relative;
            string first;
            using (var reader = new StreamReader(source))
                first = reader.ReadLine() ?? "";
            int at = first.IndexOf("[timestamp=");
            var timestamp = SanitizeTimestamp(at >= 0 && first.EndsWith("]") ? first.Substring(at + 11, first.Length - at - 12)
                : File.GetLastWriteTime(source).ToString("yyyy-MM-dd HH:mm:ss"));
            int cut = relative.LastIndexOf('\\');
            var folder = cut < 0 ? "" : relative.Substring(0, cut + 1);
            var target = baseFolder + @"\Archive\" + folder + ArchiveName(true, relative.Substring(cut + 1), timestamp);
            new FileInfo(target).Directory.Create();
            File.Copy(source, target, overwrite);
            File.Delete(source);
        }

        static string ArchiveName(bool hasExtension, string file, string timestamp)
        {
            var extension = hasExtension ? Path.GetExtension(file) : "";
            var name = hasExtension ? file.Substring(0, file.Length - extension.Length) : file;
            return name + "_" + timestamp + extension;
        }

        static string Sanitize(string name)
        {
            var invalid = Path.GetInvalidFileNameChars().Concat(new[] { '\\', '/', ':', '*', '?', '"', '<', '>', '|' }).ToArray();
            return new string((name ?? "").Select(c => invalid.Contains(c) ? '-' : c).ToArray()).Trim();
        }
    }
}
