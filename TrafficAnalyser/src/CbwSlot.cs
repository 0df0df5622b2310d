/*
 * Decodes one raw slot code, held in Value, into fields, using a bit layout chosen by the parent
 * unit type and option inherited from PathElement. ParentUnitType, ParentUnitOption and Value must
 * therefore be set before any property is read. Assigned gates Hairpinned, and Hairpinned in turn
 * decides which fields are meaningful: Port and Slot decode only hairpinned codes, while Sts1 and
 * Sts3 decode only assigned, unhairpinned ones. Unit types not handled below give false, -1 or
 * None.
 */
namespace TrafficAnalyser
{
    /// <summary>
    /// CBW Slot
    /// </summary>
    public class CbwSlot : PathElement
    {
        /// <summary>
        /// Slot types
        /// </summary>
        public enum SlotTypes
        {
            /// <summary>
            /// VT Slot type
            /// </summary>
            VT = 0,

            /// <summary>
            /// STS12c slot type
            /// </summary>
            STS12c = 1,

            /// <summary>
            /// STS3c slot type
            /// </summary>
            STS3c = 2,

            /// <summary>
            /// No slot type
            /// </summary>
            None = 3
        };

        /// <summary>
        /// Initializes a new instance of the <see cref="CbwSlot"/> class.
        /// </summary>
        public CbwSlot()
        {
            // 0xFF in the low byte is the unassigned marker, so a new slot reads as unassigned
            // until Value is set.
            this.Value = 0xFF;
            // Raw 0 falls into the None branch of SlotType, so an unset type also reads as None.
            this.SlotTypeValue = 0;
        }

        /// <summary>
        /// Gets a value indicating whether this <see cref="CbwSlot"/> is assigned.
        /// </summary>
        /// <value><c>true</c> if assigned; otherwise, <c>false</c>.</value>
        public bool Assigned
        {
            get
            {
                // Only the low byte takes part in the test, so bits above 0xFF never change the
                // result.
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.Oc3:
                        // On Oc3 units, only options above 3 carry assignments; options 0 to 3
                        // always read as unassigned.
                        if (this.ParentUnitOption > 3)
                        {
                            return (this.Value & 0xFF) != 0xFF;
                        }
                        else
                        {
                            return false;
                        }
                    case Unit.UnitTypes.Oc12:
                        // Both option branches of Oc12 apply the same 0xFF test.
                        if (this.ParentUnitOption > 3)
                        {
                            return (this.Value & 0xFF) != 0xFF;
                        }
                        else
                        {
                            return (this.Value & 0xFF) != 0xFF;
                        }
                    case Unit.UnitTypes.Oc48:
                        return (this.Value & 0xFF) != 0xFF;
                    default:
                        return false;
                }
            }
        }

        /// <summary>
        /// Gets a value indicating whether this <see cref="CbwSlot"/> is hairpinned.
        /// </summary>
        /// <value><c>true</c> if hairpinned; otherwise, <c>false</c>.</value>
        public bool Hairpinned
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.Oc3:
                        // Bit 0x80 marks a hairpin, but it counts only once the slot is assigned.
                        // On Oc3 units with option 3 or below, Assigned is false, so this also
                        // returns false.
                        return this.Assigned == false ? false : (this.Value & 0x80) == 0x80;
                    case Unit.UnitTypes.Oc12:
                        // Oc12 units with option 3 or below never report a hairpin. Their Sts1
                        // branch relies on this.
                        if (this.ParentUnitOption > 3)
                        {
                            return this.Assigned == false ? false : (this.Value & 0x80) == 0x80;
                        }
                        else
                        {
                            return false;
                        }
                    case Unit.UnitTypes.Oc48:
                        return this.Assigned == false ? false : (this.Value & 0x80) == 0x80;
                    default:
                        return false;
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
                    case Unit.UnitTypes.Oc3:
                        if (this.Hairpinned == true)
                        {
                            // Bits 2 and 3 hold the Oc3 port. For example, 0x86 is assigned and
                            // hairpinned, and (0x86 & 0x0C) >> 2 = 1, so the port is 1.
                            int tempPort = (this.Value & 0x0C) >> 2;

                            // Only ports 1 and 2 are accepted; a decoded 0 or 3 yields -1.
                            if (tempPort > 0 && tempPort < 3)
                            {
                                return tempPort;
                            }
                        }
                        return -1;
                    case Unit.UnitTypes.Oc12:
                        if (this.ParentUnitOption > 3)
                        {
                            // Hairpinned
                            if (this.Hairpinned == true)
                            {
                                // Bits 4 to 6 hold the port, giving 0 to 7. The check below
                                // rejects 7.
                                int tempPort = (this.Value & 0x70) >> 4;

                                if (tempPort < 7)
                                {
                                    return tempPort;
                                }
                            }
                            return -1;
                        }
                        else
                        {
                            return -1;
                        }
                    case Unit.UnitTypes.Oc48:
                        if (this.Hairpinned == true)
                        {
                            // The port uses the same field as on Oc12. For example, 0xA5 gives
                            // (0xA5 & 0x70) >> 4 = 2.
                            int tempPort = (this.Value & 0x70) >> 4;

                            if (tempPort < 7)
                            {
                                return tempPort;
                            }
                        }
                        return -1;

                    default:
                        return -1;
                }
            }
        }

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
                    case Unit.UnitTypes.Oc3:
                        // Hairpinned
                        if (this.Hairpinned == true)
                        {
                            // On Oc3 units, the two low bits hold the slot.
                            int tempSlot = this.Value & 0x03;

                            if (tempSlot < 4)
                            {
                                return tempSlot;
                            }
                        }
                        return -1;
                    case Unit.UnitTypes.Oc12:
                        if (this.ParentUnitOption > 3)
                        {
                            // Hairpinned
                            if (this.Hairpinned == true)
                            {
                                // The low nibble holds the slot, and only 0 to 5 pass the check.
                                int tempSlot = this.Value & 0x0F;

                                if (tempSlot < 6)
                                {
                                    return tempSlot;
                                }
                            }
                            return -1;
                        }
                        else
                        {
                            return -1;
                        }
                    case Unit.UnitTypes.Oc48:
                        if (this.Hairpinned == true)
                        {
                            // The low nibble holds the slot, and only 0 to 11 pass. For example,
                            // 0xA5 gives slot 5 on port 2.
                            int tempSlot = this.Value & 0x0F;

                            if (tempSlot < 12)
                            {
                                return tempSlot;
                            }
                        }
                        return -1;
                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Gets the type of the slot.
        /// </summary>
        /// <value>The type of the slot.</value>
        public SlotTypes SlotType
        {
            get
            {
                // Slot types are decoded for Oc48 parents only.
                if (this.ParentUnitType == Unit.UnitTypes.Oc48)
                {
                    // The raw codes do not match the enum's numbers (raw 1 is VT, whose enum value
                    // is 0), so the raw value must not be cast to SlotTypes.
                    switch (this.SlotTypeValue)
                    {
                        case 3: return SlotTypes.STS12c;
                        case 2: return SlotTypes.STS3c;
                        case 1: return SlotTypes.VT;
                        default: return SlotTypes.None;
                    }
                }
                return SlotTypes.None;
            }
        }

        /// <summary>
        /// Gets or sets the raw slot type value.
        /// </summary>
        /// <value>The raw slot type value.</value>
        public int SlotTypeValue { private get; set; }

        /// <summary>
        /// Gets the STS1.
        /// </summary>
        /// <value>The STS1.</value>
        public int Sts1
        {
            get
            {
                switch (this.ParentUnitType)
                {
                    case Unit.UnitTypes.Oc3:
                        // Unhairpinned
                        if (this.Assigned == true && this.Hairpinned == false)
                        {
                            // The two low bits hold the STS-1; a value of 3 yields -1.
                            int tempSts1 = this.Value & 0x03;

                            if (tempSts1 < 3)
                            {
                                return tempSts1;
                            }
                        }
                        return -1;
                    case Unit.UnitTypes.Oc12:
                        if (this.ParentUnitOption > 3)
                        {
                            // Unhairpinned
                            if (this.Assigned == true && this.Hairpinned == false)
                            {
                                // The low nibble holds the STS-1, and 12 to 15 yield -1.
                                int tempSts1 = this.Value & 0x0F;

                                if (tempSts1 < 12)
                                {
                                    return tempSts1;
                                }
                            }
                            return -1;
                        }
                        else
                        {
                            // Below option 4, an assigned Oc12 slot returns its whole Value as the
                            // STS-1, with no masking or range check. Hairpinned is always false
                            // for these options, so there is no hairpin case to exclude here.
                            return this.Assigned == false ? -1 : this.Value;
                        }
                    case Unit.UnitTypes.Oc48:
                        // Unhairpinned
                        if (this.Assigned == true && this.Hairpinned == false)
                        {
                            // Bits 4 and 5 hold the STS-1; a value of 3 yields -1.
                            int tempSts1 = (this.Value & 0x30) >> 4;

                            if (tempSts1 < 3)
                            {
                                return tempSts1;
                            }
                        }
                        return -1;
                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Gets the STS3.
        /// </summary>
        /// <value>The STS3.</value>
        public int Sts3
        {
            get
            {
                if (this.ParentUnitType == Unit.UnitTypes.Oc48)
                {
                    // Unhairpinned
                    if (this.Assigned == true && this.Hairpinned == false)
                    {
                        // The STS-3 index is assembled from three fields: bit 0 weighs 4, bit 3
                        // weighs 8, and bits 1 and 2 add 0 to 3. For example, 0x0B gives 4 + 8 + 1
                        // = 13, and its STS-1 field, (0x0B & 0x30) >> 4, is 0.
                        int tempSts3 = (this.Value & 0x01) * 4;

                        tempSts3 += ((this.Value & 0x08) >> 3) * 8;
                        tempSts3 += (this.Value & 0x06) >> 1;
                        if (tempSts3 < 16)
                        {
                            return tempSts3;
                        }
                    }
                }
                // Reached for non-Oc48 parents, unassigned slots, hairpinned slots and
                // out-of-range results.
                return -1;
            }
        }

        /// <summary>
        /// Gets or sets the value.
        /// </summary>
        /// <value>The value.</value>
        public int Value { private get; set; }
    }
}
