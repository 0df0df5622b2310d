using System;
using System.Drawing;
using Microsoft.Win32;
using System.Windows.Forms;
// using VALREVEX.Views.Common.Common; (namespace exists nowhere; nothing from it is used)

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
        CBW_24,
        // The OC-12 CBW port columns name the same tags of the CbwMode datapoint (1 to 9) by the
        // mode they show: 1 none, 2 bitwise, 3 character, 4/5 SPE send/receive, 6-9 (no) CBW
        // digital/analog.
        None = 1,
        Bitwise = 2,
        Character = 3,
        Spe_Send = 4,
        Spe_Receive = 5,
        Cbw_Dig = 6,
        Cbw_Ana = 7,
        NoCbw_Dig = 8,
        NoCbw_Ana = 9,
        // The OC-12 TSI control's names of the same modes (its help texts: VT1.5 drop, VT1.5
        // tie, bulk STS-1 drop, bulk STS-1 tie, CBW ports of 3, 4, 6 and 12 STS-1s).
        VT15 = VT_Drop,
        StaticTie = Vt_Tie,
        BulkSpe = SPE_Drop,
        StaticCbwCross = SPE_Tie,
        CbwCross3 = CBW_3,
        CbwCross4 = CBW_4,
        CbwCross6 = CBW_6,
        StsMap = CBW_12,
        // Modes the OC-12 TSI sets or tests for but that no CbwMode tag gives (VT is Port X,
        // which has no CBW mode).
        VT = 15,
        Not_Set = 16,
        UnAssigned,
        OneSts1,
        STS3c,
        UnChannelized,
        // How an optic unit screen's status column (valrevexGridColumn) lays its rows over the
        // datapoint: plain rows of its port, rows mapped through the CBW map, rows of a port module.
        Normal,
        UseMap,
        PortModule,
        // The OC-48 CBW port (CbwPortOC48) names the same CbwMode tags by its column layouts, the
        // OC-48 TSI (TsiOC48) by the port's rate: 1 none, 2/3 VT ports (OC-3, OC-12 split into
        // 4 x OC-3), 4/5 concatenated ports (OC-3c, OC-12c), 6-10 CBW ports of 12 to 48 STS-1s.
        CbwPortA = None,
        CbwPortB = Bitwise,
        CbwPortC = Character,
        CbwPortD = Spe_Send,
        CbwPortE48 = Spe_Receive,
        CbwPortF48 = Cbw_Dig,
        CbwPortE = Cbw_Ana,
        CbwPortF = NoCbw_Dig,
        CbwPage = NoCbw_Ana,
        CbwPortTtl = 10,
        OC3 = Bitwise,
        SplitOC12_4xOC3 = Character,
        OC3c = Spe_Send,
        OC12c = Spe_Receive,
        OC12 = Cbw_Dig,
        OC18 = Cbw_Ana,
        OC24 = NoCbw_Dig,
        OC36 = NoCbw_Ana,
        OC48 = CbwPortTtl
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
        CBW_24,
        // The STM-16 CBW port (CBWPortStm16) names the CbwMode tags 1-10 (6 is not used) by its
        // column layouts, the STM-16 TSI (TsiSTM16) by the port's AUG structure: 1 undefined,
        // 2/3 TU ports, 4/5 VC-4-4c ports, 7-10 CBW ports of VC-4s.
        CbwMode_None = 1,
        CbwMode_Tu1 = 2,
        CbwMode_Tu5 = 3,
        CbwMode_Se1 = 4,
        CbwMode_Se5 = 5,
        CbwMode_Sv1 = 7,
        CbwMode_Sv5 = 8,
        CbwMode_SAps1 = 9,
        CbwMode_SAps5 = 10,
        Undefined = CbwMode_None,
        Aug4_1 = CbwMode_Tu1,
        SlotNAvailable = CbwMode_Tu5,
        Aug4_4c = CbwMode_Se1,
        AugN_4c = CbwMode_Se5,
        AugN1x1to4 = CbwMode_Sv1,
        AugN1x4to1 = CbwMode_Sv5,
        AugN1And1And4 = CbwMode_SAps1,
        SlotN1x1to12 = CbwMode_SAps5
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
        JvtJvtE1,
        // Names the cross-connect controls use. No hairpin is the plain JIF port. The bulk codes
        // they send (T1 12/20/28 = 8 x field + 4, E1 12..28 = 4 x field) give the hairpin fields
        // the other names stand for.
        Off = JifPort,
        None = JifPort,
        Branched = JvtPdhMix,
        Proxy = JvtTieMix,
        Payload = PdhToPdh,
        DropHairPin = JvtPdhMix,
        NoHairPin = JvtTieMix,
        RevHairPin = PdhToPdh,
        E1_Branched = JvtPdhE1,
        E1_Proxy = OpticPdhMixE1,
        E1_WithAcs = PdhPdhOrOpticOpticE1,
        E1_Payload = JvtOpticMixE1,
        E1_WithAcsLine = JvtJvtE1,
        // A pair of port modes that cannot be hairpinned (CDAXold tests for it; nothing gives it yet).
        NotAllowed = -1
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
        PTM,
        // Names the cross-connect controls use for the same modes.
        Normal = JifPort,
        PotsHairPinned = HairPin,
        PtmHairPinned = PTM,
        PtmData = PTM
    }

    public enum ChannelDataMode
    {
        Signaling,
        Clear,
        // A clear channel carries data without a robbed bit.
        Data = Clear
    }

    public enum ChannelPrbsMode
    {
        Prbs,
        NonPrbs,
        // The channel carries the static PRBS test pattern.
        Static = Prbs
    }

    public enum PtmChannels
    {
        A,
        B,
        Unknown
    }

    public delegate void TuOnSlot1ChangedHandler(bool newVal, bool isEdited);

    public delegate void VtOnSlot1ChangedHandler(bool newVal, bool isEdited);

    public delegate void ModeVisibilityEventHandler(bool visible);

    public delegate void CellEventHandler(Point Pos);

    public delegate void RowEventHandler(int Row);

    public delegate void RowTextChangedEventHandler(int Row, CChanModeSlot.ChanModes mode);

    public enum SetResult
    {
        None,
        Some,
        All,
        Completed = All,
        // The OC-48 and STM-16 TSIs' names of "every VT/TU of the STS-1/TUG-3 is taken".
        Fail_OnBus = All,
        TUGAlreadySet = All
    }

    public enum SlotTypes
    {
        VT,
        STS12c,
        STS3c,
        None,
        // The OC-48 TSI's names: an STS-1 left VT structured (no type, shown as "VT"), an STS-1
        // carrying a bulk SPE (C_SlotType code 1), part of an STS-3c or an STS-12c.
        UnassignedSts1 = None,
        bulkSPE = VT,
        OC3C = STS3c,
        OC12C = STS12c
    }

    public enum SlotTypesSdh
    {
        TU,
        C4,
        VC4_4c,
        None,
        // The STM-16 TSI's names: a TUG-3 structured for TUs (shown as "TU"), a TUG-3 carried
        // as bulk (no type), part of a VC-4 or of a VC-4-4c.
        Tug3AsTU = TU,
        Tug3AsBulk = None,
        Part_Of_Vc4 = C4,
        Part_Of_Vc4_4c = VC4_4c
    }

    public enum DropPortState
    {
        Disabled,
        None,
        Some,
        AllOrderedSlot,
        AllOrderedPort,
        AllMixed,
        // State of a VT column: every VT free (the whole port can be connected), or some free.
        Connected,
        Available,
        // Names the cross-connect controls use: a cleared port, a port assigned in order to one
        // slot (bulk/share), a port hairpinned in order to one port.
        BulkClear = None,
        OffClear = None,
        Unassigned = None,
        ShareMode = AllOrderedSlot,
        AreaAssigned = AllOrderedSlot,
        Transitional = AllOrderedPort,
        Assigned = AllOrderedPort,
        // Only the NMS channel is left on the port; the drop port has no such state of its own.
        NmsAssigned = 8,
        // The OC-48 / STM-16 TSIs' names of the VT/TU column states.
        OnBusVtUnassignedCell = Connected,
        VtUnassignedCell = Available,
        NotUsedDropState = Connected,
        TU12DropState = Available
    }

    public enum UnitPdhMode
    {
        None,
        T1,
        E1,
        // Neither T1 nor E1: the unit runs in its SONET (optic) mode.
        Sonet = None,
        // The SDH cross-connect (CDAXv3) tests for two more modes: VC3/VC4 mixed PDH and PXP. Nothing
        // sets them yet.
        VcMixedPdh = 3,
        PxpMode = 4
    }

    public enum UnitE1Protection
    {
        None,
        E1_Unprotected,
        E1_RingMaster,
        E1_RingNormal,
        // The dual-terminal E1 protections the CDAX cross-connect tests for.
        E1_dt1,
        E1_dt2,
        // Hardware and desynchronous E1 protection, which CDAXv3 also tests for. Nothing sets them yet.
        Hardware = 6,
        Desynchronous = 7
    }

    public delegate void IsEditedHandler(bool IsEdited);
}
