using System.Collections.Generic;
using System.Linq;

namespace VALREVEX.UnitCapture
{
    // The rest of the capture selection: the members the capture forms use
    // beyond those of UnitCapture.Selection.cs (OptionsForm's check-tree). Copies are deep, so a form can
    // work on a copy and hand it back only on OK.

    public partial class Network
    {
        public Network(Network other)
            : this()
        {
            Name = other.Name;
            DisplayName = other.DisplayName;
            Checked = other.Checked;
            Rings = other.Rings.Select(r => new Ring(r)).ToList();
        }

        public string DisplayName { get; set; }
    }

    public partial class Ring
    {
        public Ring(Ring other)
            : this()
        {
            Number = other.Number;
            DisplayName = other.DisplayName;
            Checked = other.Checked;
            Nodes = other.Nodes.Select(n => new Node(n)).ToList();
        }
    }

    public partial class Node
    {
        public Node()
        {
        }

        public Node(Node other)
        {
            Number = other.Number;
            DisplayName = other.DisplayName;
            NodeID = other.NodeID;
            Checked = other.Checked;
            IsLicenced = other.IsLicenced;
        }

        /// <summary>Whether the node is covered by a Traffic Analyzer licence (Utility.GetAllNodes, MarkLicenced).</summary>
        public bool IsLicenced { get; set; }
    }

    /// <summary>A network / ring / node position in the capture (0 where a level is not meant).</summary>
    public class NodePath
    {
        public NodePath()
        {
            Network = "";
        }

        public NodePath(string network, int ring, int node)
        {
            Network = network ?? "";
            Ring = ring;
            Node = node;
        }

        public NodePath(NodePath other)
            : this(other.Network, other.Ring, other.Node)
        {
        }

        public string Network { get; set; }
        public int Ring { get; set; }
        public int Node { get; set; }

        public override string ToString()
        {
            var s = Network;
            if (Ring != 0)
                s += " / Ring " + Ring;
            if (Node != 0)
                s += " / Node " + Node;
            return s;
        }
    }

    /// <summary>A ring of the capture (network name and ring number), recorded when the ring is complete.</summary>
    public class RingPath
    {
        public RingPath()
        {
            Network = "";
        }

        public RingPath(string network, int ring)
        {
            Network = network ?? "";
            Ring = ring;
        }

        public string Network { get; set; }
        public int Ring { get; set; }
    }
}
