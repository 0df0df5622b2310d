/*
 * Models the channel routing table of a drop port. Each PortChannel wraps one 16-bit word whose
 * bit fields hold the destination channel, the slot or destination port, the hairpin mode, the
 * clear-data flag, the PTM channel and terminate flag, and the PRBS flag, and its properties
 * decode those fields by the E1 or T1 PDH mode. Each channel keeps a committed copy of its word
 * and NMS flag, so Edited compares the two, Store commits and Restore rolls back. DropPort owns 31
 * channels and 8 slot records, treats only the first NumberOfChannels channels as active, loads
 * device words through RefreshChannels, applies dialog edits through its Assign, Unassign, Set and
 * Paste methods, and tracks which channel carries NMS. Its aggregate State is recomputed lazily by
 * UpdateState after any change clears m_IsStateConsistent, and the per-slot KnownAsUsed flags act
 * as a cache that edits clear and scans rebuild.
 */
using System;
using System.Linq;

namespace VALREVEX
{
    /// <summary>
    /// One routing entry of a drop port, stored as a single 16-bit word plus an NMS flag, with a
    /// committed copy of both so edits can be detected, committed and undone.
    /// </summary>
    public class PortChannel
    {
        /// <summary>
        /// Equals this channel's position in the owning DropPort's array; DropPort loops compare it
        /// with NumberOfChannels to stop at the first inactive channel.
        /// </summary>
        readonly short m_Index;
        /// <summary>
        /// Raw channel word: bits 0-4 hold the zero-based destination channel, bits 5-7 the slot or
        /// destination port, 0x0300 (T1) or 0x0700 (E1) the hairpin mode, 0x0400 the clear data
        /// flag under T1, 0x1800 the PTM channel, 0x2000 the PTM terminate flag and 0x4000 the PRBS
        /// flag.
        /// </summary>
        short m_Data;
        bool m_Nms;
        /// <summary>
        /// Committed copies of m_Data and m_Nms, written by Store and by non-manual NMS changes;
        /// Edited, NmsEdited and the Prev properties compare against them, and Restore copies them
        /// back.
        /// </summary>
        short m_OldData;
        bool m_OldNms;
        UnitPdhMode m_UnitPdhMode;
        /// <summary>
        /// Letters for port indices 0 to 3; ToPort values are one-based, so callers pass ToPort -
        /// 1.
        /// </summary>
        readonly string[] port_letters = { "S", "R", "Q", "P" };

        /// <summary>
        /// Wraps the display text of a channel in clear data mode.
        /// </summary>
        const char lArrow = '«';
        const char rArrow = '»';

        /// <summary>
        /// Returns "?" for any index outside 0..3, which covers an unset port (ToPort 0 gives -1)
        /// and the -1 left in loopPort when no loop port is found.
        /// </summary>
        string PortLetter(int p)
        {
            if (p < 0 || p >= port_letters.Length) return "?";
            return port_letters[p];
        }
        // Following is to allow the drop port set dialog to determine hold the port refers to other port.
        DropPort m_ParentPort;

        /// <summary>
        /// Starts with an all-zero word and a matching committed copy, so a new channel is an
        /// unassigned JifPort entry and is not edited.
        /// </summary>
        public PortChannel(short index, UnitPdhMode unitPdhMode, DropPort parentPort)
        {
            m_Index = index;
            m_Data = 0;
            m_OldData = 0;
            m_OldNms = false;
            m_Nms = false;
            m_UnitPdhMode = unitPdhMode;
            m_ParentPort = parentPort;
        }

        public short Index { get { return m_Index; } }

        /// <summary>
        /// Write-only; changing it reinterprets the existing word. For example 0x0400 reads as
        /// clear data under T1 but as a hairpin mode under E1.
        /// </summary>
        public UnitPdhMode PdhMode { set { m_UnitPdhMode = value; } }

        /// <summary>
        /// Strips everything but the channel number on both set and clear, so a channel entering
        /// NMS loses its routing and PRBS bits. A manual edit leaves the committed copy alone so
        /// Edited and NmsEdited report the change; a device-driven change commits word and flag at
        /// once.
        /// </summary>
        public void SetNmsMode(bool value, bool is_manual_edit = true)
        {
            m_Nms = value;
            m_Data = (short)(m_Data & 0x001F);
            if (!is_manual_edit)
            {
                this.m_OldData = this.m_Data;
                this.m_OldNms = this.m_Nms;
            }
        }
        
        /// <summary>
        /// Priority order matters: NMS wins over everything, then any PTM bit, then the hairpin
        /// field. For example 0x0844 is PTM under either PDH mode even though its hairpin bits are
        /// zero.
        /// </summary>
        public PortChannelMode Mode
        {
            get
            {
                if (m_Nms) return PortChannelMode.NMS;

                if ((m_Data & 0x1800) != 0) return PortChannelMode.PTM;

                // E1 tests the three-bit field 0x0700, so 0x0400 alone already counts as hairpin
                // here, whereas T1 only looks at 0x0300.
                if (m_UnitPdhMode == UnitPdhMode.E1)
                {
                    if ((m_Data & 0x0700) == 0x0000) return PortChannelMode.JifPort;
                    return PortChannelMode.HairPin;

                }

                // T1 
                if ((m_Data & 0x0300) == 0x0000) return PortChannelMode.JifPort;
                return PortChannelMode.HairPin;
            }
        }

        /// <summary>
        /// Only 0x0800 alone means A and only 0x1000 alone means B; both bits set or neither gives
        /// Unknown.
        /// </summary>
        public PtmChannels PtmChannel
        {
            get
            {
                switch (m_Data & 0x1800)
                {
                    case 0x0800:
                        return PtmChannels.A;
                    case 0x1000:
                        return PtmChannels.B;
                    default:
                        return PtmChannels.Unknown;
                }
            }
        }
 
        /// <summary>
        /// E1 channels always report Signaling, so clear mode, and the arrows in DisplayString,
        /// only ever apply under T1.
        /// </summary>
        public ChannelDataMode DMode
        {
            get
            {
                if (m_UnitPdhMode == UnitPdhMode.E1) return ChannelDataMode.Signaling;
                if ((m_Data & 0x0400) == 0x0000) return ChannelDataMode.Signaling;
                return ChannelDataMode.Clear;
            }
        }
 
        public ChannelPrbsMode PrbsMode
        {
            get
            {
                if ((m_Data & 0x4000) == 0x0000) return ChannelPrbsMode.NonPrbs;
                return ChannelPrbsMode.Prbs;
            }
        }

        /// <summary>
        /// Decodes the hairpin field of the current word; PrevHMode does the same for the committed
        /// copy.
        /// </summary>
        public HairPinMode HMode
        {
            get
            {
                if(m_UnitPdhMode == UnitPdhMode.E1)
                    return GetHairPinMode(m_Data & 0x0700);
                return GetHairPinMode(m_Data & 0x0300);
            }
        }

        public HairPinMode PrevHMode
        {
            get
            {
                if (m_UnitPdhMode == UnitPdhMode.E1)
                    return GetHairPinMode(m_OldData & 0x0700);
                return GetHairPinMode(m_OldData & 0x0300);
            }
        }

        public bool PtmTerminate
        {
            get
            {
                if ((m_Data & 0x2000) != 0x2000) return false;
                return true;
            }
        }

        /// <summary>
        /// The slot shares bits 5-7 with ToPort; it is only reported for JifPort channels and reads
        /// 0 otherwise, so every non-JifPort channel indexes m_Slots[0] in DropPort.
        /// </summary>
        public int Slot
        {
            get
            {
                if (this.Mode != PortChannelMode.JifPort) return 0;
                return (m_Data & 0x00E0) >> 5;
            }
        }

        /// <summary>
        /// Decoded from the committed word but gated by the current Mode, so a channel whose mode
        /// changed since the last Store reports 0; PrevPort behaves the same way.
        /// </summary>
        public int PrevSlot
        {
            get
            {
                if (this.Mode != PortChannelMode.JifPort) return 0;
                return (m_OldData & 0x00E0) >> 5;
            }
        }

        /// <summary>
        /// Same bits as Slot, read as a one-based port number for HairPin and PTM channels only;
        /// bits 5-7 equal to 3 give ToPort 3, which DisplayString shows as "Q".
        /// </summary>
        public int ToPort
        {
            get
            {
                if (Mode != PortChannelMode.HairPin && Mode != PortChannelMode.PTM) return 0;
                return (m_Data & 0x00E0) >> 5;
            }
        }

        public int PrevPort
        {
            get
            {
                if (Mode != PortChannelMode.HairPin && Mode != PortChannelMode.PTM) return 0;
                return (m_OldData & 0x00E0) >> 5;
            }
        }

        /// <summary>
        /// One-based channel number: a value of 4 in bits 0-4 gives channel 5. NMS channels report
        /// 0.
        /// </summary>
        public int ToChan
        {
            get
            {
                if (m_Nms) return 0;
                return (m_Data & 0x001F) + 1;
            }
        }

        /// <summary>
        /// Writes are silently ignored while the channel is in NMS, so callers release NMS first,
        /// as AssignChannel does through SetNmsChannelIndex, before writing a new word.
        /// </summary>
        public short Value
        {
            get
            {
                return (this.m_Data);
            }
            set
            {
                if (!m_Nms) m_Data = value;
            }
        }

        public short PrevValue
        {
            get
            {
                return (this.m_OldData);
            }
        }

        /// <summary>
        /// NMS and PRBS channels count as assigned whatever their routing; otherwise a nonzero slot
        /// or port field is required, so slot or port 0 means unassigned.
        /// </summary>
        public bool Assigned
        {
            get
            {
                if (m_Nms) return true;
                if (this.PrbsMode == ChannelPrbsMode.Prbs) return true;
                if ((m_Data & 0x00E0) == 0x0000) return false;
                return true;
            }
        }

        /// <summary>
        /// Compares only the word; NMS changes are reported separately by NmsEdited.
        /// </summary>
        public bool Edited
        {
            get
            {
                return (m_Data != m_OldData);
            }
        }

        public bool NmsEdited
        {
            get
            {
                return (m_Nms != m_OldNms);
            }
        }

        /// <summary>
        /// Maps a masked hairpin field back to a mode, the inverse of DropPort.GetHpSetting. Zero
        /// and any value not listed for the current PDH mode fall back to JifPort.
        /// </summary>
        HairPinMode GetHairPinMode(int modeValue)
        {
            if (m_UnitPdhMode == UnitPdhMode.E1)
            {
                switch (modeValue)
                {
                    case 0x0300:

                        return HairPinMode.JvtPdhE1;
                    case 0x0400:

                        return HairPinMode.OpticPdhMixE1;
                    case 0x0500:

                        return HairPinMode.PdhPdhOrOpticOpticE1;
                    case 0x0600:

                        return HairPinMode.JvtOpticMixE1;
                    case 0x0700:

                        return HairPinMode.JvtJvtE1;

                    default:

                        return HairPinMode.JifPort;
                }
            }

            if (m_UnitPdhMode == UnitPdhMode.T1)
            {
                switch (modeValue)
                {
                    case 0x0100:
                        return HairPinMode.JvtPdhMix;
                    case 0x0200:
                        return HairPinMode.JvtTieMix;
                    case 0x0300:
                        return HairPinMode.PdhToPdh;
                    default:
                        return HairPinMode.JifPort;
                }

            }
            return HairPinMode.JifPort;

        }

        /// <summary>
        /// Commits the current word and NMS flag as the new baseline.
        /// </summary>
        public void Store()
        {
            try
            {
                m_OldData = m_Data;
                m_OldNms = m_Nms;
            }
            catch
            {
            }
        }

        /// <summary>
        /// Reverts to the last committed word and NMS flag; it assigns m_Data directly, so it takes
        /// effect even while NMS is set.
        /// </summary>
        public void Restore()
        {
            try
            {
                m_Data = m_OldData;
                m_Nms = m_OldNms;
            }
            catch
            {
            }
        }

        /// <summary>
        /// Builds the grid text for one channel. portNum is a zero-based port number 0..3 that
        /// picks the PTM loop port and ring partner, and SlotAssigned false adds a "*" to JifPort
        /// entries. Returns null if anything throws.
        /// </summary>
        public string DisplayString(int portNum, bool SlotAssigned)
        {
            string retVal;

            try
            {
                // PRBS is tested before NMS and Assigned, so a PRBS channel always shows "PRBS".
                if (this.PrbsMode == ChannelPrbsMode.Prbs) return ("PRBS");
                if (this.Mode == PortChannelMode.NMS) return ("NMS");
                if (this.Assigned == false) return ("-");
                retVal = "";

                // Example: PTM-A on port 0, routed to ToPort 2, channel 5, not terminated, gives
                // "PTM-A: R, Ch 5 (>Q)".
                if (this.Mode == PortChannelMode.PTM)
                {
                    if(this.PtmChannel!=PtmChannels.A && this.PtmChannel!=PtmChannels.B) return("?");
                    retVal="PTM-"+(this.PtmChannel == PtmChannels.A ? "A" : "B" );

                    // A terminated PTM channel shows only its destination, with no loop
                    // indication.
                    if(this.PtmTerminate)
                    {
                        return retVal + ": Port " + PortLetter(ToPort-1) + ", Ch " + this.ToChan;
                    }

                    retVal += (": " + PortLetter(ToPort - 1) + ", Ch " + this.ToChan);
                    int loopPort=-1;
                    bool noLoop=false;
                    // The loop port follows from the PTM channel and portNum, except for PTM-A on
                    // port 3 and PTM-B on port 2, which take it from the other ring port below.
                    if(this.PtmChannel == PtmChannels.A)
                    {
                        switch(portNum)
                        {
                            case 0: 
                            case 1: 
                                loopPort=2; 
                                break;
                            case 2: 
                                loopPort=3; 
                                break;
                            case 3: 
                                noLoop=true; 
                                break;
                        }
                    }

                    if(this.PtmChannel == PtmChannels.B)
                    {
                        switch(portNum)
                        {
                            case 0: 
                            case 1: 
                                loopPort=3; 
                                break;
                            case 2: 
                                noLoop=true; 
                                break;
                            case 3: 
                                loopPort=2;
                                break;
                        }
                    }

                    // Asks the partner port (3 for 2, 2 for 3) for the channel with the same index
                    // and uses its ToPort as the loop letter; a missing delegate, port or channel
                    // leaves -1, shown as "?".
                    if (noLoop)
                    {
                        if(portNum == 2 || portNum == 3)
                        {
                            if(this.m_ParentPort.GetOtherPort != null)
                            {
                                DropPort otherPort = m_ParentPort.GetOtherPort(portNum == 2 ? 3 : 2);
                                if(otherPort != null)
                                {
                                    PortChannel otherPortChannel = otherPort.Channel(this.m_Index);
                                    if(otherPortChannel!=null)
                                        loopPort = otherPortChannel.ToPort - 1;
                                }
                            }
                        }
                    }

                    retVal += " (>" + PortLetter(loopPort); 
                    retVal += ")";
                    return retVal;
                }


                if (this.Mode == PortChannelMode.HairPin)
                {
                    // Only ports 1 to 4 have letters, so higher port numbers are shown as "?".
                    if(this.ToPort > 4) return("?");
 
                    if (m_UnitPdhMode == UnitPdhMode.E1)
                    {
                        if (m_ParentPort.E1_Protection == UnitE1Protection.E1_RingMaster ||
                            m_ParentPort.E1_Protection == UnitE1Protection.E1_RingNormal)
                        {
                            // On an E1 ring, a hairpin from port 2 or 3 to ToPort 3 or 4 uses the
                            // compact form, e.g. "Q,7", without the "Port" and "Ch" text.
                            if (ToPort == 3 || ToPort == 4)
                            {
                                if (portNum == 2 || portNum == 3)
                                {
                                    // Ring state and destination port on other side of ring
                                    // As such ring from other side to be displayed.
                                    retVal += PortLetter(ToPort - 1) + "," + ToChan;
                                    goto DisplayRing;
                                }
                            }
                        }
                    }
                    
                    // Example: HairPin to ToPort 1, channel 3 gives "Port S,Ch 3".
                    retVal += ("Port " + PortLetter(ToPort - 1) + ",Ch " + this.ToChan);
                }
                else
                {
                    // Only JifPort channels reach here; they show the slot, e.g. "Slot 2,Ch 4",
                    // with "*" appended when the caller passes SlotAssigned false.
                    retVal += ("Slot " + this.Slot + ",Ch " + this.ToChan);
                    if (!SlotAssigned) retVal+="*";
                }
                // Special indication
                DisplayRing:
                if(this.DMode==ChannelDataMode.Clear)
                    retVal = lArrow+retVal+rArrow;

                return(retVal);
            }
            catch
            {
            }
            return null;
        }
    }

    /// <summary>
    /// Per-slot record kept by DropPort; KnownAsUsed caches whether an active channel routes to the
    /// slot, and SlotVt is the TU/VT number that DropPort.ToString shows.
    /// </summary>
    public class PortSlot
    {
        int m_Index;
        public PortSlot(short index)
        {
            m_Index = index;
            this.KnownAsUsed = false;
            this.SlotVt = 0;
        }

        public bool KnownAsUsed { get; set; }

        public short SlotVt { get; set; }

    }

    /// <summary>
    /// Drop port with 31 channel entries and 8 slots; only the first NumberOfChannels channels take
    /// part in state, edit counts, Store and Restore.
    /// </summary>
    public class DropPort
    {

        // Following is to allow the port set dialog to determine hold the port refers to other port.
        public Func<Int32, DropPort> GetOtherPort;

        readonly PortChannel[] m_Channels;
        readonly PortSlot[] m_Slots;
        readonly int m_portNum;
        /// <summary>
        /// When false, the State getter recomputes m_State through UpdateState; every edit clears
        /// it.
        /// </summary>
        bool m_IsStateConsistent;
        /// <summary>
        /// Set by channel count and NMS changes, and returned once by RefreshChannels, which then
        /// clears it.
        /// </summary>
        bool m_NeedsRefresh;
        /// <summary>
        /// Index of the channel carrying NMS, or -1 for none; m_NmsChanPrevIndex holds its
        /// committed value.
        /// </summary>
        int m_NmsChanIndex;
        int m_NmsChanPrevIndex;
        int m_NumOfChan;
        DropPortState m_State;
        UnitPdhMode m_UnitPdhMode;

        /// <summary>
        /// Starts disabled with no active channels and no NMS channel, so the port reports Disabled
        /// until Enabled is set.
        /// </summary>
        public DropPort(int portNum, UnitPdhMode unitPdhMode)
        {
            m_portNum = portNum;
            m_State = DropPortState.Disabled;
            m_IsStateConsistent = false;
            m_NeedsRefresh = false;
            m_NumOfChan = 0;
            m_NmsChanIndex = -1;
            m_NmsChanPrevIndex = -1;
            m_UnitPdhMode = unitPdhMode;
            E1_Protection = UnitE1Protection.None;

            // Eight slots cover every value of the three-bit slot field, so m_Slots[channel.Slot]
            // is always in range.
            m_Slots = new PortSlot[8]; // Slot 0 is used for unassigned channels
            for (short i = 0; i < 8; i++)
            {
                m_Slots[i] = new PortSlot(i);
            }

            // Each channel gets this port as its parent so DisplayString can read E1_Protection
            // and GetOtherPort.
            m_Channels = new PortChannel[31];
            for (short i = 0; i < 31; i++)
            {
                m_Channels[i] = new PortChannel(i, m_UnitPdhMode, this);
            }
        }

        /// <summary>
        /// PortChannel.DisplayString reads this to choose the compact ring text on E1 ring master
        /// and ring normal ports.
        /// </summary>
        public UnitE1Protection E1_Protection { get; set; }

        public int PortNumber { get { return m_portNum; } }

        /// <summary>
        /// Enabling a disabled port moves it to None and marks the state stale so the next read
        /// recomputes it; disabling marks the state consistent so UpdateState leaves Disabled in
        /// place.
        /// </summary>
        public bool Enabled
        {
            get { return (this.State != DropPortState.Disabled); }
            set
            {
                if (value)
                {
                    if (this.State == DropPortState.Disabled)
                    {
                        m_State = DropPortState.None;
                        m_IsStateConsistent = false;
                        ClearKnownSlotsArray();
                    }
                }
                else // disable
                {
                    if (this.State != DropPortState.Disabled)
                    {
                        m_State = DropPortState.Disabled;
                        m_IsStateConsistent = true;
                    }
                }
            }
        }

        /// <summary>
        /// Stops at the first channel whose index reaches NumberOfChannels, so edits to inactive
        /// channels are never reported; a disabled port never reports edits.
        /// </summary>
        public bool Edited
        {
            get
            {
                if (this.State == DropPortState.Disabled) return false;
                for (int i = 0; i < m_Channels.Length; i++)
                {
                    if (m_Channels[i].Index >= m_NumOfChan) break;
                    if (m_Channels[i].Edited) { return true; }
                }
                return false;
            }
        }

        public bool EditedNms
        {
            get
            {                
                // True while the NMS index differs from its committed value, until Store, Restore
                // or a device refresh brings them back in line.
                if (m_NmsChanIndex != m_NmsChanPrevIndex)
                {
                    return true;
                }
                return false;
            }
        }

        /// <summary>
        /// Same active-channel scan as Edited, but counts the edited channels instead of stopping
        /// at the first.
        /// </summary>
        public int EditedCount
        {
            get
            {
                if (this.State == DropPortState.Disabled) return 0;
                int editCount = 0;
                for (int i = 0; i < m_Channels.Length; i++)
                {
                    if (m_Channels[i].Index >= m_NumOfChan) break;
                    if (m_Channels[i].Edited) { editCount++; }
                }
                return editCount;
            }
        }

        /// <summary>
        /// Lazy: recomputed only after a change has marked it stale, so repeated reads are cheap.
        /// </summary>
        public DropPortState State
        {
            get
            {
                if (!m_IsStateConsistent) UpdateState();
                return m_State;
            }
        }

        public int NumberOfChannels
        {
            get { return m_NumOfChan; }
            // Values of 32 or more and unchanged values are ignored; a change invalidates the
            // state, requests a refresh and empties the slot cache.
            set
            {
                if (value < 32 && value != m_NumOfChan)
                {
                    m_NumOfChan = value;
                    m_IsStateConsistent = false;
                    m_NeedsRefresh = true;
                    ClearKnownSlotsArray();
                }
            }
        }

        public int GetNmsChannelIndex()
        {
            return (m_NmsChanIndex);
        }

        /// <summary>
        /// value is a channel index, or -1 to remove NMS, and must be below NumberOfChannels. The
        /// old NMS channel is released before the new one is set. With is_manual_edit false, as on
        /// a device refresh, the committed index and both affected channels' committed words follow
        /// the change, so nothing reads as edited.
        /// </summary>
        public void SetNmsChannelIndex(int value, bool is_manual_edit = true)
        {
            if (this.m_NmsChanIndex != value)
            {
                if (value < m_NumOfChan)
                {
                    if (m_NmsChanIndex >= 0)
                    {
                        PortChannel oldC = m_Channels[m_NmsChanIndex];
                        oldC.SetNmsMode(false, is_manual_edit);
                        m_Slots[oldC.Slot].KnownAsUsed = false;        // mark present slot as unknown                       
                    }
                    m_NmsChanIndex = value;
                    if (!is_manual_edit)
                    {
                        this.m_NmsChanPrevIndex = value;
                    }
                    if (m_NmsChanIndex >= 0)
                    {
                        // The slot is read before SetNmsMode strips the routing bits, so the slot
                        // the channel occupied is the one cleared from the cache.
                        PortChannel newC = m_Channels[m_NmsChanIndex];
                        m_Slots[newC.Slot].KnownAsUsed = false;    // mark slot as unknown                       
                        newC.SetNmsMode(true, is_manual_edit);
                    }
                    m_IsStateConsistent = false;
                    m_NeedsRefresh = true;
                }
            }
        }

        public int GetNmsPrevIndex()
        {
            return m_NmsChanPrevIndex;
        }

        /// <summary>
        /// Ignores values that are not below NumberOfChannels; -1 is accepted.
        /// </summary>
        public void SetNmsPrevIndex(int val)
        {
            if (val < m_NumOfChan) m_NmsChanPrevIndex = val;
        }

        /// <summary>
        /// No bounds check; valid indices are 0 to 7.
        /// </summary>
        public PortSlot Slot(short slotIndex)
        {
            return m_Slots[slotIndex];
        }

        /// <summary>
        /// Only slots 1 to 7 can be in use; slot 0 stands for unassigned. In AllOrderedSlot every
        /// active channel shares channel 0's slot, so only channel 0 is checked. Otherwise a cached
        /// hit returns at once, and a scan of the active channels caches the first hit; a miss is
        /// not cached and is rescanned on the next call.
        /// </summary>
        public bool SlotUsed(int slotNum)
        {
            if (slotNum <= 0 || slotNum > 7) return false;

            switch (this.State)
            {
                case DropPortState.Disabled:
                    return false;
                case DropPortState.AllOrderedSlot:
                    return (m_Channels[0].Slot == slotNum);
                default:
                    if (m_Slots[slotNum].KnownAsUsed) return true;
                    for (int i = 0; i < m_Channels.Length; i++)
                    {
                        if (m_Channels[i].Index >= m_NumOfChan) break;
                        if (m_Channels[i].Slot == slotNum)
                        {
                            m_Slots[slotNum].KnownAsUsed = true;
                            return true;
                        }
                    }
                    return false;
            }
        }

        /// <summary>
        /// Sets results[ToChan - 1] for each channel in the slot, recording destination channels 1
        /// to 24 only; results is not cleared here and must hold at least 24 entries. Returns All
        /// when 24 are found, Some for fewer and None for none. AllOrderedSlot answers All or None
        /// without touching results.
        /// </summary>
        public SetResult ChannelsUsedForSlot(int slotNum, ref bool[] results)
        {
            if (slotNum <= 0 || slotNum > 7) return SetResult.None;

            switch (this.State)
            {
                case DropPortState.Disabled:
                    return SetResult.None;
                case DropPortState.AllOrderedSlot:
                    if (m_Channels[0].Slot == slotNum) return SetResult.All;
                    break;
                default:
                    int count = 0;
                    // Scans all 31 channels, not just the active ones; only JifPort channels can
                    // match, because Slot is 0 for every other mode.
                    foreach (var t in m_Channels)
                    {
                        if (t.Slot == slotNum)
                        {
                            int i = t.ToChan - 1;
                            if (i < 24)
                            {
                                results[i] = true;
                                count++;
                            }
                        }
                    }

                    if (count == 24) return SetResult.All;
                    return (count > 0) ? SetResult.Some : SetResult.None;
            }

            return SetResult.None;
        }

        /// <summary>
        /// No bounds check; indices 0 to 30 are valid, inactive channels included.
        /// </summary>
        public PortChannel Channel(int chanNum)
        {
            return m_Channels[chanNum];
        }

        /// <summary>
        /// Passes the new mode to all channels, which changes how their stored words decode; the
        /// words themselves are kept.
        /// </summary>
        public UnitPdhMode PdhMode
        {
            set
            {
                if(m_UnitPdhMode!=value)
                {
                    m_UnitPdhMode = value;
                    foreach (var v in m_Channels)
                    {
                        if(v!=null)
                            v.PdhMode = m_UnitPdhMode;
                    }
                }
            }
        }

        /// <summary>
        /// Loads device words into channels by position, skipping channels with unsaved edits so
        /// those edits survive the refresh. Returns true if a refresh was pending, a compared
        /// channel's word changed, or the NMS channel moved; with CheckFirstOnly only a change on
        /// channel 0 counts. Data entries beyond the 31st would index past the channel array.
        /// </summary>
        public bool RefreshChannels(Array Data, int NmsIndex, bool CheckFirstOnly)
        {
            bool retVal = m_NeedsRefresh;
            m_NeedsRefresh = false;
            if (this.State != DropPortState.Disabled)
            {
                ClearKnownSlotsArray();
                for (int j = 0; j <= Data.GetUpperBound(0); j++)
                {
                    // For the given channel 
                    PortChannel myChan = m_Channels[j];

                    if (!myChan.Edited) // don't refresh channels editted 
                    {
                        // Get the channel data
                        myChan.Value = Convert.ToInt16(Data.GetValue(j));
                        if (!CheckFirstOnly || j == 0)
                        {
                            if (myChan.Edited) retVal = true;
                        }
                        // always new store as old value , without this nms and prev never work as store is not done
                        myChan.Store();
                        // The first inactive channel is still loaded and committed before the loop
                        // stops, but its slot is not marked.
                        if (myChan.Index >= m_NumOfChan) break;
                        m_Slots[myChan.Slot].KnownAsUsed = true;
                    }
                }

                // Moves NMS as a device change (is_manual_edit false), so the new position is
                // committed at once.
                if (m_NmsChanIndex != NmsIndex)
                {
                    SetNmsChannelIndex(NmsIndex, false);
                    retVal = true;
                }
                // Assume these edits need to be written to matrix unless correlation is found later
                m_IsStateConsistent = false;
            }
            return retVal;
        }

        /// <summary>
        /// chanNum is the zero-based channel index, slot is the slot (JifPort) or destination port
        /// (hairpin), and ch is the zero-based destination channel. Example under E1: JvtPdhE1,
        /// slot 2, ch 4 gives 0x0300 + 0x40 + 0x04 = 0x0344, which decodes as HairPin to ToPort 2,
        /// ToChan 5.
        /// </summary>
        public void AssignChannel(int chanNum, HairPinMode hpMode, int slot, int ch)
        {
            // Used the Order Connection Dialog
            PortChannel myChan = m_Channels[chanNum];

            // Forgets the old slot first; the new slot is marked after the write.
            m_Slots[myChan.Slot].KnownAsUsed = false;

            // V1.23 NMS cannt be edited if channel is used for hairpin
            if (m_NmsChanIndex == chanNum)
            {
                // Releasing NMS here is needed, because Value ignores writes while the channel is
                // in NMS.
                SetNmsChannelIndex(-1);
            }

            myChan.Value = (short)( 
                           this.GetHpSetting(hpMode) + 
                           ((slot & 0x07) << 5) + 
                           (ch & 0x1F) );

            // Mark slot as edited
            m_Slots[myChan.Slot].KnownAsUsed = true;

            m_IsStateConsistent = false;

        }

        /// <summary>
        /// Inverse of PortChannel.GetHairPinMode: returns the hairpin field bits of a mode in the
        /// current PDH layout, and 0 for JifPort, for modes that layout does not list, or when the
        /// PDH mode is neither E1 nor T1.
        /// </summary>
        short GetHpSetting(HairPinMode hpMode)
        {
            short retVal=0;
            if (m_UnitPdhMode == UnitPdhMode.E1)
            {
                switch (hpMode)
                {
                    case HairPinMode.JifPort:
                        retVal = 0x0000;
                        break;
                    case HairPinMode.JvtPdhE1:
                        retVal = 0x0300;
                        break;
                    case HairPinMode.OpticPdhMixE1:
                        retVal = 0x0400;
                        break;
                    case HairPinMode.PdhPdhOrOpticOpticE1:
                        retVal = 0x0500;
                        break;
                    case HairPinMode.JvtOpticMixE1:
                        retVal = 0x0600;
                        break;
                    case HairPinMode.JvtJvtE1:
                        retVal = 0x0700;
                        break;
                    default:
                        retVal = 0x0000;
                        break;
                }

                return retVal;
            }

            if (m_UnitPdhMode == UnitPdhMode.T1)
            {
                switch (hpMode)
                {
                    case HairPinMode.JifPort:
                        retVal = 0x0000;
                        break;
                    case HairPinMode.JvtPdhMix:
                        retVal = 0x0100;
                        break;
                    case HairPinMode.JvtTieMix:
                        retVal = 0x0200;
                        break;
                    case HairPinMode.PdhToPdh:
                        retVal = 0x0300;
                        break;
                }

            }
            return retVal;
        }

        /// <summary>
        /// Like AssignChannel but adds the PTM bits: ptmChan 0 selects A (0x0800), any other value
        /// B (0x1000), and terminate adds 0x2000. Example under E1: terminate, ptmChan 1, JifPort,
        /// slot 3, ch 0 gives 0x2000 + 0x1000 + 0x60 = 0x3060, read as terminated PTM-B to ToPort
        /// 3, channel 1.
        /// </summary>
        public void AssignPtmChannel(int chanNum, HairPinMode hpMode, int slot, int ch, int ptmChan, bool terminate)
        {
            PortChannel myChan = m_Channels[chanNum];

            m_Slots[myChan.Slot].KnownAsUsed = false;

            // V1.23 NMS cannt be edited if channel is used for hairpin
            if (m_NmsChanIndex == chanNum)
            {
                SetNmsChannelIndex(-1);
            }

            // Outside E1 the word also gets 0x0400, so a T1 PTM channel reads as clear data mode.
            if (m_UnitPdhMode == UnitPdhMode.E1)
                myChan.Value =(short)
                                ( (terminate ? 0x2000 : 0) +
                                 (ptmChan == 0 ? 0x0800 : 0x1000) +
                                 GetHpSetting(hpMode)+
                                 ((slot & 0x07) << 5 ) +
                                 (ch & 0x1F) );
            else myChan.Value = (short)
                               ((terminate ? 0x2000 : 0) +
                               (ptmChan == 0 ? 0x0800 : 0x1000) +
                               (short)(0x0400 + GetHpSetting(hpMode)) +
                               ((slot & 0x07) << 5) +
                               (ch & 0x1F));

            // Mark slot as edited
            m_Slots[myChan.Slot].KnownAsUsed = true;

            m_IsStateConsistent = false;
        }

        /// <summary>
        /// Counts active channels whose data mode is Clear; under E1 DMode is always Signaling, so
        /// the count is 0 there.
        /// </summary>
        public int ClearedChanCount()
        {
            int chanEditedCount = 0;
            // Used only for Ring master to check all ring port are cleared.
            for (int j = 0; j < m_Channels.Length; j++)
            {
                if (m_Channels[j].Index >= m_NumOfChan) break;
                if (m_Channels[j].DMode == ChannelDataMode.Clear) chanEditedCount++;
            }

            return chanEditedCount;
        }

        /// <summary>
        /// Removes a channel's routing but keeps a channel number; NMS is released first so the
        /// write below is not ignored.
        /// </summary>
        public void UnassignChannel(int chanNum)
        {
            PortChannel myChan = m_Channels[chanNum];

            // V1.23 NMS cannt be edited if channel is used for hairpin
            if (m_NmsChanIndex == chanNum)
            {
                SetNmsChannelIndex(-1, true);
                m_IsStateConsistent = false;
            }

            if (myChan.Assigned)   // Is this a channel to which we can assign?
            {
                m_Slots[myChan.Slot].KnownAsUsed = false;
                // The channel number comes from the committed word, not the current one, so an
                // edited destination channel is dropped as well.
                myChan.Value = (short)(myChan.PrevValue & 0x001F);
                m_IsStateConsistent = false;
            }
        }

        /// <summary>
        /// Wipes the routing of all 31 channels and commits the result, removes NMS, and sets the
        /// state to None as already consistent, so no UpdateState follows. SetNmsMode(false) runs
        /// before the Value write because writes are ignored on an NMS channel.
        /// </summary>
        public void Reset()
        {
            if (this.State != DropPortState.Disabled)
            {
                foreach (var t in m_Channels)
                {
                    t.SetNmsMode(false);
                    t.Value = (short) (t.Value & 0x001F);
                    t.Store();
                }
                m_NmsChanPrevIndex = -1;
                m_NmsChanIndex = -1;
                ClearKnownSlotsArray();

                m_State = DropPortState.None;
                m_IsStateConsistent = true;
            }
        }

        /// <summary>
        /// Strips routing from all 31 channels without committing, so the change shows up as edits;
        /// the NMS index is left unchanged.
        /// </summary>
        public void ResetData()
        {
            if (this.State != DropPortState.Disabled)
            {
                foreach (var t in m_Channels)
                {
                    // T1 loss
                    // mode should not be affected in the PTM etc.
                    t.Value = (short)(t.Value & 0x001F);
                }
                m_IsStateConsistent = false;
            }
        }

        /// <summary>
        /// Commits edited active channels, rebuilds the slot cache from them and commits the NMS
        /// index; later Edited, EditedNms and RestoreChannel compare against this committed state.
        /// </summary>
        public void Store()
        {
            if (this.State != DropPortState.Disabled)
            {
                ClearKnownSlotsArray();
                foreach (var t in m_Channels)
                {
                    if (t.Index >= m_NumOfChan) break;
                    if (t.Edited || t.NmsEdited) t.Store();
                    m_Slots[t.Slot].KnownAsUsed = true;
                }
                m_NmsChanPrevIndex = m_NmsChanIndex;
                m_IsStateConsistent = false;
            }
        }

        /// <summary>
        /// Mirror of Store: reverts edited active channels, rebuilds the slot cache from the
        /// reverted words and restores the committed NMS index.
        /// </summary>
        public void Restore()
        {
            if (this.State != DropPortState.Disabled)
            {
                ClearKnownSlotsArray();
                for (int i = 0; i < m_Channels.Length; i++)
                {
                    if (m_Channels[i].Index >= m_NumOfChan) break;
                    if (m_Channels[i].Edited || m_Channels[i].NmsEdited) m_Channels[i].Restore();
                    m_Slots[m_Channels[i].Slot].KnownAsUsed = true;
                }
                m_NmsChanIndex = m_NmsChanPrevIndex;
                m_IsStateConsistent = false;
            }
        }

        /// <summary>
        /// Channel indices at or beyond the active count are ignored. The current slot is cleared
        /// before the restore and the restored slot is marked after it, so the cache follows the
        /// move.
        /// </summary>
        public void RestoreChannel(int chanNum)
        {
            if (this.State != DropPortState.Disabled && chanNum < m_NumOfChan)
            {
                PortChannel myChan = m_Channels[chanNum];
                m_Slots[myChan.Slot].KnownAsUsed = false;
                if (myChan.Edited) myChan.Restore(); // restore to previous state
                m_Slots[myChan.Slot].KnownAsUsed = true;
                m_IsStateConsistent = false;
            }

        }

        /// <summary>
        /// Sets or clears bit 0x0400 on an active channel. DMode reads this bit only under T1;
        /// under E1 it is one of the hairpin mode bits. Writes to the NMS channel are ignored.
        /// </summary>
        public void SetChanDataMode(int chanNum, bool clear)
        {
            if (this.State != DropPortState.Disabled)
            {
                PortChannel myChan = m_Channels[chanNum];
                if (chanNum < m_NumOfChan)
                {
                    if (clear)
                    {
                        myChan.Value = (short)(myChan.Value | 0x0400);
                    }
                    else
                    {
                        myChan.Value = (short)(myChan.Value & (~0x0400));
                    }

                    m_IsStateConsistent = false;
                }
            }
        }

        /// <summary>
        /// Sets or clears bit 0x4000; a PRBS channel counts as assigned and displays "PRBS"
        /// whatever its other bits.
        /// </summary>
        public void SetChanPrbsMode(int chanNum, bool setPrbs)
        {
            if (this.State != DropPortState.Disabled)
            {
                PortChannel myChan = m_Channels[chanNum];
                if (chanNum < m_NumOfChan)
                {
                    if (setPrbs)
                    {
                        myChan.Value = (short)(myChan.Value | 0x4000);
                    }
                    else
                    {
                        myChan.Value = (short)(myChan.Value & (~0x4000));
                    }
                    m_IsStateConsistent = false;
                }
            } 
        }

        /// <summary>
        /// Writes a raw word copied from another channel; unlike AssignChannel it does not release
        /// NMS, so pasting onto the NMS channel leaves its word unchanged.
        /// </summary>
        public void PasteChannel(int chanNum, int newVal)
        {
            if (chanNum >= 0 && chanNum < m_NumOfChan)
            {
                // Paste val into channel
                PortChannel myChan = m_Channels[chanNum];
                m_Slots[myChan.Slot].KnownAsUsed = false;
                // V1.23 Following is done to keep old and new values to be clean.
                // For unassigned channels the paste may not be a replication of old value.
                myChan.Value = (short)newVal;
                m_Slots[myChan.Slot].KnownAsUsed = true;
                m_IsStateConsistent = false;
            }
        }

        /// <summary>
        /// Summarises the port: "-" when disabled or empty, "Slot n (TU#v)" or "(VT#v)" when all
        /// active channels map in order into one slot, and "?" in every other case. Returns null if
        /// anything throws.
        /// </summary>
        public override string ToString()
        {
            try
            {
                switch (this.State)
                {
             
                    case DropPortState.Disabled:
                    case DropPortState.None:
                        return "-";
                    case DropPortState.AllOrderedSlot:
                        
                        PortChannel firstChan = m_Channels[0];
                        // An unassigned first channel is shown the same way as a disabled port.
                        if (!firstChan.Assigned) goto case (DropPortState.Disabled);
                        if (firstChan.Mode != PortChannelMode.JifPort) return ("?");

                        PortSlot s;
                        if (firstChan.Slot > 0)
                        {
                            s = m_Slots[firstChan.Slot];
                            // Example under E1: slot 3 with SlotVt 2 gives "Slot 3 (TU#2)"; a
                            // SlotVt of 0 leaves the number off, giving "Slot 3 (TU#)".
                            if(s.SlotVt>0)
                                return (String.Format("Slot {0} ({1}#{2})", 
                                                    firstChan.Slot,
                                                    this.m_UnitPdhMode == UnitPdhMode.E1 ? "TU" : "VT", 
                                                    s.SlotVt));
                            return (String.Format("Slot {0} ({1}#)", 
                                                firstChan.Slot,
                                                 this.m_UnitPdhMode == UnitPdhMode.E1 ? "TU" : "VT"));                       
                        }
                        
                        break;
                }
                return ("?");
            }
            catch
            {
            }
            return null;
        }

        /// <summary>
        /// Classifies the active channels against channel 0. Slot-ordered needs every assigned
        /// channel to be JifPort in channel 0's slot; port-ordered needs every one to be HairPin to
        /// channel 0's port; both also need channel i to map to ToChan i + 1 with channel 0's data
        /// mode. Example: four channels in slot 2 mapped to 1, 2, 3, 4 give AllOrderedSlot; mapping
        /// index 2 to 5 gives AllMixed. Also marks the slots of assigned channels in the cache.
        /// </summary>
        private void UpdateState()
        {
            if (m_State != DropPortState.Disabled)
            {
                int n = 0;
                bool orderd_jif_slot = true;
                bool orderd_hairpin = true;
                int firstSlot = m_Channels[0].Slot;
                int toPort = m_Channels[0].ToPort;
                ChannelDataMode firstDataMode = m_Channels[0].DMode;

                for (int i = 0; i < m_NumOfChan; i++)
                {
                    PortChannel myChan = m_Channels[i];
                    if (myChan.Assigned)
                    {
                        m_Slots[myChan.Slot].KnownAsUsed = true;
                        // See if slot ordered
                        if (myChan.Slot != firstSlot || myChan.Mode != PortChannelMode.JifPort)
                        {
                            orderd_jif_slot = false;
                        }
                        // See if port ordered
                        if (myChan.ToPort != toPort || myChan.Mode != PortChannelMode.HairPin) orderd_hairpin = false;

                        if (myChan.ToChan != (i + 1)||myChan.DMode!=firstDataMode)
                        {
                            orderd_jif_slot = false;
                            orderd_hairpin = false;
                        }
                        n++;
                    }
                }

                // No assigned channel gives None; some but not all gives Some.
                if (n == 0) m_State = DropPortState.None;
                else if (n == m_NumOfChan)
                {
                    if (orderd_jif_slot) m_State = DropPortState.AllOrderedSlot;
                    else if (orderd_hairpin) m_State = DropPortState.AllOrderedPort;
                    else m_State = DropPortState.AllMixed;
                }
                else m_State = DropPortState.Some;
            }
            // Set for disabled ports too, so State stays Disabled until Enabled changes it.
            m_IsStateConsistent = true;
        }

        /// <summary>
        /// Empties the slot cache; SlotUsed, UpdateState and the refresh, store and restore loops
        /// rebuild it.
        /// </summary>
        private void ClearKnownSlotsArray()
        {
            foreach (var t in m_Slots) t.KnownAsUsed = false;
        }
    }
}
