using System.Collections.Generic;

namespace VALREVEX.UnitCapture
{
    // The capture selection (network / ring / node with a check state), with only the members the
    // node check-tree code in OptionsForm.cs uses. The rest of the UnitCapture model is in
    // UnitCapture/; these classes are partial so that it can extend them.

    public partial class Network
    {
        public Network()
        {
            Rings = new List<Ring>();
        }

        public string Name { get; set; }
        public bool Checked { get; set; }
        public List<Ring> Rings { get; set; }
    }

    public partial class Ring
    {
        public Ring()
        {
            Nodes = new List<Node>();
        }

        public int Number { get; set; }
        public string DisplayName { get; set; }
        public bool Checked { get; set; }
        public List<Node> Nodes { get; set; }
    }

    public partial class Node
    {
        public int Number { get; set; }
        public string DisplayName { get; set; }
        public uint NodeID { get; set; }
        public bool Checked { get; set; }
    }
}
