/*
 * Packs one entry's assignment into a 16-bit word and decodes its fields: 0x7f7f in the masked
 * bits means unassigned, bit 0x4000 marks hairpin, bits 8–13 hold a port or STS number and bits
 * 0–4 a one-based VT. A second word keeps a snapshot, so Store before edits lets Restore undo them
 * and Edited detect changes.
 */
using System;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Windows.Forms;
// using Defs; (namespace exists nowhere; nothing from it is used)

namespace VALREVEX
{
    public class CVt
    {
        public CVt(Int16 index) { m_Index = index; m_Data = 0x7f7f; m_OldData = 0x7f7f; m_HasBeenPasted = false; }

        public Int16 Index { get { return m_Index; } }
        public bool Assigned { get { return ((m_Data & 0x7f7f) == 0x7f7f ? false : true); } }
        public bool PrevAssigned { get { return ((m_OldData & 0x7f7f) == 0x7f7f ? false : true); } }
        public bool Hairpinned { get { if (!Assigned) return false; return ((m_Data & 0x4000) == 0x4000 ? true : false); } }
        public bool PrevHairpinned { get { if (!PrevAssigned) return false; return ((m_OldData & 0x4000) == 0x4000 ? true : false); } }
        /// <summary>
        /// The low five bits hold VT plus one, so 0x0005 gives 4, while 0 and 29–31 give -1.
        /// </summary>
        public int Vt { get { int d = m_Data & 0x1f; return (d > 0 && d < 29 ? d - 1 : -1); } }
        public int PrevVt { get { int d = m_OldData & 0x1f; return (d > 0 && d < 29 ? d - 1 : -1); } }
        /// <summary>
        /// A port is read only from a hairpinned word: 0x4300 gives 3, and values of 7 or more give
        /// -1.
        /// </summary>
        public int Port { get { if (Hairpinned) { int p = (m_Data & 0x3f00) >> 8; return (p < 7 ? p : -1); } return -1; } }
        public int PrevPort { get { if (PrevHairpinned) { int p = (m_OldData & 0x3f00) >> 8; return (p < 7 ? p : -1); } return -1; } }
        /// <summary>
        /// An STS is read only from a word that is not hairpinned: 0x0B00 gives 11, and values of
        /// 12 or more give -1.
        /// </summary>
        public int Sts { get { if (!Hairpinned) { int s = (m_Data & 0x3f00) >> 8; return (s < 12 ? s : -1); } return -1; } }
        public int PrevSts { get { if (!PrevHairpinned) { int s = (m_OldData & 0x3f00) >> 8; return (s < 12 ? s : -1); } return -1; } }
        public UInt16 Value { get { return m_Data; } set { m_Data = value; } }
        public UInt16 PrevValue { get { return m_OldData; } }
        /// <summary>
        /// Only the 0x7f7f bits are compared, so a change in bit 7 or bit 15 alone does not count
        /// as an edit.
        /// </summary>
        public bool Edited { get { return ((m_Data & 0x7f7f) == (m_OldData & 0x7f7f) ? false : true); } }
        public bool HasBeenPasted { get { return m_HasBeenPasted; } set { m_HasBeenPasted = value; } }
        public void Reset() { m_Data = 0x7f7f; m_OldData = 0x7f7f; m_HasBeenPasted = false; }
        public void Store() { try { m_OldData = m_Data; } catch { } }
        public void Restore() { try { m_Data = m_OldData; } catch { } }
        /// <summary>
        /// 0x0203 decodes to Sts 2 and Vt 2, giving "3,3". A hairpinned word uses the port letter
        /// instead, a part out of range becomes "?", and an unassigned word stays "-".
        /// </summary>
        public string ToString(CbwModes mode, bool stsBulk) { string txt = "-"; try { if (Assigned) { if (Hairpinned) txt = PortSlotColumn.GetCbwLetter(Port, false) + ","; else if (Sts < 0) txt = "?,"; else txt = (Sts + 1).ToString() + ","; if (Vt < 0) txt += "?"; else txt += (Vt + 1).ToString(); if (stsBulk) txt += " *"; } } catch { } return txt; }
        
        private Int16 m_Index;
        private UInt16 m_Data;
        private UInt16 m_OldData;
        private bool m_HasBeenPasted;
    }
    
}
