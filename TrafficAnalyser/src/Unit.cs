/*
 * Describes one unit by its ID, numeric type ID, side, location, option, serial number, alias and
 * subpaths, and provides static tables that translate between numeric type IDs, the UnitTypes
 * enum, display labels and UnitLevels. Each static lookup that takes an Int32 type ID first passes
 * it through UnitTypeByUnitTypeID, either directly or through another helper. It then switches on
 * the resulting member, and unknown IDs come out as Invalid or None. UnitTypeIDByUnitType and
 * UnitTypeNameByUnitType work in the other direction. GetUnitLevel and GetUnitType apply the same
 * tables to the unit's own TypeID.
 */
using System;
using System.Collections.Generic;

namespace TrafficAnalyser
{
    public class Unit
    {
        /// <summary>
        /// UnitLevelByUnitType maps types only onto Service, Sync, Optic, Spe, SpeJif, Jif, Video,
        /// Channel or None; it never yields All, ETH, VT or Physical.
        /// </summary>
        public enum UnitLevels { All = 0, Service, Sync, Optic, Spe, SpeJif, Jif, Video, Channel, ETH, VT, Physical, None }
        /// <summary>
        /// Enum ordinals are not the device type IDs: Data56 is 0 here but maps to ID 1. Convert
        /// with UnitTypeByUnitTypeID and UnitTypeIDByUnitType rather than casting. Invalid is the
        /// value the type lookups return for an unknown ID or for a type outside the requested
        /// category.
        /// </summary>
        public enum UnitTypes
        {
            Data56,
            DttXmt,
            DttRcv,
            DttXmtRcv,
            CIO,
            VF4W,
            CDR,
            FXO,
            VF2W,
            DataLS,
            FXS,
            HsData,
            AtuXmt,
            AtuRcv,
            AtuXmtRcv,
            Orderwire,
            Oc1,
            Jif,
            JifTie,
            Ether,
            Sync,
            Service,
            JifDs1,
            Ptm,
            Nx64,
            G703,
            Ocudp,
            Oc3,
            Partyline,
            JifE1,
            JifShare,
            Fdm,
            Video,
            Cdax,
            Ether1000,
            Stm1,
            Tug3,
            Tie,
            E1,
            ExtSync,
            QuadDs1,
            Ether10,
            Ipsu,
            Oc12,
            Stm4,
            Oc48,
            Stm16,
            SpeJif,
            Ds3,
            Vm40x,
            Vm10,
            Vm40,
            Ether100,
            SpeJifTug3,
            // Types of the newer table the loader (013) names; no type ID for them exists in the
            // repository, so UnitTypeByUnitTypeID never returns them.
            OC1_JIF, OC3_JIF, OC3_FE, JVT, JVT_JIF, JSCC_XPORT, McmJvt, CdaxJvt, JIF1560Ether, JIF1560Ether_LED,
            EtherJvtJif, EtherMrjJvtJif, EthernetController, EthernetAdaptor1In2, ETHMGMT, COPPERGATE4, Mux4x4,
            VMapper4x4, VMapper8x8, VMapper16x8, VMapperDual, VMicroMapTwoEast, PMAHost, MFS1Plus1, MFS2,
            MFS3BandCodec, MFS4WireAudioD4, MFS4WireAudioTd2Ameo, MFS6AuxiliaryChannel, MFSAuxiliaryChannel,
            MFSDataChannel, MFSDropAndInsert1To2, MFSDropAndInsert1To4, MFSDropAndInsert3To4, MFSDropAndInsert5To6,
            MFSDropAndInsert5To8, MFSDropAndInsert7To8, MFSDropAndInsert9To10, MFSDropAndInsert9To12,
            MFSDropAndInsert11To12, MFSDropAndInsert13To14, MFSDropAndInsert13To16, MFSDropAndInsert15To16,
            MFSMultiDropAudio, MFSOrderWire, MFSOrderWireA, MFSOrderWireAB,
            Invalid
        }

        /// <summary>
        /// Numeric fields start at zero and Alias starts empty. Subpath is a new instance and
        /// AlternativeSubpaths an empty list, so neither needs a null check unless a caller
        /// replaces it through the public setters.
        /// </summary>
        public Unit(UInt64 id)
        {
            ID = id;
            // TypeID 0 is not in the ID table, so until it is set, GetUnitLevel returns None and
            // GetUnitType returns Invalid.
            TypeID = 0;
            Side = 0;
            LocationRack = 0;
            LocationShelf = 0;
            LocationSlot = 0;
            Option = 0;
            SerialNumber = 0;
            Alias = String.Empty;
            Subpath = new Subpath();
            AlternativeSubpaths = new List<Subpath>();
        }

        public String Alias { get; set; }
        public List<Subpath> AlternativeSubpaths { get; set; }
        /// <summary>
        /// The base unit reports no physical ports; derived classes can override this together with
        /// GetPhysicalPorts.
        /// </summary>
        public virtual Boolean HasPhysicalPorts { get { return false; } }
        /// <summary>
        /// ID can only be assigned inside Unit, and here only the constructor does so.
        /// </summary>
        public UInt64 ID { get; private set; }
        /// <summary>
        /// The location fields have private getters, so code outside Unit can set them but cannot
        /// read them back.
        /// </summary>
        public Byte LocationRack { private get; set; }
        public Byte LocationShelf { private get; set; }
        public Byte LocationSlot { private get; set; }
        public Byte Option { get; set; }
        /// <summary>
        /// A packed value that UnitSerialNumToString splits into week, year and id fields.
        /// </summary>
        public UInt64 SerialNumber { get; set; }
        public Byte Side { get; set; }
        public Subpath Subpath { get; set; }
        /// <summary>
        /// Holds the raw numeric type ID, not a UnitTypes ordinal; pass it through
        /// UnitTypeByUnitTypeID to get the member.
        /// </summary>
        public Int32 TypeID { get; set; }

        /// <summary>
        /// Returns true only for the channel-level types; this case list matches the Channel group
        /// in UnitLevelByUnitType, so the two must be edited together. For example, ID 8 maps to
        /// VF4W and returns true, while ID 20 maps to Oc1 and returns false, and an unknown ID maps
        /// to Invalid and returns false.
        /// </summary>
        public static bool IsChannelUnitType(Int32 typeID)
        {
            UnitTypes type = UnitTypeByUnitTypeID(typeID);

            switch(type)
            {
                case UnitTypes.Data56:
                case UnitTypes.DttXmt:
                case UnitTypes.DttRcv:
                case UnitTypes.DttXmtRcv:
                case UnitTypes.CIO:
                case UnitTypes.VF4W:
                case UnitTypes.CDR:
                case UnitTypes.FXO:
                case UnitTypes.VF2W:
                case UnitTypes.DataLS:
                case UnitTypes.FXS:
                case UnitTypes.HsData:
                case UnitTypes.AtuXmt:
                case UnitTypes.AtuRcv:
                case UnitTypes.AtuXmtRcv:
                case UnitTypes.Orderwire:
                case UnitTypes.Ptm:
                case UnitTypes.Nx64:
                case UnitTypes.G703:
                case UnitTypes.Ocudp:
                case UnitTypes.Partyline:
                    return true;

                default:
                    return false;
            }
        }

        /// <summary>
        /// Unlike JifTypeByTypeID, the category has no default here, so callers must name it. For
        /// example, ID 23 (Ether) is true for All and Ether but false for JvtPortsOnly and DS0.
        /// </summary>
        public static bool IsJifUnitType(Int32 typeID, JifUnit.JifUnitCategories jifUnitType)
        {
            return JifTypeByTypeID(typeID, jifUnitType) != Unit.UnitTypes.Invalid;
        }

        /// <summary>
        /// True for the seven Optic-level types listed in OpticTypeByTypeID, such as ID 42 (Stm1);
        /// any other ID, including an unknown one, is false.
        /// </summary>
        public static bool IsOpticUnitType(Int32 typeID)
        {
            return OpticTypeByTypeID(typeID) != Unit.UnitTypes.Invalid;
        }

        /// <summary>
        /// Converts the ID to a type once, then checks it against the chosen category's allow-list
        /// and returns either the type itself or Invalid. The default All category accepts exactly
        /// the Jif group in UnitLevelByUnitType, so a new JIF-level type must be added in both
        /// places.
        /// </summary>
        public static UnitTypes JifTypeByTypeID(Int32 typeID, JifUnit.JifUnitCategories jifUnitCategory = JifUnit.JifUnitCategories.All)
        {
            UnitTypes unitType = UnitTypeByUnitTypeID(typeID);

            switch(jifUnitCategory)
            {
                // All accepts every JIF-level type, including the Ethernet types and Vm10.
                case JifUnit.JifUnitCategories.All:
                    switch(unitType)
                    {
                        case UnitTypes.Jif:
                        case UnitTypes.JifTie:
                        case UnitTypes.Ether:
                        case UnitTypes.JifDs1:
                        case UnitTypes.JifE1:
                        case UnitTypes.JifShare:
                        case UnitTypes.Fdm:
                        case UnitTypes.Cdax:
                        case UnitTypes.Tie:
                        case UnitTypes.E1:
                        case UnitTypes.QuadDs1:
                        case UnitTypes.Ether10:
                        case UnitTypes.Vm10:
                            return unitType;

                        default:
                            return Unit.UnitTypes.Invalid;
                    }

                // DS0 accepts only Cdax and JifShare, so ID 40 or 35 passes and every other ID
                // gives Invalid.
                case JifUnit.JifUnitCategories.DS0:
                    switch(unitType)
                    {
                        case UnitTypes.Cdax:
                        case UnitTypes.JifShare:
                            return unitType;

                        default:
                            return Unit.UnitTypes.Invalid;
                    }

                // Ether accepts Ether and Ether10, labelled JIF-ETHER and ETHER-10; Ether100 and
                // Ether1000 are SPE-level and are rejected.
                case JifUnit.JifUnitCategories.Ether:
                    switch(unitType)
                    {
                        case UnitTypes.Ether:
                        case UnitTypes.Ether10:
                            return unitType;

                        default:
                            return Unit.UnitTypes.Invalid;
                    }

                // JvtPortsOnly is the All list minus Ether, Ether10 and Vm10, so the Ethernet
                // types and the VMAPPER-10 type give Invalid here.
                case JifUnit.JifUnitCategories.JvtPortsOnly:
                    switch(unitType)
                    {
                        case UnitTypes.Jif:
                        case UnitTypes.JifTie:
                        case UnitTypes.JifDs1:
                        case UnitTypes.JifE1:
                        case UnitTypes.JifShare:
                        case UnitTypes.Fdm:
                        case UnitTypes.Cdax:
                        case UnitTypes.Tie:
                        case UnitTypes.E1:
                        case UnitTypes.QuadDs1:
                            return unitType;

                        default:
                            return Unit.UnitTypes.Invalid;
                    }

                case JifUnit.JifUnitCategories.Jvt:
                    switch (unitType)
                    {
                        case UnitTypes.JVT:
                        case UnitTypes.JVT_JIF:
                        case UnitTypes.JSCC_XPORT:
                        case UnitTypes.McmJvt:
                        case UnitTypes.CdaxJvt:
                            return unitType;

                        default:
                            return Unit.UnitTypes.Invalid;
                    }

                // Video accepts only Vm10, the one JIF-level type labelled VMAPPER; Vm40 and Vm40x
                // are SPE-level and give Invalid.
                case JifUnit.JifUnitCategories.Video:
                    switch (unitType)
                    {
                        case UnitTypes.Vm10:
                            return unitType;

                        default:
                            return Unit.UnitTypes.Invalid;
                    }

                // A category without its own case gives Invalid, so a new JifUnitCategories member
                // matches nothing until it gets a branch here.
                default:
                    return Unit.UnitTypes.Invalid;
            }
        }

        /// <summary>
        /// The accepted list equals the Optic group in UnitLevelByUnitType, so an added optical
        /// type needs a case in both switches.
        /// </summary>
        public static UnitTypes OpticTypeByTypeID(Int32 typeID)
        {
            UnitTypes unitType = UnitTypeByUnitTypeID(typeID);

            switch(unitType)
            {
                case UnitTypes.Oc1:
                case UnitTypes.Oc3:
                case UnitTypes.Stm1:
                case UnitTypes.Oc12:
                case UnitTypes.Stm4:
                case UnitTypes.Oc48:
                case UnitTypes.Stm16:
                    return unitType;

                default:
                    return Unit.UnitTypes.Invalid;
            }
        }

        /// <summary>
        /// At the Spe, Video and Channel levels the result is "-" whatever the side; every other
        /// level, including the default All, prints the side in long or short form. For example,
        /// (Sides.Both, false) gives "L/R" and (Sides.Left, true, UnitLevels.Channel) gives "-". A
        /// Sides value without a case yields an empty string.
        /// </summary>
        public static string SideAsString(Sides side, bool longMsg, UnitLevels unitLevel = UnitLevels.All)
        {
            switch(unitLevel)
            {
                case UnitLevels.Spe:
                case UnitLevels.Video:
                case UnitLevels.Channel:
                    return "-";

                default:
                    switch(side)
                    {
                        case Sides.Right:
                            return longMsg ? "Right" : "R";

                        case Sides.Left:
                            return longMsg ? "Left" : "L";

                        case Sides.Both:
                            return longMsg ? "Left/Right" : "L/R";

                        default:
                            return String.Empty;
                    }
            }
        }
        /// <summary>
        /// Accepts only the Spe-level group: Ether1000, Ds3, Vm40x, Vm40 and Ether100. SpeJif and
        /// SpeJifTug3 are SpeJif-level and give Invalid here, so the list must stay in step with
        /// the Spe group in UnitLevelByUnitType.
        /// </summary>
        public static UnitTypes SpeTypeByTypeID(Int32 typeID)
        {
            UnitTypes unitType = UnitTypeByUnitTypeID(typeID);

            switch(unitType)
            {
                case UnitTypes.Ether1000:
                case UnitTypes.Ds3:
                case UnitTypes.Vm40x:
                case UnitTypes.Vm40:
                case UnitTypes.Ether100:
                    return unitType;

                default:
                    return Unit.UnitTypes.Invalid;
            }
        }
        /// <summary>
        /// Sorts each known type into one level; Invalid and any member without a case fall to
        /// None. The optic, SPE, JIF and channel groups duplicate the lists in OpticTypeByTypeID,
        /// SpeTypeByTypeID, JifTypeByTypeID (All) and IsChannelUnitType. For example, Tug3 gives
        /// SpeJif, Ipsu gives Service, and JVT gives None.
        /// </summary>
        public static UnitLevels UnitLevelByUnitType(UnitTypes unitType)
        {
            try
            {
                switch(unitType)
                {
                    case Unit.UnitTypes.Service:
                    case Unit.UnitTypes.Ipsu:
                        return Unit.UnitLevels.Service;

                    case Unit.UnitTypes.Sync:
                    case Unit.UnitTypes.ExtSync:
                        return Unit.UnitLevels.Sync;

                    case Unit.UnitTypes.Oc1:
                    case Unit.UnitTypes.Oc3:
                    case Unit.UnitTypes.Stm1:
                    case Unit.UnitTypes.Oc12:
                    case Unit.UnitTypes.Stm4:
                    case Unit.UnitTypes.Oc48:
                    case Unit.UnitTypes.Stm16:
                        return Unit.UnitLevels.Optic;

                    case Unit.UnitTypes.Ether1000:
                    case Unit.UnitTypes.Ds3:
                    case Unit.UnitTypes.Vm40x:
                    case Unit.UnitTypes.Vm40:
                    case Unit.UnitTypes.Ether100:
                        return Unit.UnitLevels.Spe;

                    case Unit.UnitTypes.Tug3:
                    case Unit.UnitTypes.SpeJif:
                    case Unit.UnitTypes.SpeJifTug3:
                        return Unit.UnitLevels.SpeJif;

                    case Unit.UnitTypes.Jif:
                    case Unit.UnitTypes.JifTie:
                    case Unit.UnitTypes.Ether:
                    case Unit.UnitTypes.JifDs1:
                    case Unit.UnitTypes.JifE1:
                    case Unit.UnitTypes.JifShare:
                    case Unit.UnitTypes.Fdm:
                    case Unit.UnitTypes.Cdax:
                    case Unit.UnitTypes.Tie:
                    case Unit.UnitTypes.E1:
                    case Unit.UnitTypes.QuadDs1:
                    case Unit.UnitTypes.Ether10:
                    case Unit.UnitTypes.Vm10:
                        return Unit.UnitLevels.Jif;

                    case Unit.UnitTypes.Video:
                        return Unit.UnitLevels.Video;

                    case Unit.UnitTypes.Data56:
                    case Unit.UnitTypes.DttXmt:
                    case Unit.UnitTypes.DttRcv:
                    case Unit.UnitTypes.DttXmtRcv:
                    case Unit.UnitTypes.CIO:
                    case Unit.UnitTypes.VF4W:
                    case Unit.UnitTypes.CDR:
                    case Unit.UnitTypes.FXO:
                    case Unit.UnitTypes.VF2W:
                    case Unit.UnitTypes.DataLS:
                    case Unit.UnitTypes.FXS:
                    case Unit.UnitTypes.HsData:
                    case Unit.UnitTypes.AtuXmt:
                    case Unit.UnitTypes.AtuRcv:
                    case Unit.UnitTypes.AtuXmtRcv:
                    case Unit.UnitTypes.Orderwire:
                    case Unit.UnitTypes.Ptm:
                    case Unit.UnitTypes.Nx64:
                    case Unit.UnitTypes.G703:
                    case Unit.UnitTypes.Ocudp:
                    case Unit.UnitTypes.Partyline:
                        return Unit.UnitLevels.Channel;

                    default:
                        return Unit.UnitLevels.None;
                }
            }
            catch
            {
                return Unit.UnitLevels.None;
            }
        }

        /// <summary>
        /// Chains the two tables, so an unknown ID gives Invalid and then None, while ID 43 gives
        /// Tug3 and then SpeJif.
        /// </summary>
        public static UnitLevels UnitLevelByUnitTypeID(Int32 unitTypeID)
        {
            Unit.UnitTypes type = Unit.UnitTypeByUnitTypeID(unitTypeID);

            return UnitLevelByUnitType(type);
        }
        /// <summary>
        /// Bits 20–23 hold week (0–15), bits 13–19 year (0–127) and bits 0–12 id (0–8191); bits
        /// above 23 are ignored. Worked example: 0x51C007 yields week 5, year 14 and id 7, giving
        /// "05-14-07".
        /// </summary>
        public static string UnitSerialNumToString(UInt64 serialNumber)
        {
            UInt64 week = (serialNumber >> 20) & 0x0f;
            UInt64 year = (serialNumber >> 13) & 0x7f;
            UInt64 id = (serialNumber & 0x1fff);

            // A zero week prints "XX" rather than "00"; year and id have no such rule, so a zero
            // year prints "00".
            string retVal = week != 0 ? week.ToString().PadLeft(2, '0') : "XX";
            retVal += "-";
            retVal += year.ToString().PadLeft(2, '0');
            retVal += "-";
            // PadLeft only sets a minimum width of two, so id values from 100 to 8191 print in
            // full (id 1234 ends the string with "-1234") and the result's length varies.
            retVal += id.ToString().PadLeft(2, '0');

            return retVal;
        }
        /// <summary>
        /// Maps a raw numeric type ID to its enum member; IDs outside the table, such as 0, 2, 5,
        /// anything from 59 to 143, or a negative value, return Invalid. The cases must mirror
        /// UnitTypeIDByUnitType so that ID to type to ID round-trips.
        /// </summary>
        public static UnitTypes UnitTypeByUnitTypeID(Int32 unitTypeID)
        {
            try
            {
                switch(unitTypeID)
                {
                    case 1:
                        return Unit.UnitTypes.Data56;

                    case 3:
                        return Unit.UnitTypes.DttXmt;

                    case 4:
                        return Unit.UnitTypes.DttRcv;

                    // 0x0304 (772) and 0x1112 (4370) are the only IDs written in hex and lie far
                    // above the other small values; UnitTypeIDByUnitType returns the same values
                    // for DttXmtRcv and AtuXmtRcv.
                    case 0x0304:
                        return Unit.UnitTypes.DttXmtRcv;

                    case 6:
                        return Unit.UnitTypes.CIO;

                    case 8:
                        return Unit.UnitTypes.VF4W;

                    case 9:
                        return Unit.UnitTypes.CDR;

                    case 10:
                        return Unit.UnitTypes.FXO;

                    case 11:
                        return Unit.UnitTypes.VF2W;

                    case 12:
                        return Unit.UnitTypes.DataLS;

                    case 14:
                        return Unit.UnitTypes.FXS;

                    case 16:
                        return Unit.UnitTypes.HsData;

                    case 17:
                        return Unit.UnitTypes.AtuXmt;

                    case 18:
                        return Unit.UnitTypes.AtuRcv;

                    case 0x1112:
                        return Unit.UnitTypes.AtuXmtRcv;

                    case 19:
                        return Unit.UnitTypes.Orderwire;

                    case 20:
                        return Unit.UnitTypes.Oc1;

                    case 21:
                        return Unit.UnitTypes.Jif;

                    case 22:
                        return Unit.UnitTypes.JifTie;

                    case 23:
                        return Unit.UnitTypes.Ether;

                    case 24:
                        return Unit.UnitTypes.Sync;

                    case 25:
                        return Unit.UnitTypes.Service;

                    case 26:
                        return Unit.UnitTypes.JifDs1;

                    case 27:
                        return Unit.UnitTypes.Ptm;

                    case 28:
                        return Unit.UnitTypes.Nx64;

                    case 29:
                        return Unit.UnitTypes.G703;

                    case 30:
                        return Unit.UnitTypes.Ocudp;

                    case 32:
                        return Unit.UnitTypes.Oc3;

                    case 33:
                        return Unit.UnitTypes.Partyline;

                    case 34:
                        return Unit.UnitTypes.JifE1;

                    case 35:
                        return Unit.UnitTypes.JifShare;

                    case 37:
                        return Unit.UnitTypes.Fdm;

                    case 39:
                        return Unit.UnitTypes.Video;

                    case 40:
                        return Unit.UnitTypes.Cdax;

                    case 41:
                        return Unit.UnitTypes.Ether1000;

                    case 42:
                        return Unit.UnitTypes.Stm1;

                    case 43:
                        return Unit.UnitTypes.Tug3;

                    case 44:
                        return Unit.UnitTypes.Tie;

                    case 45:
                        return Unit.UnitTypes.E1;

                    case 46:
                        return Unit.UnitTypes.ExtSync;

                    case 48:
                        return Unit.UnitTypes.QuadDs1;

                    case 49:
                        return Unit.UnitTypes.Ether10;

                    case 50:
                        return Unit.UnitTypes.Ipsu;

                    case 51:
                        return Unit.UnitTypes.Oc12;

                    case 52:
                        return Unit.UnitTypes.Stm4;

                    case 57:
                        return Unit.UnitTypes.Oc48;

                    case 58:
                        return Unit.UnitTypes.Stm16;

                    case 144:
                        return Unit.UnitTypes.SpeJif;

                    case 145:
                        return Unit.UnitTypes.Ds3;

                    case 146:
                        return Unit.UnitTypes.Vm40x;

                    case 147:
                        return Unit.UnitTypes.Vm10;

                    case 148:
                        return Unit.UnitTypes.Vm40;

                    case 149:
                        return Unit.UnitTypes.Ether100;

                    case 150:
                        return Unit.UnitTypes.SpeJifTug3;

                    default:
                        return Unit.UnitTypes.Invalid;
                }
            }
            catch
            {
                return Unit.UnitTypes.Invalid;
            }
        }

        /// <summary>
        /// Inverse of UnitTypeByUnitTypeID for every member that has an ID. Invalid and the members
        /// without an ID return 0, which UnitTypeByUnitTypeID maps back to Invalid, so 0 serves as
        /// the no-ID result.
        /// </summary>
        public static int UnitTypeIDByUnitType(UnitTypes unitType)
        {
            try
            {
                switch(unitType)
                {
                    case Unit.UnitTypes.Data56:
                        return 1;

                    case Unit.UnitTypes.DttXmt:
                        return 3;

                    case Unit.UnitTypes.DttRcv:
                        return 4;

                    case Unit.UnitTypes.DttXmtRcv:
                        return 0x0304;

                    case Unit.UnitTypes.CIO:
                        return 6;

                    case Unit.UnitTypes.VF4W:
                        return 8;

                    case Unit.UnitTypes.CDR:
                        return 9;

                    case Unit.UnitTypes.FXO:
                        return 10;

                    case Unit.UnitTypes.VF2W:
                        return 11;

                    case Unit.UnitTypes.DataLS:
                        return 12;

                    case Unit.UnitTypes.FXS:
                        return 14;

                    case Unit.UnitTypes.HsData:
                        return 16;

                    case Unit.UnitTypes.AtuXmt:
                        return 17;

                    case Unit.UnitTypes.AtuRcv:
                        return 18;

                    case Unit.UnitTypes.AtuXmtRcv:
                        return 0x1112;

                    case Unit.UnitTypes.Orderwire:
                        return 19;

                    case Unit.UnitTypes.Oc1:
                        return 20;

                    case Unit.UnitTypes.Jif:
                        return 21;

                    case Unit.UnitTypes.JifTie:
                        return 22;

                    case Unit.UnitTypes.Ether:
                        return 23;

                    case Unit.UnitTypes.Sync:
                        return 24;

                    case Unit.UnitTypes.Service:
                        return 25;

                    case Unit.UnitTypes.JifDs1:
                        return 26;

                    case Unit.UnitTypes.Ptm:
                        return 27;

                    case Unit.UnitTypes.Nx64:
                        return 28;

                    case Unit.UnitTypes.G703:
                        return 29;

                    case Unit.UnitTypes.Ocudp:
                        return 30;

                    case Unit.UnitTypes.Oc3:
                        return 32;

                    case Unit.UnitTypes.Partyline:
                        return 33;

                    case Unit.UnitTypes.JifE1:
                        return 34;

                    case Unit.UnitTypes.JifShare:
                        return 35;

                    case Unit.UnitTypes.Fdm:
                        return 37;

                    case Unit.UnitTypes.Video:
                        return 39;

                    case Unit.UnitTypes.Cdax:
                        return 40;

                    case Unit.UnitTypes.Ether1000:
                        return 41;

                    case Unit.UnitTypes.Stm1:
                        return 42;

                    case Unit.UnitTypes.Tug3:
                        return 43;

                    case Unit.UnitTypes.Tie:
                        return 44;

                    case Unit.UnitTypes.E1:
                        return 45;

                    case Unit.UnitTypes.ExtSync:
                        return 46;

                    case Unit.UnitTypes.QuadDs1:
                        return 48;

                    case Unit.UnitTypes.Ether10:
                        return 49;

                    case Unit.UnitTypes.Ipsu:
                        return 50;

                    case Unit.UnitTypes.Oc12:
                        return 51;

                    case Unit.UnitTypes.Stm4:
                        return 52;

                    case Unit.UnitTypes.Oc48:
                        return 57;

                    case Unit.UnitTypes.Stm16:
                        return 58;

                    case Unit.UnitTypes.SpeJif:
                        return 144;

                    case Unit.UnitTypes.Ds3:
                        return 145;

                    case Unit.UnitTypes.Vm40x:
                        return 146;

                    case Unit.UnitTypes.Vm10:
                        return 147;

                    case Unit.UnitTypes.Vm40:
                        return 148;

                    case Unit.UnitTypes.Ether100:
                        return 149;

                    case Unit.UnitTypes.SpeJifTug3:
                        return 150;

                    default:
                        return 0;
                }
            }
            catch
            {
                return 0;
            }
        }
        /// <summary>
        /// Invalid and members without a case return "INVALID". Labels are not unique, since SpeJif
        /// and SpeJifTug3 both read "SPE-JIF", so a label cannot be turned back into a single type.
        /// </summary>
        public static string UnitTypeNameByUnitType(UnitTypes unitType)
        {

            try
            {
                switch(unitType)
                {
                    case Unit.UnitTypes.Data56:
                        return "DATA-56";

                    case Unit.UnitTypes.DttXmt:
                        return "DTT-XMT";

                    case Unit.UnitTypes.DttRcv:
                        return "DTT-RCV";

                    case Unit.UnitTypes.DttXmtRcv:
                        return "DTT-TX/RX";

                    case Unit.UnitTypes.CIO:
                        return "CONTACT IO";

                    case Unit.UnitTypes.VF4W:
                        return "4W VF";

                    case Unit.UnitTypes.CDR:
                        return "CDR";

                    case Unit.UnitTypes.FXO:
                        return "2W FXO";

                    case Unit.UnitTypes.VF2W:
                        return "2W VF";

                    case Unit.UnitTypes.DataLS:
                        return "DATA-LS";

                    case Unit.UnitTypes.FXS:
                        return "2W FXS";

                    case Unit.UnitTypes.HsData:
                        return "HS-DATA";

                    case Unit.UnitTypes.AtuXmt:
                        return "ATU-XMF";

                    case Unit.UnitTypes.AtuRcv:
                        return "ATU-RCV";

                    case Unit.UnitTypes.AtuXmtRcv:
                        return "ATU-TX/RX";

                    case Unit.UnitTypes.Orderwire:
                        return "ORDERWIRE";

                    case Unit.UnitTypes.Oc1:
                        return "OC-1";

                    case Unit.UnitTypes.Jif:
                        return "JIF";

                    case Unit.UnitTypes.JifTie:
                        return "JIF-TIE";

                    case Unit.UnitTypes.Ether:
                        return "JIF-ETHER";

                    case Unit.UnitTypes.Sync:
                        return "SYNC";

                    case Unit.UnitTypes.Service:
                        return "SERVICE";

                    case Unit.UnitTypes.JifDs1:
                        return "JIF-DS1";

                    case Unit.UnitTypes.Ptm:
                        return "DATA-PTM";

                    case Unit.UnitTypes.Nx64:
                        return "DATA-Nx64";

                    case Unit.UnitTypes.G703:
                        return "DATA-G703";

                    case Unit.UnitTypes.Ocudp:
                        return "OCUDP";

                    case Unit.UnitTypes.Oc3:
                        return "OC-3";

                    case Unit.UnitTypes.Partyline:
                        return "PARTYLINE";

                    case Unit.UnitTypes.JifE1:
                        return "JIF-E1";

                    case Unit.UnitTypes.JifShare:
                        return "JIF-SHARE";

                    case Unit.UnitTypes.Fdm:
                        return "JIF-FDM";

                    case Unit.UnitTypes.Video:
                        return "VIDEO I/O";

                    case Unit.UnitTypes.Cdax:
                        return "CDAX";

                    case Unit.UnitTypes.Ether1000:
                        return "ETHER-1000";

                    case Unit.UnitTypes.Stm1:
                        return "STM-1";

                    case Unit.UnitTypes.Tug3:
                        return "TUG-3";

                    case Unit.UnitTypes.Tie:
                        return "TIE";

                    case Unit.UnitTypes.E1:
                        return "E1";

                    case Unit.UnitTypes.ExtSync:
                        return "EXT SYNC";

                    case Unit.UnitTypes.QuadDs1:
                        return "QUAD-DS1";

                    case Unit.UnitTypes.Ether10:
                        return "ETHER-10";

                    case Unit.UnitTypes.Ipsu:
                        return "IPSU";

                    case Unit.UnitTypes.Oc12:
                        return "OC-12";

                    case Unit.UnitTypes.Stm4:
                        return "STM-4";

                    case Unit.UnitTypes.Oc48:
                        return "OC-48";

                    case Unit.UnitTypes.Stm16:
                        return "STM-16";

                    case Unit.UnitTypes.SpeJif:
                        return "SPE-JIF";

                    case Unit.UnitTypes.Ds3:
                        return "DS3";

                    case Unit.UnitTypes.Vm40x:
                        return "VMAPPER-40X";

                    case Unit.UnitTypes.Vm10:
                        return "VMAPPER-10";

                    case Unit.UnitTypes.Vm40:
                        return "VMAPPER-40";

                    case Unit.UnitTypes.Ether100:
                        return "ETHER-100";

                    case Unit.UnitTypes.SpeJifTug3:
                        return "SPE-JIF";

                    default:
                        return "INVALID";
                }
            }
            catch
            {
                return "INVALID";
            }
        }
        /// <summary>
        /// Chains the ID lookup into the label lookup, so ID 150 gives "SPE-JIF" and an unknown ID
        /// gives "INVALID".
        /// </summary>
        public static string UnitTypeNameByUnitTypeID(Int32 unitTypeID)
        {
            return Unit.UnitTypeNameByUnitType(UnitTypeByUnitTypeID(unitTypeID));
        }
        /// <summary>
        /// Returns a new empty list on each call, so a caller can change the result without
        /// touching the unit; derived classes with ports can override this.
        /// </summary>
        public virtual List<PathElement.PortTypes> GetPhysicalPorts()
        {
            return new List<PathElement.PortTypes>();
        }

        /// <summary>
        /// Derives the level from TypeID on every call, so a later change to TypeID changes the
        /// result; derived classes can override this.
        /// </summary>
        public virtual UnitLevels GetUnitLevel()
        {
            return UnitLevelByUnitTypeID(TypeID);
        }

        /// <summary>
        /// Like GetUnitLevel, reads the current TypeID on each call; protected access limits its
        /// use to Unit and classes derived from it.
        /// </summary>
        protected UnitTypes GetUnitType()
        {
            return Unit.UnitTypeByUnitTypeID(TypeID);
        }
    }
}
