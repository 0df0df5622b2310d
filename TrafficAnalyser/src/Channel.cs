namespace TrafficAnalyser
{
    /// <summary>
    /// Channel
    /// </summary>
    public class Channel : PathElement
    {
        /// <summary>
        /// Channel PRBS modes
        /// </summary>
        private enum ChannelPrbsMode
        {
            /// <summary>
            /// In PRBS mode
            /// </summary>
            Prbs,

            /// <summary>
            /// Not in PRBS mode
            /// </summary>
            NonPrbs
        };

        /// <summary>
        /// Channel port modes
        /// </summary>
        public enum PortChannelMode
        {
            /// <summary>
            /// Port is in Jif mode
            /// </summary>
            JifPort,

            /// <summary>
            /// Port is in hairpin mode
            /// </summary>
            HairPin,

            /// <summary>
            /// Port is in NMS mode
            /// </summary>
            Nms,

            /// <summary>
            /// Port is in Ptm mode
            /// </summary>
            Ptm,

            /// <summary>
            /// Port is in invalid mode
            /// </summary>
            Invalid
        };

        /// <summary>
        /// Initializes a new instance of the <see cref="Channel"/> class.
        /// </summary>
        public Channel()
        {
            // All raw values start at zero, so a new Cdax channel reads as unassigned, in JifPort
            // mode, with slot -1.
            this.TsiValue = 0;
            this.IsNms = false;
            this.Ds0Value = 0;
            this.Priority = false;
        }

        /// <summary>
        /// Gets a value indicating whether this <see cref="Channel"/> is assigned.
        /// </summary>
        /// <value><c>true</c> if assigned; otherwise, <c>false</c>.</value>
        public bool Assigned
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.JifShare:
                        // JifShare channels count as assigned when any of the low 16 bits of
                        // Ds0Value is set.
                        return (this.Ds0Value & 0xFFFF) != 0x0000;
                    case Unit.UnitTypes.Cdax:
                        // For Cdax, NMS is checked first, then PRBS, and only then the port bits 5
                        // to 7 of TsiValue.
                        if (this.IsNms == true)
                        {
                            return true;
                        }
                        else
                        {
                            if (this.PrbsMode == ChannelPrbsMode.Prbs)
                            {
                                return true;
                            }
                            else
                            {
                                return (this.TsiValue & 0x00E0) != 0x0000;
                            }
                        }
                    default:
                        return false;
                }
            }
        }

        /// <summary>
        /// Gets or sets the DS0 value.
        /// Ds0 additionalPathInfo value (4th dword) for the unit
        /// Value is in 2 nibble values, the unit's typeID and option,
        /// section 5.3.5 of the detector formats documents v10.
        /// </summary>
        /// <value>The DS0 value.</value>
        public uint Ds0Value { private get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether this instance is NMS.
        /// </summary>
        /// <value><c>true</c> if this instance is NMS; otherwise, <c>false</c>.</value>
        public bool IsNms { get; set; }

        /// <summary>
        /// Gets the line channel.
        /// </summary>
        /// <value>The line channel.</value>
        public int LineChannel
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.JifShare:
                        // JifShare channels use their array ID as the line channel.
                        return this.ID;
                    case Unit.UnitTypes.Cdax:
                        // NMS check
                        if (this.IsNms == true)
                        {
                            return -1;
                        }
                        // Assigned check
                        else if (this.Assigned != true)
                        {
                            return -1;
                        }
                        else
                        {
                            // Five bits allow 0 to 31, and nothing here limits the range further.
                            return (int)(this.TsiValue & 0x1F); // 210649 Line Channel Number is normally 1-24, but includes 0 and 25-28.
                        }
                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Gets the mode.
        /// </summary>
        /// <value>The mode.</value>
        public PortChannelMode Mode
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.JifShare:
                        return PortChannelMode.JifPort;
                    case Unit.UnitTypes.Cdax:
                        // Order matters: NMS wins over PTM bits 11 to 12, which win over hairpin
                        // bits 8 to 9.
                        if (this.IsNms == true)
                        {
                            return PortChannelMode.Nms;
                        }
                        else if ((this.TsiValue & 0x1800) != 0x0000)
                        {
                            return PortChannelMode.Ptm;
                        }
                        else if ((this.TsiValue & 0x0300) == 0x0000)
                        {
                            return PortChannelMode.JifPort;
                        }
                        else
                        {
                            return PortChannelMode.HairPin;
                        }
                    default:
                        return PortChannelMode.Invalid;
                }
            }
        }

        /// <summary>
        /// Gets the port.
        /// </summary>
        /// <value>The port.</value>
        public int Port
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.JifShare:
                        return -1;
                    case Unit.UnitTypes.Cdax:
                        if (this.Mode == PortChannelMode.HairPin || this.Mode == PortChannelMode.Ptm)
                        {
                            // In hairpin and PTM modes, bits 5 to 7 hold the port number rather
                            // than a slot.
                            return (int)((this.TsiValue & 0x00E0) >> 5);
                        }
                        else
                        {
                            return 0;
                        }
                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Gets or sets a value indicating whether this instance is priority.
        /// </summary>
        /// <value><c>true</c> if this instance is priority; otherwise, <c>false</c>.</value>
        public bool Priority { get; set; }

        /// <summary>
        /// Gets the slot.
        /// </summary>
        /// <value>The slot.</value>
        public int Slot
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.JifShare:
                        // Ignore backup slots
                        if ((this.TsiValue & 0x0008) != 0x0000 && (this.TsiValue & 0x0007) != 0x7)
                        {
                            return (int)(this.TsiValue & 7);
                        }
                        else
                        {
                            return -1;
                        }
                    case Unit.UnitTypes.Cdax:
                        if (this.Mode != PortChannelMode.JifPort)
                        {
                            return -1;
                        }
                        else
                        {
                            // Bits 5 to 7 hold slot + 1, so 0 means no slot and 0x40 gives slot 1.
                            if ((this.TsiValue & 0x00E0) == 0x0000)
                            {
                                return -1; // 220857
                            }
                            else
                            {
                                return (int)((this.TsiValue & 0x00E0) >> 5) - 1;
                            }
                        }
                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Gets or sets the TSI value.
        /// </summary>
        /// <value>The TSI value.</value>
        public uint TsiValue { private get; set; }

        /// <summary>
        /// Gets the type of the unit when the channel is in PTM mode
        /// </summary>
        /// <value>The type of the unit.</value>
        public int UnitTypeIDs
        {
            get 
            {
                // if Ds0Value == 0 {not PTM mode: unconfigured PTM and timeslot mode has Ds0Value equal to 0} -> return 0
                // if 1st Nibble == 0 {tsm with an assigned type}-> return 2nd nibble (tsm's typeID)
                // if 2nd Nibble == 0 {ptm without an assigned type} -> return 1st nibble (ptm's typeID)
                // if 1st Nibble and 2nd Nibble != 0 {ptm with an assigned type} -> return both typeIDs

               int tsmID, ptmID;

                //11 bits: pick first and second nibbles, since the 9th bit is the trib speed
                tsmID = (int)((this.Ds0Value & 0x1F00) >> 8);
                // Each field keeps 5 bits. When both are set the packed value is returned; for
                // example 0x0305 gives 0x0305 and is not split into 3 and 5.
                ptmID = (int)(this.Ds0Value & 0x1F);
            
                //Not PTM mode
                if (tsmID == 0 && ptmID == 0)
                    return 0;

                //TSM mode only, no PTM assigned
                if (tsmID == 0)
                    return ptmID;

                //PTM mode only, no TSM assigned
                if (ptmID == 0)
                    return tsmID;

                //PTM on top of TSM mode
                return (int)(this.Ds0Value & 0x1F1F); // Ds0 value includes trib speed, just return the two nibbles
            }
        }

        /// <summary>
        /// Gets the PRBS mode.
        /// </summary>
        /// <value>The PRBS mode.</value>
        private ChannelPrbsMode PrbsMode
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.Cdax:
                        // Bit 14 of TsiValue selects PRBS; other parents are never PRBS.
                        if ((this.TsiValue & 0x4000) == 0x0000) // 212777 PRBS is removed from Cdax
                        {
                            return ChannelPrbsMode.NonPrbs;
                        }
                        else
                        {
                            return ChannelPrbsMode.Prbs;
                        }
                    default:
                        return ChannelPrbsMode.NonPrbs;
                }
            }
        }

        /// <summary>
        /// Gets the index into a channel array for the subpath associated with this channel
        /// </summary>
        /// <param name="unitType">Unit type</param>
        /// <param name="subpath">Subpath to analyse</param>
        /// <returns>Arg for 'channel' parameter</returns>
        /// <remark>Returns zero indexed, or -1 on error</remark>
        public static int GetChannelFromSubpath(Unit.UnitTypes unitType, Subpath subpath)
        {
            if (subpath == null)
            {
                return -1;
            }

            // DttRcv channels are numbered from 25, so channel 25 gives index 0; others are
            // one-based, so channel 1 gives 0. Values below the base come out negative.
            if (unitType == Unit.UnitTypes.DttRcv)
            {
                // DTTRCV on Jify (super card)
                // 212379: DTTRcv uses channels 25 to 52
                return subpath.Channel - 25;
            }
            else
            {
                // Cstr installed
                return subpath.Channel - 1;
            }
        }
    }
}
