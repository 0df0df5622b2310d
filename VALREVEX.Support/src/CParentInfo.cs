using System;

namespace VALREVEX
{
    /// <summary>
    /// State the port and slot columns of one TSI table share: for every STS-1 (or, on STM
    /// units, every VC-4/TUG-3 at index VC-4 x 3 + TUG-3) whether the unit carries it as bulk
    /// (SPE/TUG-3 mapped). Bulk ones are offered to slot columns, the others to VT columns. The
    /// unit screen sets it from its type alerts; the TSI resets it when it is cleared.
    /// </summary>
    public class CParentInfo
    {
        private readonly bool[] m_StsBulk = new bool[48];

        public bool GetSTSBulk(int index)
        {
            if (index < 0 || index >= m_StsBulk.Length) return false;
            return m_StsBulk[index];
        }

        public void SetSTSBulk(int index, bool value)
        {
            if (index < 0 || index >= m_StsBulk.Length) return;
            m_StsBulk[index] = value;
        }

        public void Reset()
        {
            Array.Clear(m_StsBulk, 0, m_StsBulk.Length);
        }
    }
}
