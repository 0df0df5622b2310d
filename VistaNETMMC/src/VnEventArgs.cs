/*
 * Delegate types for a node's text change and for a tree refresh.
 */
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    public delegate void NodeTextChangedHandler(VNNode treeNode);
    public delegate void OnTreeRefreshHandler();
}
