namespace VALREVEX
{
	/// <summary>
	/// Kind of a snap-in tree node (VNNode.TreeNodeType), so callers tell node kinds apart without
	/// casting. Two naming schemes stand side by side: the specific kinds the node classes return
	/// and the general nodeType/ringType/networkType (the root returns networkType).
	/// </summary>
	public enum TreeNodeTypes
	{
		Unknown = 0,
		NetworkSonet,
		Network802_11,
		Ring,
		Group,
		NodeTL1,
		Node802_11,
		Unit,
		LocalUnit,
		Generic,
		PathElement,
		RingElement,
		Local,
		Modem,
		nodeType,
		ringType,
		networkType,
		Mask = 0xFF,
	}
}

namespace VistaNET
{
	// VNSnapIn has "using VistaNET;"; no type of the snap-in stands in this namespace.
}
