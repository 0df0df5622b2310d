using System;
using System.Drawing;
using Microsoft.Win32;
using System.Windows.Forms;
using VALREVEX.Views.Common.Common;

namespace VALREVEX
{
    public enum CbwModes
    {
        Disabled,
        VT_Drop,
        Vt_Tie,
        SPE_Drop,
        SPE_Tie,
        CBW_3,
        CBW_4,
        CBW_6,
        CBW_12,
        CBW_24
    }
    public enum CbwModesSdh
    {
        Disabled,
        Tu12_Drop,
        TU12_Tie,
        TU3_Drop,
        TU3_Tie,
        CBW_4,
        CBW_6,
        CBW_12,
        CBW_24
    }
    public enum HairPinMode
    {
        JifPort,
        JvtPdhMix,
        JvtTieMix,
        PdhToPdh,
        JvtPdhE1,
        OpticPdhMixE1,
        PdhPdhOrOpticOpticE1,
        JvtOpticMixE1,
        JvtJvtE1
    }
    public class C_Vt
    {
        private short m_Index;
        private ushort m_Data;
        private ushort m_OldData;
        private bool m_HasBeenPasted;

        public C_Vt(short index)
        {
            m_Index = index;
            // 0xFFFF marks a free slot: every bit of the 0x7F7F mask is set, so Assigned and
            // PrevAssigned start false.
            m_Data = 0xFFFF; // free
            m_OldData = 0xFFFF; // free
            m_HasBeenPasted = false;
        }

        public short Index
        {
            get { return m_Index; }
        }

        public bool Assigned
        {
            // Bits 7 and 15 are outside the mask and never affect assignment, so a value such as
            // 0x7F7F and 0xFFFF both read as free.
            get { return (m_Data & 0x7F7F) != 0x7F7F; }
        }

        public bool PrevAssigned
        {
            get { return (m_OldData & 0x7F7F) != 0x7F7F; }
        }

        public bool Hairpinned
        {
            get
            {
                // Bit 14 marks a hairpinned slot, and only while the slot is assigned; a free
                // value also has bit 14 set, so the Assigned check is required.
                return Assigned && ((m_Data & 0x4000) == 0x4000);
            }
        }

        public bool PrevHairpinned
        {
            get
            {
                return PrevAssigned && ((m_OldData & 0x4000) == 0x4000);
            }
        }

        public int Vt
        {
            get
            {
                //Bits 0-4
                int val = m_Data & 0x1F;
                // The field holds 1 to 28 and is returned zero-based; 0 and 29 to 31 give -1.
                // Example: 0x0005 gives 4.
                if ((val >= 1) && (val <= 28))
                    return val - 1;
                else
                    return -1;
            }
        }

        public int PrevVt
        {
            get
            {
                //Bits 0-4
                int val = m_OldData & 0x1F;
                if ((val >= 1) && (val <= 28))
                    return val - 1;
                else
                    return -1;
            }
        }

        public int Port
        {
            get
            {
                // Bits 8-11 are read as a port only for hairpinned slots; for others the same bits
                // hold Sts3 and Sts1.
                if (Hairpinned)
                {
                    //Bits 8-11
                    int val = (m_Data & 0x0F00) >> 8;
                    // A 4-bit field can reach 15, so only 0 to 6 are accepted; anything else gives
                    // -1.
                    if ((val >= 0) && (val <= 6))
                        return val;
                }
                return -1;
            }
        }

        public int PrevPort
        {
            get
            {
                if (PrevHairpinned)
                {
                    //Bits 8-11
                    int val = (m_OldData & 0x0F00) >> 8;
                    if ((val >= 0) && (val <= 6))
                        return val;
                }
                return -1;
            }
        }

        public int Sts3
        {
            get
            {
                // Sts3 and Sts1 share bits 8-11 with Port, so they are read only when the slot is
                // assigned and not hairpinned.
                if (Assigned && !Hairpinned)
                {
                    //Bits 8-9
                    int val = (m_Data & 0x300) >> 8;
                    if ((val >= 0) && (val <= 3))
                        return val;
                }
                return -1;
            }
        }

        public int PrevSts3
        {
            get
            {
                if (PrevAssigned && !PrevHairpinned)
                {
                    //Bits 8-9
                    int val = (m_OldData & 0x300) >> 8;
                    if ((val >= 0) && (val <= 3))
                        return val;
                }
                return -1;
            }
        }

        public int Sts1
        {
            get
            {
                if (Assigned && !Hairpinned)
                {
                    //Bits 10-11
                    int val = (m_Data & 0xC00) >> 10;
                    // Bits 10-11 can hold 3, which is rejected, so Sts1 stays within 0 to 2.
                    if ((val >= 0) && (val <= 2))
                        return val;
                }
                return -1;
            }
        }

        public int PrevSts1
        {
            get
            {
                if (PrevAssigned && !PrevHairpinned)
                {
                    //Bits 10-11
                    int val = (m_OldData & 0xC00) >> 10;
                    if ((val >= 0) && (val <= 2))
                        return val;
                }
                return -1;
            }
        }

        public UInt16 Value
        {
            get { return m_Data; }
            set { m_Data = value; }
        }

        public UInt16 PrevValue
        {
            get { return m_OldData; }
        }

        /// <summary>
        /// Uses the same 0x7F7F mask as Assigned, so a change only in bit 7 or bit 15 does not
        /// count as an edit.
        /// </summary>
        public bool Edited
        {
            get { return (m_Data & 0x7F7F) != (m_OldData & 0x7F7F); }
        }

        public bool HasBeenPasted
        {
            get { return m_HasBeenPasted; }
            set { m_HasBeenPasted = value; }
        }

        /// <summary>
        /// Frees both the current and the saved value, so after this Edited is false.
        /// </summary>
        public void Reset()
        {
            m_Data = 0xFFFF; // free
            m_OldData = 0xFFFF; // free
            m_HasBeenPasted = false;
        }

        /// <summary>
        /// Makes the current value the saved one, so Edited turns false and Restore returns here.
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
        /// Throws away unsaved changes; PrevValue and HasBeenPasted are left as they are.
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
        /// The text is "-" when free, "letter,1,vt" when hairpinned, otherwise "sts3,sts1,vt", all
        /// one-based, with "?" for a field out of range. Example: 0x0A03 gives "3,3,3". The mode
        /// argument is not read.
        /// </summary>
        public string ToString(CbwModes mode, bool stsBulk, int sts3type)
        {
            string s = "-";
            try
            {
                if (Assigned)
                {
                    if (Hairpinned)
                    {
                        // The letter comes from the hairpin port; a port of -1 is passed on as it
                        // is.
                        s = PortSlotColumn.GetCbwLetter(Port, false) + ",1,";
                        if (Vt < 0)
                            s += "?";
                        else
                            s += (Vt + 1).ToString();
                    }
                    else
                    {
                        if (Sts3 < 0)
                            s = "?,";
                        else
                            s = ((Sts3 + 1).ToString() + ",");
                        if (Sts1 < 0)
                            s+= "?,";
                        else
                            s+=((Sts1 + 1).ToString() + ",");
                        if (Vt < 0)
                            s += "?";
                        else
                            s += (Vt + 1).ToString();
                        // The " *" is appended when stsBulk is set or sts3type is above 1, and
                        // only to non-hairpinned slots.
                        if ((stsBulk) || (sts3type > 1))
                            s += " *";
                    }
                }
            }
            catch { }
            // Any exception while building the text leaves whatever part was built so far.
            return s;
        }
    }

    public enum PortChannelMode
    {
        JifPort,
        HairPin,
        NMS,
        PTM
    }

    public enum ChannelDataMode
    {
        Signaling,
        Clear
    }

    public enum ChannelPrbsMode
    {
        Prbs,
        NonPrbs
    }

    public enum PtmChannels
    {
        A,
        B,
        Unknown
    }

    public delegate void TuOnSlot1ChangedHandler(bool newVal, bool isEdited);

    public delegate void VtOnSlot1ChangedHandler(bool newVal, bool isEdited);

    public delegate void ModeVisibilityEventHangler(bool visible);

    public delegate void CellEventHandler(Point Pos);

    public delegate void RowEventHandler(int Row);

    public delegate void RowTextChangedEventHandler(int Row, CChanModeSlot.ChanModes mode);

    public enum SetResult
    {
        None,
        Some,
        All
    }

    public enum SlotTypes
    {
        VT,
        STS12c,
        STS3c,
        None
    }

    public enum SlotTypesSdh
    {
        TU,
        C4,
        VC4_4c,
        None
    }

    public enum DropPortState
    {
        Disabled,
        None,
        Some,
        AllOrderedSlot,
        AllOrderedPort,
        AllMixed
    }

    public enum UnitPdhMode
    {
        None,
        T1,
        E1
    }

    public enum UnitE1Protection
    {
        None,
        E1_Unprotected,
        E1_RingMaster,
        E1_RingNormal
    }

    public delegate void IsEditedHandler(bool IsEdited);
}
