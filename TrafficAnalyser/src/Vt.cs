/*
 * Decodes a VT's packed integers according to the parent unit's type and option. Value holds an
 * assigned pattern, a hairpin bit, a port or STS-1/STS-3 field and a VT index, laid out
 * differently for OC-3, OC-12 and OC-48; JifPortValue separately holds a JIF port and slot.
 * Assigned gates Hairpinned, Sts3, Vt and most Sts1 cases, and Hairpinned decides whether the same
 * bits are read as Port or as Sts1. JifPortVtAssigned gates JifPort and JifSlot. Each decoder
 * returns -1 when the type does not apply, the VT is unassigned or the field is out of range, so
 * callers must test for -1.
 */
namespace TrafficAnalyser
{
    public class VT : PathElement
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="VT"/> class.
        /// </summary>
        public VT()
        {
            // Both start at -1 with every bit set: JifPortVtAssigned checks -1 directly, and Value
            // -1 reads as unassigned for OC-12, OC-48 and OC-3 with option above 3. OC-1 and OC-3
            // with option 3 or less still report Assigned as true.
            Value = -1;
            UnitTypeID = 0;
            JifPortValue = -1;
            IsDrop = false;
        }

		/// <summary>
		/// Gets a flag set to false if the VT is unassigned.
		/// </summary>
        public bool Assigned
        {
            get
            {
                // OC-1 and OC-3 with option 3 or less count as always assigned. Newer OC-3 is
                // unassigned when the low byte is 0xFF. OC-12 and OC-48 are unassigned when bits
                // 0-6 and 8-14 are all set: Value 0x7F7F or -1 gives false, while 0x0105 gives
                // true. Any other parent type gives false.
                switch (ParentUnitType)
                {
                    case Unit.UnitTypes.Oc1:
                        return true;

                    case Unit.UnitTypes.Oc3:
                        if (ParentUnitOption > 3)
                        {
                            return (Value & 0xFF) == 0xFF ? false : true;
                        }
                        return true;

                    case Unit.UnitTypes.Oc12:
                        return (Value & 0x7F7F) == 0x7F7F ? false : true;

                    case Unit.UnitTypes.Oc48:
                        return (Value & 0x7F7F) == 0x7F7F ? false : true;

                    default:
						return false;
                }
            }
        }



        /// <summary>
        /// Gets a flag set to true if the VT is hairpinned.
        /// </summary>
        public bool Hairpinned
        {
            get
            {
                // The hairpin flag is bit 7 on newer OC-3 and bit 14 on OC-12 and OC-48. Requiring
                // Assigned matters here because the OC-12/OC-48 unassigned pattern 0x7F7F includes
                // bit 14 and would otherwise read as hairpinned.
                switch (ParentUnitType)
                {
                    case Unit.UnitTypes.Oc3:
                        if (ParentUnitOption > 3)
                        {
                            return Assigned && ((Value & (uint)0x80) == (uint)0x80);
                        }
                        return false;

                    case Unit.UnitTypes.Oc12:
                        return Assigned && ((Value & (uint)0x4000) == (uint)0x4000);

                    case Unit.UnitTypes.Oc48:
                        return Assigned && ((Value & (uint)0x4000) == (uint)0x4000);

                    default:
                        return false;
                }
            }
        }

        public bool IsDrop { get; set; }


        /// <summary>
        /// Gets the bits in the value that relates to the JIF Port index.
        /// </summary>
        public int JifPort
        {
            get
            {
                // For the optic types the port is bits 3-4 (mask 0x18), giving 0-3. For SPE JIF it
                // is bits 3-5 (mask 0x38), and the results 4-7 map to -1. Example: JifPortValue 26
                // (0x1A) gives (26 & 0x18) >> 3 = 3, and JifSlot gives 26 & 7 = 2.
                if (JifPortVtAssigned)
                {
                    switch (ParentUnitType)
                    {
                        case Unit.UnitTypes.Oc1:
                            var oc1Port = (JifPortValue & 0x18) >> 3;
                            if (oc1Port < 4)
                                return oc1Port;
                            else
                                return -1;

                        case Unit.UnitTypes.Oc3:
                            if (ParentUnitOption > 3)
                            {
                                var oc3Port = (JifPortValue & 0x18) >> 3;
                                if (oc3Port < 4)
                                    return oc3Port;
                                else
                                    return -1;
                            }
                            else
                            {
                                var oc3Port = (JifPortValue & 0x18) >> 3;
                                if (oc3Port < 4)
                                    return oc3Port;
                                else
                                    return -1;
                            }


                        case Unit.UnitTypes.Oc12:
                            if (ParentUnitOption > 3)
                            {
                                var oc12Port = (JifPortValue & 0x18) >> 3;
                                if (oc12Port < 4)
                                    return oc12Port;
                                else
                                    return -1;
                            }
                            else
                            {
                                var oc12Port = (JifPortValue & 0x18) >> 3;
                                if (oc12Port < 4)
                                    return oc12Port;
                                else
                                    return -1;
                            }


                        case Unit.UnitTypes.Oc48:
                            var oc48Port = (JifPortValue & 0x18) >> 3;
                            if (oc48Port < 4)
                                return oc48Port;
                            else
                                return -1;

                        case Unit.UnitTypes.SpeJif:
                        case Unit.UnitTypes.SpeJifTug3:
                            var speJifPort = (JifPortValue & 0x38) >> 3;
                            if (speJifPort < 4)
                                return speJifPort;
                            else
                                return -1;

                        default:
                            return -1;
                    }
                }

                return -1;
            }
        }

        /// <summary>
        /// Gets or sets the JifPort value
        /// </summary>
        public int JifPortValue { get; set; }

        /// <summary>
        /// Gets a value indicating whether [JifPort VT assigned].
        /// </summary>
        public bool JifPortVtAssigned
        {
            get
            {
                // -1 means never set. Otherwise 7 is the unassigned code for OC-1, OC-12, OC-48
                // and OC-3 with option 3 or less, and 0x1F is the code for newer OC-3. SPE JIF
                // tests only the low three bits, so any value ending in 7 there reads as
                // unassigned.
                if (JifPortValue == -1)
                    return false;
                switch (ParentUnitType)
                {
                    case Unit.UnitTypes.Oc1:
                        return JifPortValue == 7 ? false : true;

                    case Unit.UnitTypes.Oc3:
                        if (ParentUnitOption > 3)
                        {
                            return JifPortValue == 0x1F ? false : true;
                        }
                        return JifPortValue == 7 ? false : true;


                    case Unit.UnitTypes.Oc12:
                        return JifPortValue == 7 ? false : true;

                    case Unit.UnitTypes.Oc48:
                        return JifPortValue == 7 ? false : true;

                    case Unit.UnitTypes.SpeJif:
                    case Unit.UnitTypes.SpeJifTug3:
                        return (JifPortValue & 0x7) == 7 ? false : true;


                    default:
                        return false;
                }
            }
        }

        /// <summary>
        /// Gets the bits in the value that relates to the JIF Port VT index.
        /// </summary>
        public int JifSlot
        {
            get
            {
                // The slot is the low three bits for every supported type; 7 maps to -1, so valid
                // slots are 0-6.
                if (JifPortVtAssigned)
                {
                    switch (ParentUnitType)
                    {
                        case Unit.UnitTypes.Oc1:
                            var oc1Port = (JifPortValue & 0x7);
                            if (oc1Port < 7)
                                return oc1Port;
                            else
                                return -1;

                        case Unit.UnitTypes.Oc3:
                            if (ParentUnitOption > 3)
                            {
                                var oc3Port = (JifPortValue & 0x7);
                                if (oc3Port < 7)
                                    return oc3Port;
                                else
                                    return -1;
                            }
                            else
                            {
                                var oc3Port = (JifPortValue & 0x7);
                                if (oc3Port < 7)
                                    return oc3Port;
                                else
                                    return -1;
                            }

                        case Unit.UnitTypes.Oc12:
                            if (ParentUnitOption > 3)
                            {
                                var oc12Port = (JifPortValue & 0x7);
                                if (oc12Port < 7)
                                    return oc12Port;
                                else
                                    return -1;
                            }
                            else
                            {
                                var oc12Port = (JifPortValue & 0x7);
                                if (oc12Port < 7)
                                    return oc12Port;
                                else
                                    return -1;
                            }

                        case Unit.UnitTypes.Oc48:
                            var oc48Port = (JifPortValue & 0x7);
                            if (oc48Port < 7)
                                return oc48Port;
                            else
                                return -1;

                        case Unit.UnitTypes.SpeJif:
                        case Unit.UnitTypes.SpeJifTug3:
                            var speJifPort = (JifPortValue & 0x7);
                            if (speJifPort < 7)
                                return speJifPort;
                            else
                                return -1;

                        default:
                            return -1;
                    }
                }

                return -1;
            }
        }

        /// <summary>
        /// Gets the port.
        /// </summary>
        public int Port
        {
            get
            {
                // Port is read only from hairpinned VTs. Newer OC-3 uses bits 5-6 (0-2), OC-12
                // uses bits 8-13 and OC-48 uses bits 8-11, both limited to 0-6. Example on OC-12:
                // Value 0x4305 is assigned and has bit 14 set, so Port = (0x4305 & 0x3F00) >> 8 =
                // 3.
                switch (ParentUnitType)
                {
                    case Unit.UnitTypes.Oc3:
                        if (ParentUnitOption > 3 && Hairpinned)
                        {
                            int subPort = (Value & 96) >> 5;
                            if (subPort >= 0 && subPort < 3)
                                return subPort;
                            else
                                return -1;
                        }
                        return -1;

                    case Unit.UnitTypes.Oc12:
                        if (Hairpinned)
                        {
                            int subPort = (Value & 16128) >> 8;
                            if (subPort < 7)
                                return subPort;
                            else
                                return -1;
                        }
                        return -1;

                    case Unit.UnitTypes.Oc48:
                        if (Hairpinned)
                        {
                            int subPort = (Value & 3840) >> 8;
                            if (subPort < 7)
                                return subPort;
                            else
                                return -1;
                        }
                        return -1;

                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Gets or sets the status.
        /// </summary>
        public string Status { get; set; }

        /// <summary>
        /// Extracts the sts1 from the VT value based on the ParentUnit type.
        /// </summary>
        public int Sts1
        {
            get
            {
                // Sts1 reads the bits Port reads, but only when the VT is not hairpinned. OC-1 is
                // always STS-1 0.
                switch (ParentUnitType)
                {
                    case Unit.UnitTypes.Oc1:
                        return 0;

                    // Both OC-3 branches decode bits 5-6 and accept only 0-2.
                    case Unit.UnitTypes.Oc3:
                        if (ParentUnitOption > 3)
                        {
                            if (Assigned && !Hairpinned)
                            {
                                int subPort = (Value & 96) >> 5;
                                if (subPort >= 0 && subPort < 3)
                                    return subPort;
                            }
                        }
                        else if (Assigned && !Hairpinned)
                        {
                            int subPort = (Value & 96) >> 5;
                            if (subPort >= 0 && subPort < 3)
                                return subPort;
                        }
                        return -1;

                    // OC-12 does not test Assigned here. The out-of-range check still rejects the
                    // unassigned pattern: 0x7F7F gives (0x7F7F & 0x3F00) >> 8 = 63, and 63 is not
                    // below 12, so the result is -1.
                    case Unit.UnitTypes.Oc12:
                        if (!Hairpinned)
                        {
                            int sts1 = (Value & 16128) >> 8;
                            if (sts1 < 12)
                                return sts1;
                        }
                        return -1;

                    // On OC-48 the STS-1 within its STS-3 is bits 10-11, limited to 0-2, and Sts3
                    // supplies bits 8-9. Example: Value 0x0605 gives Sts3 = 2 and Sts1 = 1, which
                    // Sts1.Sts1FromCbwVt combines as 2 * 3 + 1 = 7.
                    case Unit.UnitTypes.Oc48:
                        if (Assigned && !Hairpinned)
                        {
                            int sts1 = (Value & 3072) >> 10;
                            if (sts1 < 3)
                                return sts1;
                        }
                        return -1;

                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Extracts the sts3 from the VT value based on the ParentUnit type.
        /// </summary>
        public int Sts3
        {
            get
            {
                switch (ParentUnitType)
                {
                    // Only OC-48 carries an STS-3 field, in bits 8-9 (0-3); the same bits form
                    // part of the OC-48 hairpin Port field.
                    case Unit.UnitTypes.Oc48:
                        if (Assigned && !Hairpinned)
                        {
                            int sts3 = (Value & 768) >> 8;
                            if (sts3 < 4)
                                return sts3;
                        }
                        return -1;

                    default:
                        return -1;
                }
            }
        }

        /// <summary>
        /// Gets or sets the type of the unit.
        /// </summary>
        public int UnitTypeID { get; set; }

        /// <summary>
        /// Gets or sets the value.
        /// </summary>
        public int Value { get; set; }

        /// <summary>
        /// Gets the subport.
        /// </summary>
        public int Vt
        {
            get
            {
                // OC-1 returns the element's ID. The other types keep a one-based index in the low
                // five bits: 1-28 return 0-27, and 0 or 29-31 give -1. For example, Value 0x0605
                // gives 5 - 1 = 4.
                switch (ParentUnitType)
                {
                    case Unit.UnitTypes.Oc1:
                        return ID;

                    case Unit.UnitTypes.Oc3:
                        if (ParentUnitOption > 3)
                        {
                            if (Assigned)
                            {
                                int subPort = (Value & 31);
                                if (subPort > 0 && subPort < 29)
                                    return subPort - 1;
                            }
                        }
                        else
                        {
                            // Unlike the other cases, OC-3 with option 3 or less decodes the index
                            // without testing Assigned.
                            int subPort = (Value & 31);
                            if (subPort > 0 && subPort < 29)
                                return subPort - 1;
                        }
                        return -1;

                    case Unit.UnitTypes.Oc12:
                        if (Assigned)
                        {
                            int subPort = (Value & 31);
                            if (subPort > 0 && subPort < 29)
                                return subPort - 1;
                        }
                        return -1;

                    case Unit.UnitTypes.Oc48:
                        if (Assigned)
                        {
                            int subPort = (Value & 31);
                            if (subPort > 0 && subPort < 29)
                                return subPort - 1;
                        }
                        return -1;
                        
                    default:
                        return -1;
                }
            }
        }
    }
}
