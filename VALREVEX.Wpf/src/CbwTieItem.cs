namespace VALREVEX
{
    /// <summary>
    /// One CBW tie of a node as the CBW-Tie Table reads and hands it back: the CBW side and port
    /// (CbwPortLetters value) on the near node and on the tie node.
    /// </summary>
    public class CbwTieItem
    {
        public Sides SideNear { get; set; }

        public int CbwPortNear { get; set; }

        public Sides SideTie { get; set; }

        public int CbwPortTie { get; set; }
    }
}
