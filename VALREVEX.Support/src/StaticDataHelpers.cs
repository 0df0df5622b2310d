using System;

namespace VALREVEX
{
    /// <summary>
    ///  Class used for Interconnect CBW Mapping Table with SDH applications
    /// </summary>
    public class CSlotSdh
    {
        #region Private Members ( only used for HX )

        private short m_Index;
        private ushort m_Data;
        private ushort m_OldData;
        private SlotTypesSdh m_SlotType;
        private bool m_HasBeenPasted;

        #endregion

        #region Constructor ( only used for HX )

        /// <summary>
        ///  constructor
        /// </summary>
        /// <param name="index"></param>
        public CSlotSdh(short index)
        {
            m_Index = index;
            // 0xff in both current and stored value makes a new slot unassigned and not edited.
            m_Data = 0xff;
            m_OldData = 0xff;
            m_SlotType = SlotTypesSdh.None;
        }

        #endregion

        #region Public Property Accessors ( only used for HX )

        /// <summary>
        ///  Gets the index of the slot
        /// </summary>
        public short Index { get { return m_Index; } }

        /// <summary>
        ///  Gets whether this slot is assigned to anything
        /// </summary>
        public bool Assigned
        {
            // Only the low byte is tested, so any value whose low byte is 0xff, such as 0x1FF,
            // counts as unassigned whatever its high byte holds.
            get { return (((m_Data & 0xff) == 0xff) == false); }
        }

        /// <summary>
        ///  Gets whether the previous value was assigned to anything
        /// </summary>
        public bool PrevAssigned
        {
            get { return (((m_OldData & 0xff) == 0xff) == false); }
        }

        /// <summary>
        ///  Gets whether this slot is hairpinned
        /// </summary>
        public bool Hairpinned
        {
            get
            {
                if (Assigned == false)
                    return false;

                // Bit 7 marks a hairpin. It is tested only once the slot is assigned, because an
                // unassigned 0xff would also have bit 7 set.
                return (m_Data & 0x80) == 0x80;
            }
        }

        /// <summary>
        ///  Gets whether the previous value was hairpinned
        /// </summary>
        public bool PrevHairpinned
        {
            get
            {
                if (PrevAssigned == false)
                    return false;

                // Same rule as Hairpinned, applied to the stored value.
                return (m_OldData & 0x80) == 0x80;
            }
        }

        /// <summary>
        ///  Gets the slot number -1 = not assigned a slot
        /// </summary>
        public int Slot
        {
            get
            {
                if (Assigned == false)
                    return -1;

                if (Hairpinned == true)
                {
                    // Hairpin layout: bits 0-3 give the slot and bits 4-6 give the port. For
                    // example, 0x93 decodes to port 1, slot 3.
                    int slot = m_Data & 0xf;
                    // Slot values 12 to 15 fit in the four bits but are reported as -1.
                    if (slot < 12)      // 0x0C = slot 11 ( zero based )
                        return slot;
                }
                return -1;
            }
        }

        /// <summary>
        ///  Gets the previous value slot number, -1 = not assigned
        /// </summary>
        public int PrevSlot
        {
            get
            {
                if (PrevAssigned == false)
                    return -1;

                if (PrevHairpinned == true)
                {
                    int slot = m_OldData & 0xf;
                    if (slot < 12)      // 0x0C = slot 11 ( zero based )
                        return slot;
                }
                return -1;
            }
        }

        /// <summary>
        ///  Gets the port number -1 = not assigned to a port
        /// </summary>
        public int Port
        {
            get
            {
                if (Assigned == false)
                    return -1;

                if (Hairpinned == true)
                {
                    // Bits 4-6 give a port from 0 to 7. Only 0 to 5 are returned, and 6 or 7 give
                    // -1.
                    int port = (m_Data & 0x70) >> 4;
                    if (port < 6)
                        return port;
                }

                return -1;
            }
        }

        /// <summary>
        ///  Returns the previous port value ( -1 = not assigned to a port )
        /// </summary>
        public int PrevPort
        {
            get
            {
                if (PrevAssigned == false)
                    return -1;

                if (PrevHairpinned == true)
                {
                    // Same port decode as Port, applied to the stored value.
                    int port = (m_OldData & 0x70) >> 4;
                    if (port < 6)
                        return port;
                }

                return -1;
            }
        }

        /// <summary>
        ///  Returns the assigned TUG3 ( -1 = not assigned to a TUG3 )
        /// </summary>
        public int Tug3
        {
            get
            {
                if (Assigned == false)
                    return -1;

                if (Hairpinned == false)
                {
                    // When the slot is not hairpinned, bits 4-5 give the TUG-3. A raw 3 is outside
                    // 0 to 2, so it gives -1.
                    int tug3 = (m_Data & 0x30) >> 4;
                    if (tug3 < 3)
                        return tug3;
                }

                return -1;
            }
        }

        /// <summary>
        ///  Returns the VC4  -1 = not assigned to a VC-4 group
        /// </summary>
        public int Vc4
        {
            get
            {
                if (Assigned == false)
                    return -1;

                if (Hairpinned == false)
                {
                    // The VC-4 number is spread across bits: bit 0 is worth 4, bit 3 is worth 8,
                    // and bits 1-2 add 0 to 3. For example, 0x0B gives 4 + 8 + 1 = 13.
                    int vc4 = (m_Data & 0x01) * 4;
                    vc4 += ((m_Data & 0x08) >> 3) * 8;
                    vc4 += (m_Data & 0x06) >> 1;

                    if (vc4 < 16)
                        return vc4;
                }

                return -1;
            }
        }

        /// <summary>
        ///  Get/Sets the value
        /// </summary>
        public ushort Value
        {
            get { return m_Data; }
            set { m_Data = value; }
        }

        /// <summary>
        ///  Gets the previous value
        /// </summary>
        public ushort PrevValue { get { return m_OldData; } }

        /// <summary>
        ///  Gets whether this cbw mapping table row has been edited
        /// </summary>
        public bool Edited
        {
            // True whenever the current value differs from the one last saved by Store, or set by
            // Reset or the constructor.
            get { return (m_Data != m_OldData); }
        }

        /// <summary>
        ///  Gets or sets the slot type, for HX10 only
        /// </summary>
        public SlotTypesSdh SlotType
        {
            get { return m_SlotType; }
            set { m_SlotType = value; }
        }

        /// <summary>
        ///  Gets or sets whether this slot has had changes and has been pasted
        /// </summary>
        public bool HasBeenPasted
        {
            get { return m_HasBeenPasted; }
            set { m_HasBeenPasted = value; }
        }

        #endregion

        #region Public Methods ( only used for HX )

        /// <summary>
        ///  Resets the value
        /// </summary>
        public void Reset()
        {
            // Current and stored values are set equal, so Edited is false afterwards and the slot
            // reads as unassigned.
            m_Data = 0xff;
            m_OldData = 0xff;
            m_HasBeenPasted = false;
        }

        /// <summary>
        ///  Stores the current value
        /// </summary>
        public void Store()
        { 
            try
            {
                // Makes the current value the new baseline, so Edited becomes false and Restore
                // returns to this value.
                m_OldData = m_Data;
            }
            catch
            {
            }
        }

        /// <summary>
        ///  Restore the value
        /// </summary>
        public void Restore()
        { 
            try
            {
                // Discards edits made since the last Store or Reset.
                m_Data = m_OldData;
            }
            catch
            {
            }
        }

        /// <summary>
        /// Gives the header text for a slot type. Unknown types give an empty string, so callers
        /// skip the separator.
        /// </summary>
        public string SlotTypeToString(SlotTypesSdh SlotType)
        {
            switch (SlotType)
            {
                case SlotTypesSdh.VC4_4c:
                    return "VC-4-4c";
                case SlotTypesSdh.C4:
                    return "VC-4";
                case SlotTypesSdh.TU: return "TU";
                default: return "";
            }
        }

        /// <summary>
        /// Convert data to something displayable
        /// </summary>
        public string ToString(CbwModesSdh mode, bool Tug3Bulk, int Vc4Type)
        {
            // "-" is returned if nothing else is built.
            string str = "-";

            try
            {
                // A TU slot shows only "TU", even when the slot is unassigned or hairpinned.
                if (m_SlotType == SlotTypesSdh.TU)
                {   // TU mapping is on the same Slot/Port.  Port will be wrong; ignore
                    str = "TU";
                }
                else
                {
                    str = SlotTypeToString(SlotType);
                    if (Assigned == false)
                    {   // Not Assigned 
                        if (str.Length > 0)
                            str += "\n";
                        str += "-";
                    }
                    else
                    {   // Assigned.  Check Hairpinned before deciding if VC-4 or TU-3
                        // Hairpin must be checked first, because the same bits 4-5 are port bits
                        // when hairpinned and TUG-3 bits when not.
                        if (Hairpinned == true)
                        {   // TU-3 / TU
                            if (str.Length > 0)
                                str += " ";

                            int slot = Slot;
                            switch (SlotType)
                            {
                                case  SlotTypesSdh.VC4_4c:
                                    // The VC-4-4c and VC-4 hairpin forms put the port and slot
                                    // range on a new line under the type name.
                                    str += "\r";
                                    str += "\n";
                                    // A port of -1 is passed on as is when the decoded port is out
                                    // of range.
                                    str += PortSlotColumn.GetCbwLetter(Port, false) + ",";
                                    if (slot < 0)
                                        str += "?";
                                    else
                                        str += Convert.ToString(slot + 1) + "-" + Convert.ToString(slot + 12);
                                    break;

                                case SlotTypesSdh.C4:
                                    str += "\r";
                                    str += "\n";
                                    str += PortSlotColumn.GetCbwLetter(Port, false) + ",";
                                    if (slot < 0)
                                        str += "?";
                                    else
                                        str += Convert.ToString(slot + 1) + "-" + Convert.ToString(slot + 3);
                                    break;

                                default:
                                    str += PortSlotColumn.GetCbwLetter(Port, false) + ",";
                                    if (slot < 0)
                                        str += "?";
                                    else
                                        str += Convert.ToString(slot + 1);
                                    break;
                            }

                        }
                        else
                        {   // VC-4 / TU-3

                            int vc4 = Vc4;

                            switch (SlotType)
                            {
                                case SlotTypesSdh.VC4_4c:
                                    if (str.Length > 0)
                                        str += "\n";
                                    if (vc4 < 0)
                                        str += "?";
                                    else
                                        str += Convert.ToString(vc4 + 1) + "-" + Convert.ToString(vc4 + 4);
                                    // The mark shows the slot is only partly covered when Vc4Type
                                    // is not 3, the code CSlotSdhType uses for VC-4-4c.
                                    if (Vc4Type != 3)
                                        str += " *";
                                    break;

                                case SlotTypesSdh.C4:
                                    if (str.Length > 0)
                                        str += "\n";
                                    if (vc4 < 0)
                                        str += "?";
                                    else
                                        str += Convert.ToString(vc4 + 1);
                                    // The mark shows partial use when Vc4Type is not 2, the code
                                    // CSlotSdhType uses for VC-4.
                                    if (Vc4Type != 2)
                                        str += " *";
                                    break;

                                default:
                                    // With no slot type, the cell shows "vc4,tug3", both 1-based.
                                    // For example, VC-4 13 with TUG-3 0 shows as "14,1".
                                    if (vc4 < 0)
                                        str += "?";
                                    else
                                        str += Convert.ToString(vc4 + 1);
                                    if (Tug3 < 0)
                                        str += ",?";
                                    else
                                    {
                                        str += "," + Convert.ToString(Tug3 + 1);
                                        // Any Vc4Type above 1 marks the TUG-3 as partial.
                                        // Otherwise the mark is added only in TU-3 drop or tie
                                        // modes when bulk TUG-3 is off.
                                        if (Vc4Type > 1)
                                            str += " *";
                                        else if (Tug3Bulk == false)
                                        {
                                            if ((mode == CbwModesSdh.TU3_Drop) || (mode == CbwModesSdh.TU3_Tie))
                                                str += " *";
                                        }
                                    }
                                    break;
                            }
                        }
                    }
                }
            }
            catch
            {
            }

            return str;
        }

        #endregion
    }

    /// <summary>
    ///  Used for Interconnect CBW Type
    /// </summary>
    public class CSlotSdhType
    {
        #region Private Members ( only used for HX )

        private short m_Index;
        private ushort m_Data;
        private ushort m_OldData;
        private bool m_HasBeenPasted;

        #endregion

        #region Constructor ( only used for HX )

        /// <summary>
        ///  constructor
        /// </summary>
        /// <param name="index"></param>
        public CSlotSdhType(short index)
        {
            m_Index = index;
            // 0 is the code for no slot type, so a new row is unedited and of type None.
            m_Data = 0;
            m_OldData = 0;
        }

        #endregion

        #region Public Property Accessors ( only used for HX )

        /// <summary>
        ///  Gets the index of the slot
        /// </summary>
        public short Index { get { return m_Index; } }

        /// <summary>
        ///  Get/Sets the value
        /// </summary>
        public ushort Value
        {
            get { return m_Data; }
            set { m_Data = value; }
        }

        /// <summary>
        ///  Gets the previous value
        /// </summary>
        public ushort PrevValue { get { return m_OldData; } }

        /// <summary>
        ///  Gets whether this cbw mapping table row has been edited
        /// </summary>
        public bool Edited
        {
            get { return (m_Data != m_OldData); }
        }

        /// <summary>
        /// Gets or sets whether the slot type has been edited and pasted
        /// </summary>
        public bool HasBeenPasted
        {
            get { return m_HasBeenPasted; }
            set { m_HasBeenPasted = value; }
        }

        /// <summary>
        ///  Gets or sets the slot type, for HX10 only
        /// </summary>
        public SlotTypesSdh SlotType
        {
            get
            {
                // Raw codes are 1 for TU, 2 for VC-4 and 3 for VC-4-4c. Any other stored number
                // reads as None.
                switch (m_Data)
                {
                    case 3: return SlotTypesSdh.VC4_4c;
                    case 2: return SlotTypesSdh.C4;
                    case 1: return SlotTypesSdh.TU;
                    default: return SlotTypesSdh.None;
                }
            }
            set
            {
                switch (value)
                {
                    // Unknown types are stored as 0, so the getter reads them back as None.
                    case SlotTypesSdh.VC4_4c: m_Data = 3; break;
                    case SlotTypesSdh.C4: m_Data = 2; break;
                    case SlotTypesSdh.TU: m_Data = 1; break;
                    default: m_Data = 0; break;
                }
            }
        }

        #endregion

        #region Public Methods ( only used for HX )

        /// <summary>
        ///  Resets the value
        /// </summary>
        public void Reset()
        {
            // Both values are set to 0, so the row reads as None and is not edited.
            m_Data = 0;
            m_OldData = 0;
            m_HasBeenPasted = false;
        }

        /// <summary>
        ///  Stores the current value
        /// </summary>
        public void Store()
        {
            try
            {
                // Makes the current type code the baseline, so Edited becomes false.
                m_OldData = m_Data;
            }
            catch
            {
            }
        }

        /// <summary>
        ///  Restore the value
        /// </summary>
        public void Restore()
        { 
            try
            {
                // Puts back the type code saved by the last Store or Reset.
                m_Data = m_OldData;
            }
            catch
            {
            }
        }

        #endregion
    }
}
