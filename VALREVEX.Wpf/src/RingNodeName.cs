/*
 * Holds the names and numeric IDs of a ring, a node and that node's left and right sides as a
 * mutable record. Every property passes straight through to its backing field with no checks.
 */
using System.Collections.Concurrent;
namespace VALREVEX
{
    public class RingNodeName
    {
        /// <summary>
        /// The string fields start as null until a setter assigns them.
        /// </summary>
        private string m_Ring;
        /// <summary>
        /// The ID fields start at zero, so a zero ID looks the same as one never assigned.
        /// </summary>
        private ulong m_RingID = 0;        // ID of Ring.
        private string m_Node;  // Node name.
        private ulong m_NodeID = 0;    // Node ID.
        private ulong m_LeftSideID = 0;    // Left side ID.
        private string m_LeftSide;
        private ulong m_RightSideID = 0;   // Right side ID.
        private string m_RightSide;
        public string Ring
        {
            get { return m_Ring; }
            set { m_Ring = value; }
        }
        public ulong RingID
        {
            get { return m_RingID; }
            set { m_RingID = value; }
        }
        public string Node
        {
            get { return m_Node; }
            set { m_Node = value; }
        }
        public ulong NodeID
        {
            get { return m_NodeID; }
            set { m_NodeID = value; }
        }
        /// <summary>
        /// Each side's ID and name are set separately, so nothing keeps the two matching.
        /// </summary>
        public ulong LeftSideID
        {
            get { return m_LeftSideID; }
            set { m_LeftSideID = value; }
        }
        public string LeftSide
        {
            get { return m_LeftSide; }
            set { m_LeftSide = value; }
        }
        public ulong RightSideID
        {
            get { return m_RightSideID; }
            set { m_RightSideID = value; }
        }
        /// <summary>
        /// Setters accept null or empty strings unchanged.
        /// </summary>
        public string RightSide
        {
            get { return m_RightSide; }
            set { m_RightSide = value; }
        }
    }
}
