namespace TrafficAnalyser
{
    using System.Collections.Generic;
    using System;

    /// <summary>
    /// CBW Port
    /// </summary>
    public class CbwPort : PathElement
    {
        /// <summary>
        /// CBW modes
        /// </summary>
        public enum CbwModes
        {
            /// <summary>
            /// CBW Disabled
            /// </summary>
            Disabled,

            /// <summary>
            /// CBW Vt Drop
            /// </summary>
            VT_Drop,

            /// <summary>
            /// CBW Vt Tie
            /// </summary>
            VT_Tie,

            /// <summary>
            /// CBW Spe Drop
            /// </summary>
            SPE_Drop,

            /// <summary>
            /// CBW Spe Tie
            /// </summary>
            SPE_Tie,

            /// <summary>
            /// CBW-3 Mode
            /// </summary>
            CBW_3,

            /// <summary>
            /// CBW-4 Mode
            /// </summary>
            CBW_4,

            /// <summary>
            /// CBW-6 Mode
            /// </summary>
            CBW_6,

            /// <summary>
            /// CBW-12 Mode
            /// </summary>
            CBW_12,

            /// <summary>
            /// CBW-24 Mode
            /// </summary>
            CBW_24
        };

        /// <summary>
        /// CBW port letters
        /// </summary>
        public enum CbwPortLetters
        {
            /// <summary>
            /// CBW Port Y
            /// </summary>
            Y = 2,

            /// <summary>
            /// CBW Port Z
            /// </summary>
            Z = 3,

            /// <summary>
            /// CBW Port A
            /// </summary>
            A = 4,

            /// <summary>
            /// CBW Port B
            /// </summary>
            B = 5,

            /// <summary>
            /// CBW Port C
            /// </summary>
            C = 6,

            /// <summary>
            /// CBW Port D
            /// </summary>
            D = 7,

            /// <summary>
            /// CBW Port E
            /// </summary>
            E = 8,

            /// <summary>
            /// CBW Port F
            /// </summary>
            F = 9
        };

        /// <summary>
        /// CBW Alarms in detector
        /// </summary>
        public enum CbwVflagAlarms
        {
            /// <summary>
            /// CBW Spe Jif Dead
            /// </summary>
            SpeJifDead,

            /// <summary>
            /// CBW Dead
            /// </summary>
            CbwDead,

            /// <summary>
            /// CBW Jif Dead
            /// </summary>
            JifDead,

            /// <summary>
            /// CBW Channel Test
            /// </summary>
            ChannelTest,

            /// <summary>
            /// CBW Vt Test
            /// </summary>
            VtTest,

            /// <summary>
            /// CBW Channel alarm
            /// </summary>
            ChannelAlarm,

            /// <summary>
            /// CBW Vt contains yellow alarm
            /// </summary>
            VtYellow,

            /// <summary>
            /// CBW bad received Vt
            /// </summary>
            BadRcvVt,

            /// <summary>
            /// CBW Jif alarm
            /// </summary>
            JifAlarm,

            /// <summary>
            /// CBW none
            /// </summary>
            None
        };

        /// <summary>
        /// Initializes a new instance of the <see cref="CbwPort"/> class.
        /// </summary>
        public CbwPort()
        {
            // Mode and the flags start at zero; for an Oc3 parent, a zero mode decodes as VT_Drop,
            // not Disabled.
            this.UnitTypeID = 0;
            this.Mode = 0;
            this.VFlag = 0;
            this.JFlag = 0;
            this.Status = string.Empty;
            this.VTs = new List<VT>();
            this.CbwSlots = new List<CbwSlot>();
        }

        /// <summary>
        /// Gets the CBW mode.
        /// </summary>
        /// <value>The CBW mode.</value>
        public CbwModes CbwMode
        {
            get
            {
                // Each optic type encodes Mode in its own way, so the same raw value can decode to
                // different modes.
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.Oc1:
                        return CbwModes.VT_Drop;
                    case Unit.UnitTypes.Oc3:
                        // Oc3 options above 3 use the bit-field encoding shared with Oc12 and
                        // Oc48; lower options use a fixed list of whole values.
                        if (this.ParentUnitOption > 3)
                        {
                            // Fan out mux test is 183596
                            if ((this.Mode & 128) == 0) // 210988
                            {
                                // Mode is for real
                                switch (this.Mode)
                                {
                                    case 0: return CbwModes.VT_Drop; // OD-PG358
                                    case 2: return CbwModes.VT_Tie;
                                    case 1: return CbwModes.SPE_Drop;
                                    case 3: return CbwModes.SPE_Tie;
                                    default:
                                        // Bit 7 is already known to be clear here, so only bits 3
                                        // to 5 pick the CBW size; for example Mode 57 masks to 56
                                        // and gives CBW_3.
                                        switch (this.Mode & 184) // 0b10111000 to mask CBW bits
                                        {
                                            case 56: return CbwModes.CBW_3; // 0b00111000
                                            case 40: return CbwModes.CBW_4; // 0b00101000
                                            case 24: return CbwModes.CBW_6; // 0b00011000
                                            case 8: return CbwModes.CBW_12; // 0b00001000
                                            default: return CbwModes.Disabled;
                                        }
                                }
                            }
                            else
                            {
                                return CbwModes.Disabled;
                            }
                        }
                        else 
                        { 
                            // 219262, account for the jif and jvt test mode
                            switch (this.Mode)
                            {
                                case 0: return CbwModes.VT_Drop; // OD-PG358
                                // On these options, raw values 7 and 64 to 81 are whole codes
                                // rather than bit fields, so 64 means VT_Drop and 65 means VT_Tie.
                                case 7: return CbwModes.Disabled;
                                case 80: return CbwModes.SPE_Drop;
                                case 81: return CbwModes.SPE_Tie;
                                case 64: return CbwModes.VT_Drop;
                                case 65: return CbwModes.VT_Tie;
                                default: return CbwModes.Disabled;
                            }
                        }
                    case Unit.UnitTypes.Oc12:
                        if ((this.Mode & 128) == 0) // 210988
                        {
                            // Mode is for real
                            switch (this.Mode)
                            {
                                case 0: return CbwModes.VT_Drop; // OD-PG358
                                // Oc12 uses 6 for VT_Tie, where Oc3 and Oc48 use 2.
                                case 6: return CbwModes.VT_Tie;
                                case 1: return CbwModes.SPE_Drop;
                                case 3: return CbwModes.SPE_Tie;
                                default:
                                   switch (this.Mode & 184) // 0b10111000 to mask CBW bits
                                   {
                                       case 56: return CbwModes.CBW_3; // 0b00111000
                                       case 40: return CbwModes.CBW_4; // 0b00101000
                                       case 24: return CbwModes.CBW_6; // 0b00011000
                                       case 8: return CbwModes.CBW_12; // 0b00001000
                                       default: return CbwModes.Disabled;
                                   }
                            }
                        }
                        else
                        {
                            return CbwModes.Disabled;
                        }
                    case Unit.UnitTypes.Oc48:
                        if ((this.Mode & 128) == 0) // 210988
                        {
                            // Mode is for real
                            switch (this.Mode)
                            {
                                case 0: return CbwModes.VT_Drop; // OD-PG358
                                case 2: return CbwModes.VT_Tie;
                                case 1: return CbwModes.SPE_Drop;
                                case 3: return CbwModes.SPE_Tie;
                                default:
                                    switch (this.Mode & 248) // 0b11111000 to mask CBW bits
                                    {
                                        // Oc48 has no CBW_3; the mask value 72 sets bit 6 and
                                        // gives CBW_24, which only Oc48 decodes.
                                        case 40: return CbwModes.CBW_4; // 0b00101000
                                        case 24: return CbwModes.CBW_6; // 0b00011000
                                        case 8: return CbwModes.CBW_12; // 0b00001000
                                        case 72: return CbwModes.CBW_24; // 0b01001000
                                        default: return CbwModes.Disabled;
                                    }
                            }
                        }
                        else
                        {
                            return CbwModes.Disabled;
                        }
                    default:
                        return CbwModes.Disabled;
                }
            }
        }

        /// <summary>
        /// Gets or sets the CBW slots.
        /// </summary>
        /// <value>The CBW slots.</value>
        public List<CbwSlot> CbwSlots { get; set; }

        /// <summary>
        /// Gets or sets the J-flag.
        /// </summary>
        /// <value>The J-flag.</value>
        public uint JFlag { private get; set; }

        /// <summary>
        /// Gets or sets the mode.
        /// </summary>
        /// <value>The mode.</value>
        public int Mode { private get; set; }

        /// <summary>
        /// Gets or sets the status.
        /// </summary>
        /// <value>The status.</value>
        public string Status { private get; set; }

        /// <summary>
        /// Gets or sets the type of the unit.
        /// </summary>
        /// <value>The type of the unit.</value>
        public int UnitTypeID { get; set; }

        /// <summary>
        /// Gets or sets the V-flag.
        /// </summary>
        /// <value>The V-flag.</value>
        public uint VFlag { private get; set; }

        /// <summary>
        /// Gets or sets the vts.
        /// </summary>
        /// <value>The vts.</value>
        public List<VT> VTs { get; set; }

        /// <summary>
        /// Gets the type of the V flag alarm.
        /// </summary>
        /// <value>The type of the V flag alarm.</value>
        public CbwVflagAlarms VflagAlarm
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.Oc1:
                        return CbwVflagAlarms.None;
                    case Unit.UnitTypes.Oc3:
                    case Unit.UnitTypes.Oc12:
                    case Unit.UnitTypes.Oc48:
                        // A zero flag returns None at once, before any of the mask tests below.
                        if (this.VFlag == 0) // 219262
                        {
                            return CbwVflagAlarms.None;
                        }
                        else
                        {
                            // The tests run from the widest mask down and the first match wins, so
                            // 0xFF reports CbwDead, not JifDead or BadRcvVt.
                            if ((this.VFlag & 254) == 254)
                            {
                                return CbwVflagAlarms.CbwDead;
                            }
                            else if ((this.VFlag & 191) == 191)
                            {
                                return CbwVflagAlarms.JifDead;
                            }
                            else if ((this.VFlag & 2) == 2)
                            {
                                return CbwVflagAlarms.BadRcvVt;
                            }
                            else if ((this.VFlag & 8) == 8)
                            {
                                return CbwVflagAlarms.ChannelAlarm;
                            }
                            else if ((this.VFlag & 4) == 4)
                            {
                                return CbwVflagAlarms.VtYellow;
                            }
                            else
                            {
                                return CbwVflagAlarms.None;
                            }
                        }
                    default:
                        return CbwVflagAlarms.None;
                }
            }
        }

        /// <summary>
        /// Gets a value indicating whether [vt data on port].
        /// </summary>
        /// <value><c>true</c> if [vt data on port]; otherwise, <c>false</c>.</value>
        public bool VtDataOnPort
        {
            get
            {
                // VT data is present for both VT modes, and for CBW modes only when Mode bit 0 is
                // clear on a unit that uses the bit-field encoding.
                switch (this.CbwMode)
                {
                    case CbwModes.VT_Drop:
                    case CbwModes.VT_Tie:
                        return true;
                    // CBW_24 is not listed here, so it always gives false.
                    case CbwModes.CBW_3:
                    case CbwModes.CBW_4:
                    case CbwModes.CBW_6:
                    case CbwModes.CBW_12:
                        switch (this.ParentUnitType)
                        {
                            case Unit.UnitTypes.Oc12:
                            case Unit.UnitTypes.Oc48:
                                return (this.Mode & 1) == 0;
                            case Unit.UnitTypes.Oc3:
                                // Oc3 options 3 and below never hold CBW modes with VT data.
                                return this.ParentUnitOption > 3 && (this.Mode & 1) == 0;
                            default:
                                return false;
                        }
                    case CbwModes.SPE_Drop:
                    case CbwModes.SPE_Tie:
                        // Can't have VTs on an SPE!
                    default:
                        return false;
                }
            }
        }

        /// <summary>
        /// Returns the number of CBW ports per optic
        /// not including the SPE port
        /// </summary>
        /// <param name="typeID">Unit type</param>
        /// <returns>Count</returns>
        /// <remarks>Does not handle protection typeIDs</remarks>
        public static int CBWPortsCountByUnitTypeID(int typeID)
        {
            // Protection type IDs are not handled and may fall to the default of 0.
            switch (Unit.OpticTypeByTypeID(typeID))
            {
                case Unit.UnitTypes.Oc1:
                    return 1;
                case Unit.UnitTypes.Oc3:
                    return 3;
                case Unit.UnitTypes.Oc12:
                    return 7;
                case Unit.UnitTypes.Oc48:
                    return 7;
                case Unit.UnitTypes.Stm1:
                    return 3;
                case Unit.UnitTypes.Stm4:
                    return 6;
                case Unit.UnitTypes.Stm16:
                    return 6;
                default:
                    return 0;
            }
        }

        /// <summary>
        /// Converts from subpathCbw number to CbwPorts index
        /// </summary>
        /// <param name="subpathCbw">SubpathCbw from subpath</param>
        /// <param name="unitType">Unit Type</param>
        /// <param name="unitOption">Unit Option</param>
        /// <returns>CbwPorts index</returns>
        public static int CbwPortIndexFromSubpathCbw(int subpathCbw, Unit.UnitTypes unitType, int unitOption)
        {
            // Subpath numbering is one-based, and on bit-field units it skips values 2 and 3, so
            // subpath 1 gives index 0 and subpath 4 gives index 1; this must stay the inverse of
            // SubpathCbwFromCbwPortIndex.
            switch (unitType)
            {
                case Unit.UnitTypes.Oc1:
                    subpathCbw -= 1;
                    break;

                case Unit.UnitTypes.Oc3:
                    if (unitOption <= 3)
                    {
                        subpathCbw -= 1;
                    }
                    else
                    {
                        if (subpathCbw == 1)
                        {
                            subpathCbw -= 1;
                        }
                        else
                        {
                            subpathCbw -= 3;
                        }
                    }
                    break;

                case Unit.UnitTypes.Oc12:
                    if (unitOption <= 3)
                    {
                        subpathCbw -= 1;
                    }
                    else
                    {
                        if (subpathCbw == 1)
                        {
                            subpathCbw -= 1;
                        }
                        else
                        {
                            subpathCbw -= 3;
                        }
                    }
                    break;

                case Unit.UnitTypes.Oc48:
                    if (subpathCbw == 1)
                    {
                        subpathCbw -= 1;
                    }
                    else
                    {
                        subpathCbw -= 3;
                    }
                    break;

                // Other unit types return the number unchanged.
                default:
                    break;
            }

            return subpathCbw;
        }

        /// <summary>
        /// Calculates percent area in slot mosaic
        /// </summary>
        /// <param name="cbwMode"></param>
        /// <returns></returns>
        public static int CbwSlotsPerCbwMode(CbwModes cbwMode)
        {
            // Counts are in slots out of the 28 that make up one SPE, so the percentages are count
            // divided by 28; for example 6 slots is 6/28, about 21.4%.
            switch (cbwMode)
            {
                case CbwModes.Disabled:
                case CbwModes.SPE_Drop:
                case CbwModes.SPE_Tie:
                    return 1; // 3.6%

                case CbwModes.VT_Drop:
                case CbwModes.VT_Tie:
                    return 28; // 28 VT Groups / SPE => 100%
                
                case CbwModes.CBW_3:
                    return 3; // 10.71%
                
                case CbwModes.CBW_4:
                    return 4; // 14.28%
                
                case CbwModes.CBW_6:
                    return 6; // 21.42%
                
                case CbwModes.CBW_12:
                    return 12; // 42.85%
                
                case CbwModes.CBW_24:
                    return 24; // 85.71%
                
                default:
                    return 1;
            }
        }

        /// <summary>
        /// Look up table for string representation of CBW letter
        /// </summary>
        /// <param name="cbw">CBW port number</param>
        /// <param name="lMsg">True for rich string, False for abbreviation</param>
        /// <returns>String representation</returns>
        public static string GetCbwLetter(int cbw, bool lMsg)
        {
            // Negative numbers give "?"; 1 maps to 'A' because 64 + 1 is 'A' in ASCII.
            if (cbw < 0)
            {
                return "?";
            }

            // The CBW ports constitute 'other' ports, so convert zero to 'X'
            if (lMsg == true)
            {
                if (cbw == 0)
                {
                    return "Port X";
                }
                else
                {
                    // Numbers above 26 go past 'Z' into punctuation, as nothing caps them here.
                    return "CBW-" + Convert.ToChar(64 + cbw);
                }
            }
            else
            {
                if (cbw == 0)
                {
                    return "X";
                }
                else
                {
                    return Convert.ToString(Convert.ToChar(64 + cbw));
                }
            }
        }

        /// <summary>
        /// Look up table for SPE port number to letter
        /// </summary>
        /// <param name="spe">SPE port number</param>
        /// <param name="lMsg">True for rich msg, false for abbreviation</param>
        /// <returns>String representation</returns>
        public static string GetSpeLetter(int spe, bool lMsg)
        {
            // Negative numbers give "?"; 88 is 'X' in ASCII, so 0 gives X, 1 gives Y and 2 gives
            // Z.
            if (spe < 0)
            {
                return "?";
            }

            if (lMsg == true)
            {
                return "SPE-" + Convert.ToChar(88 + spe);
            }
            else
            {
                return Convert.ToString(Convert.ToChar(88 + spe));
            }
        }

        /// <summary>
        /// Returns True if cbwMode is one of the CBW 3 ... 24 values, otherwise
        /// False
        /// </summary>
        /// <param name="cbwMode">CBW Mode to assess</param>
        /// <returns>Result</returns>
        public static bool IsCbwMode(CbwModes cbwMode)
        {
            switch (cbwMode)
            {
                case CbwModes.CBW_3:
                case CbwModes.CBW_4:
                case CbwModes.CBW_6:
                case CbwModes.CBW_12:
                case CbwModes.CBW_24:
                    return true;
                default:
                    return false;
            }
        }

        /// <summary>
        /// Converts from CbwPorts index to subpathCbw number
        /// </summary>
        /// <param name="cbw">CbwPorts index</param>
        /// <param name="unitType">Unit Type</param>
        /// <param name="unitOption">Unit Option</param>
        /// <returns>SubpathCbw value</returns>
        public static byte SubpathCbwFromCbwPortIndex(int cbw, Unit.UnitTypes unitType, int unitOption)
        {
            // Inverse of CbwPortIndexFromSubpathCbw: index 0 gives 1, and index 1 or more adds 3
            // on bit-field units, so index 1 gives 4.
            switch (unitType)
            {
                case Unit.UnitTypes.Oc1:
                    cbw += 1;
                    break;

                case Unit.UnitTypes.Oc3:
                    if (unitOption <= 3)
                    {
                        cbw += 1;
                    }
                    else
                    {
                        if (cbw == 0)
                        {
                            cbw += 1;
                        }
                        else
                        {
                            cbw += 3;
                        }
                    }
                    break;

                case Unit.UnitTypes.Oc12:
                    if (unitOption <= 3)
                    {
                        cbw += 1;
                    }
                    else
                    {
                        if (cbw == 0)
                        {
                            cbw += 1;
                        }
                        else
                        {
                            cbw += 3;
                        }
                    }
                    break;

                case Unit.UnitTypes.Oc48:
                    if (cbw == 0)
                    {
                        cbw += 1;
                    }
                    else
                    {
                        cbw += 3;
                    }
                    break;

                default:
                    break;
            }

            // The cast keeps only the low byte, so a result above 255 wraps around and a negative
            // one wraps to a large value.
            return (byte)cbw;
        }
    }
}
