/*
 * Keeps one 16-bit assignment word plus a saved copy of it, and decodes either word into its
 * assigned state, hairpin flag and numeric fields, each read through a live property and a Prev
 * twin. Writing Value changes only the live word. Store copies it into the saved copy and Restore
 * copies it back, so Edited and every Prev property are measured against the last Store or Reset.
 * ToString turns the live word into a short comma-separated label, or "-" when the word counts as
 * unassigned.
 */
using System;

namespace VALREVEX
{
    /// <summary>
    /// Value of this is 0xFFFF is not assigned
    /// The Hairpinned flag is 0x4000
    /// </summary>
    public class CTu
    {
        /// <summary>
        /// Set once by the constructor and only read afterwards.
        /// </summary>
        private short m_Index;
        /// <summary>
        /// Live word. Bit 0x4000 marks a hairpinned entry, which keeps a port in bits 8-13 and a tu
        /// in bits 0-4. Otherwise bits 8-9 hold the vc4 and bits 0-5 hold tu*3+tug3.
        /// </summary>
        private ushort m_Data;
        // To allow undo
        private ushort m_OldData;

        /// <summary>
        /// Only stored here and cleared by Reset; nothing in this class reads it.
        /// </summary>
        private bool m_HasBeenPasted;
        /// <summary>
        /// Both words start at 0xFFFF, so a new entry is unassigned and Edited is false.
        /// </summary>
        public CTu(short index)
        {
            m_Index = index;
            m_Data = 0xFFFF;
            m_OldData = 0xFFFF;
            m_HasBeenPasted = false;
        }
        public short Index
        {
            get
            {
                return m_Index;
            }
        }
        /// <summary>
        /// The mask ignores bits 0x8000 and 0x0080, so 0x7F7F, 0xFFFF and 0xFF7F all count as
        /// unassigned.
        /// </summary>
        public bool Assigned
        {
            get
            {
                return !((m_Data & 0x7F7F) == 0x7F7F);
            }
        }
        public bool PrevAssigned
        {
            get
            {
                return !((m_OldData & 0x7F7F) == 0x7F7F);
            }
        }
        /// <summary>
        /// Assigned is checked first because the unassigned value 0xFFFF also has bit 0x4000 set.
        /// </summary>
        public bool Hairpinned
        {
            get
            {
                if (!Assigned)
                    return false;
                else
                    return (m_Data & 0x4000) == 0x4000;
            }
        }
        public bool PrevHairpinned
        {
            get
            {
                if (!PrevAssigned)
                    return false;
                else
                    return (m_OldData & 0x4000) == 0x4000;
            }
        }
        /// <summary>
        /// A hairpinned word keeps tu directly in its low 5 bits. Otherwise the low 6 bits pack
        /// tu*3+tug3, so dividing by 3 recovers tu. For example, 0x0107 gives 7, then 7/3 = 2.
        /// </summary>
        public int Tu
        {
            get
            {
                int ret = -1;
                try
                {

                    if (Hairpinned)
                    {
                        ret = m_Data & 0X1F;
                        if (ret >= 0 && ret < 21)
                            return ret;
                  }
                    else
                    {
                        ret = m_Data & 0X3F;
                        if (ret >= 0 && ret < 63)
                        {
                            ret /= 3;
                            if (ret >= 0 && ret < 21)
                                return ret;
                        }
                    }
                }
                catch
                {
                    return -1;
                }
             
                return ret;
            }
        }
        /// <summary>
        /// Same decoding as Tu, applied to the saved word.
        /// </summary>
        public int PrevTu
        {
            get
            {
                int ret = -1;
                try
                {

                    if (PrevHairpinned)
                    {
                        ret = m_OldData & 0X1F;
                        if (ret >= 0 && ret < 21)
                            return ret;
                    }
                    else
                    {
                        ret = m_OldData & 0X3F;
                        if (ret >= 0 && ret < 63)
                        {
                            ret /= 3;
                            if (ret >= 0 && ret < 21)
                                return ret;
                        }
                    }
                }
                catch
                {
                    return -1;
                }

                return ret;
            }
        }

        /// <summary>
        /// Bits 8-13 are read only for a hairpinned word, and values of 6 or more give -1. For
        /// example, 0x4205 gives (0x0200)&gt;&gt;8 = 2.
        /// </summary>
        public int Port
        {
            get
            {
                if (Hairpinned)
                {
                    int p = (m_Data & 0X3F00) >> 8;
                    if (p < 6)
                        return p;
                }
                return -1;
            }
        }
        /// <summary>
        /// Same decoding as Port, applied to the saved word.
        /// </summary>
        public int PrevPort
        {
            get
            {
                if (PrevHairpinned)
                {
                    int p = (m_OldData & 0X3F00) >> 8;
                    if (p < 6)
                        return p;
                }
                return -1;
            }
        }

        /// <summary>
        /// Assigned is not checked here, so for 0xFFFF this returns 3. Callers should test Assigned
        /// first. Two bits can only be 0-3, so -1 comes only from hairpinned words.
        /// </summary>
        public int Vc4
        {
            get
            {
                if (!Hairpinned)
                {
                    int p = (m_Data & 0x300) >> 8;
                    if (p < 4)
                        return p;
                }
                return -1;
            }
        }
        /// <summary>
        /// Same decoding as Vc4, applied to the saved word, with the same need to test PrevAssigned
        /// first.
        /// </summary>
        public int PrevVc4
        {
            get
            {
                if (!PrevHairpinned)
                {
                    int p = (m_OldData & 0x300) >> 8;
                    if (p < 4)
                        return p;
                }
                return -1;
            }
        }
        /// <summary>
        /// Tug3 is the remainder left by the Tu division. For 0x0107: 7%3 = 1. A packed value of 63
        /// fails the range test and gives -1.
        /// </summary>
        public int Tug3
        {
            get
            {
                if (!Hairpinned)
                {
                    int p = m_Data & 0X3F;
                    if (p >= 0 && p < 63)
                    {
                        p %= 3;
                        if (p >= 0 && p < 3)
                            return p;
                    }
                }
                return -1;
            }
        }
        /// <summary>
        /// Same decoding as Tug3, applied to the saved word.
        /// </summary>
        public int PrevTug3
        {
            get
            {
                if (!PrevHairpinned)
                {
                    int p = m_OldData & 0X3F;
                    if (p >= 0 && p < 63)
                    {
                        p %= 3;
                        if (p >= 0 && p < 3)
                            return p;
                    }
                }
                return -1;
            }
        }

        /// <summary>
        /// The setter leaves the saved copy untouched, so Edited shows the change until Store or
        /// Restore runs.
        /// </summary>
        public ushort Value
        {
            get
            {
                return m_Data;
            }
            set
            {
                m_Data = value;
            }
        }
        public ushort PrevValue
        {
            get
            {
                return m_OldData;
            }
        }
        /// <summary>
        /// Uses the same 0x7F7F mask as Assigned, so differences only in bits 0x8000 or 0x0080 do
        /// not count as an edit.
        /// </summary>
        public bool Edited
        {
            get
            {
                return !((m_Data & 0x7F7F) == (m_OldData & 0x7F7F));
            }
        }
        public bool HasBeenPasted
        {
            get
            {
                return m_HasBeenPasted;
            }
            set
            {
                m_HasBeenPasted = value;
            }
        }
        /// <summary>
        /// Returns both words to the unassigned state, leaving Edited false.
        /// </summary>
        public void Reset()
        {
            m_Data = 0xFFFF;
            m_OldData = 0xffff;
            m_HasBeenPasted = false;
        }
        /// <summary>
        /// Makes the live word the new undo baseline. Afterwards Edited is false and the Prev
        /// properties match the live ones.
        /// </summary>
        public void Store()
        {
            try
            {
            m_OldData = m_Data;
            }
            catch { }
        }
        /// <summary>
        /// Undoes any Value writes made since the last Store or Reset.
        /// </summary>
        public void Restore()
        {
            try
            {
            m_Data = m_OldData;
            }
            catch { }
       }

        /// <summary>
        /// Builds the label from the live word only. Any field that decodes to -1 prints as "?".
        /// </summary>
        public string ToString(CbwModesSdh mode, bool TugBulk, int Vc4Type)
        {
            string ret = "-";

            try
            {
                if (Assigned)
                {
                    if (Hairpinned)
                    {
                        // Hairpinned label: the letter for the port, a fixed ",1,", then the
                        // 1-based tu. For 0x4205 that is the letter for port 2 followed by ",1,6".
                        ret = PortSlotColumn.GetCbwLetter(Port, false) + ",1,";
                        if (Tu < 0)
                        {
                            ret += "?";
                        }
                        else
                        {
                            ret += (Tu + 1);
                        }
                    }
                    else
                    {
                        // Non-hairpinned label is "vc4,tug3,tu", all 1-based. For 0x0107 the
                        // fields are 1, 1 and 2, giving "2,2,3".
                        if (Vc4 < 0)
                        {
                            ret = "?,";
                        }
                        else
                        {
                            ret = (Vc4 + 1) + ",";
                        }

                        if (Tug3 < 0)
                        {
                            ret += "?,";
                        }
                        else
                        {
	                        ret += (Tug3 +1)+",";
                        }
	
	                    if (Tu <0 )
	                    {
		                    ret += "?";
	                    }
	                    else
	                    {
		                    ret +=(Tu +1);
	                    }
                    }

                }


            }
            catch { }

  
            return ret;
        }
    }
}
