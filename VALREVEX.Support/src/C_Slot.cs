/*
 * Models one slot as a 16-bit code whose low byte is either an unassigned marker (0xff), a
 * hairpinned port-and-slot pair, or an STS-3/STS-1 position. It also keeps a stored copy of that
 * code so that edits can be detected and undone. Each getter has a twin that decodes the stored
 * code, and each returns -1 when the relevant bits do not form a valid index. Callers set Value,
 * call Store to make it the baseline, and call Restore to roll back. ToString combines the decoded
 * fields with a separately assigned slot type to build a short, possibly multi-line label.
 */
using System;

namespace VALREVEX
{

    /// <summary>
    /// Class for VTOA, STSOA slots
    /// </summary>
    public class C_Slot
    {
        #region Private variables
        private readonly short m_Index;
        /// <summary>
        /// Current code; a low byte of 0xff means unassigned, and bit 7 picks the hairpinned layout
        /// over the STS layout.
        /// </summary>
        private ushort m_Data;
        private bool m_HasBeenPasted;
        /// <summary>
        /// Baseline code from the last Store or Reset; Edited and all the Prev getters read it.
        /// </summary>
        private ushort m_OldData;
        /// <summary>
        /// Set only through SlotType, never derived from m_Data, and left untouched by Reset.
        /// </summary>
        private SlotTypes m_SlotType;
        #endregion

        #region Constructor

        public C_Slot(short index)
        {
            m_Index = index;
            // Current and baseline start equal at 0xff, so a new slot reads as unassigned and not
            // Edited.
            m_Data = 0xff;
            m_OldData = 0xff;
            m_SlotType = SlotTypes.None;
        }

        #endregion

        #region public getters

        public short Index
        {
            get { return m_Index; }
        }

        public bool Assigned
        {
            // Only the low byte is tested, so a code such as 0x01ff also counts as unassigned.
            get { return !((m_Data & 0xff) == 0xff); }
        }

        public bool PrevAssigned
        {
            get { return !((m_OldData & 0xff) == 0xff); }
        }

        public bool Hairpinned
        {
            get
            {
                if (!Assigned)
                    return false;
                // The Assigned check must come first because the unassigned code 0xff also has bit
                // 7 set and would otherwise read as hairpinned.
                return (m_Data & 0x80) == 0x80;
            }
        }

        public bool PrevHairpinned
        {
            get
            {
                if (!PrevAssigned)
                    return false;
                return (m_OldData & 0x80) == 0x80;
            }
        }

        public int Slot
        {
            get
            {
                if (!Assigned)
                    return -1;
                if (Hairpinned)
                {
                    // The slot is the low nibble; for example 0xA5 is hairpinned and gives slot 5,
                    // while nibbles 12 to 15 give -1.
                    var slot = m_Data & 0x0f;
                    if (slot < 12)
                        return slot;
                }
                return -1;
            }
        }

        public int PrevSlot
        {
            get
            {
                if (!PrevAssigned)
                    return -1;
                if (PrevHairpinned)
                {
                    var slot = m_OldData & 0x0f;
                    if (slot < 12)
                        return slot;
                }
                return -1;
            }
        }

        public int Port
        {
            get
            {
                if (!Assigned)
                    return -1;
                if (Hairpinned)
                {
                    // The port is bits 4 to 6; for 0xA5 this is 0x20 >> 4 = 2, and a value of 7 is
                    // rejected as -1.
                    var port = (m_Data & 0x70) >> 4;
                    if (port < 7)
                        return port;
                }
                return -1;
            }
        }

        public int PrevPort
        {
            get
            {
                if (!PrevAssigned)
                    return -1;
                if (PrevHairpinned)
                {
                    var port = (m_OldData & 0x70) >> 4;
                    if (port < 7)
                        return port;
                }
                return -1;
            }
        }

        // sts1 = vtg, 1 - 3
        public int Sts1
        {
            get
            {
                if (!Assigned)
                    return -1;
                if (!Hairpinned)
                {
                    // Only bits 4 and 5 are used, giving 0 to 2 (ToString shows it plus one); for
                    // example 0x2B gives 2, and a value of 3 returns -1.
                    var sts1 = (m_Data & 0x30) >> 4;
                    if (sts1 < 3)
                        return sts1;
                }
                return -1;
            }
        }

        // sts-3 = sts-12c based slots
        public int Sts3
        {
            get
            {
                if (!Assigned)
                    return -1;
                if (!Hairpinned)
                {
                    // Bit 0 weighs 4, bit 3 weighs 8 and bits 1 to 2 add 0 to 3, so the result
                    // lies in 0 to 15; for example 0x0B gives 4 + 8 + 1 = 13.
                    var sts3 = (m_Data & 1) * 4;
                    sts3 += ((m_Data & 8) >> 3) * 8;
                    sts3 += (m_Data & 6) >> 1;
                    if (sts3 < 16)
                        return sts3;
                }
                return -1;
            }
        }

        public ushort Value
        {
            get { return m_Data; }
            set { m_Data = value; }
        }

        public ushort PrevValue
        {
            get { return m_OldData; }
        }

        /// <summary>
        /// This is true after a Value assignment until Store or Restore brings the two codes back
        /// together.
        /// </summary>
        public bool Edited
        {
            get { return m_Data != m_OldData; }
        }

        public SlotTypes SlotType
        {
            get { return m_SlotType; }
            set { m_SlotType = value; }
        }

        public bool HasBeenPasted
        {
            get { return m_HasBeenPasted; }
            set { m_HasBeenPasted = value; }
        }
        #endregion

        /// <summary>
        /// Returns both codes to unassigned, so the slot is no longer Edited, but the slot type
        /// keeps its value.
        /// </summary>
        public void Reset()
        {
            m_Data = 0xff;
            m_OldData = 0xff;
            m_HasBeenPasted = false;
        }

        /// <summary>
        /// Commits the current code as the new baseline, which clears Edited.
        /// </summary>
        public void Store()
        {
            m_OldData = m_Data;
        }

        /// <summary>
        /// Undoes changes made since the last Store or Reset.
        /// </summary>
        public void Restore()
        {
            m_Data = m_OldData;
        }

        public string SlotTypeToString(SlotTypes sType)
        {
            switch (sType)
            {
                case SlotTypes.STS12c:
                    return "STS-12c";
                case SlotTypes.STS3c:
                    return "STS-3c";
                case SlotTypes.VT:
                    return "VT";
                default:
                    // None and any unlisted type give an empty name.
                    return string.Empty;
            }
        }

        /// <summary>
        /// returns a description of the slot
        /// </summary>
        public string ToString(CbwModes mode, bool sts1Bulk, int sts3type)
        {
            string s;

            try
            {
                // With no type set, the label is just "VT" and no bits are decoded, even for an
                // assigned slot.
                if (m_SlotType == SlotTypes.None)
                    s = "VT";
                else
                {
                    s = SlotTypeToString(SlotType);
                    if (!Assigned)
                    {
                        // Only the longer names (STS-12c, STS-3c) get a line break before the "-";
                        // "VT" becomes "VT-".
                        if (s.Length > 2)
                            s += "\n";
                        s += "-";
                    }
                    else
                    {
                        if (Hairpinned)
                        {
                            if (s.Length > 0)
                                s += " ";

                            // Either value may be -1; only slot is checked before formatting, and
                            // port goes to GetCbwLetter as it is.
                            var slot = Slot;
                            var port = Port;
                            switch (SlotType)
                            {
                                case SlotTypes.STS12c:
                                    s += '\r';
                                    s += '\n';
                                    s += PortSlotColumn.GetCbwLetter(port, false);
                                    s += ",";
                                    if (slot < 0)
                                        s += "?";
                                    else
                                        s += Convert.ToString(slot+1) + "-" + Convert.ToString(slot+12);
                                    break;
                                case SlotTypes.STS3c:
                                    s+='\r';
                                    s+='\n';
                                    s += PortSlotColumn.GetCbwLetter(port, false);
                                    s += ",";
                                    if (slot < 0)
                                        s += "?";
                                    else
                                        s += Convert.ToString(slot+1) + "-" + Convert.ToString(slot+3);
                                    break;
                                default:
                                    s += PortSlotColumn.GetCbwLetter(port, false);
                                    s += ",";
                                    if (slot < 0)
                                        s += "?";
                                    else
                                        s += (slot + 1);
                                    break;
                            }
                        }
                        else
                        {
                            // not hairpinned...
                            var sts3 = Sts3;

                            switch (SlotType)
                            {
                                case SlotTypes.STS12c:
                                    if (s.Length > 0)
                                        s += "\n";
                                    // The range covers four STS-3 positions; for example sts3 13
                                    // shows "14-17". A star is added when sts3type is not 3, the
                                    // number C_SlotType stores for STS12c.
                                    if (sts3 < 0)
                                        s += "?";
                                    else
                                        s += Convert.ToString(sts3 + 1) + "-" + Convert.ToString(sts3 + 4);
                                    if (sts3type != 3)
                                        s += " *";
                                    break;
                                case SlotTypes.STS3c:
                                    if (s.Length > 0)
                                        s += "\n";
                                    if (sts3 < 0)
                                        s += "?";
                                    else
                                        s += Convert.ToString(sts3 + 1);
                                    // A star is added when sts3type is not 2, the number
                                    // C_SlotType stores for STS3c.
                                    if (sts3type != 2)
                                        s += " *";
                                    break;
                                default:
                                    // The VT label is "sts3+1,sts1+1"; for example 0x2B gives
                                    // "14,3". A star is added unless sts1Bulk is set and sts3type
                                    // is 0 or 1.
                                    if (sts3 < 0)
                                        s += "?";
                                    else
                                        s += Convert.ToString(sts3 + 1);
                                    if (Sts1 < 0)
                                        s += ",?";
                                    else
                                    {
                                        s += "," + Convert.ToString(Sts1 + 1);
                                        if (!sts1Bulk || sts3type > 1)
                                            s += " *";
                                    }
                                    break;
                            }
                        }
                    }
                }

            }
            catch
            {
                // Any exception while building the label, including one from GetCbwLetter, turns
                // the whole result into "Error" instead of propagating.
                s = "Error";
            }
            return s;
        }


    }



}
