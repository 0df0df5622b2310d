/*
 * Builds the program's internal unit objects from units of the external network structure. Each
 * public Create method copies the unit's ID, side, alias, type ID, subpath, option and serial
 * number. Most of them then load data only when the external unit has groups: they look up named
 * datapoint groups and parse selected datapoints into ports, slots, VTs, channels and Sts1
 * entries. Control runs from a Create method into Load methods chosen by unit type, level or
 * option, and those call small Create and Get helpers that read one datapoint by name and array
 * index through Helper and convert it with Parser. Nothing is kept between calls; every value is
 * written onto the unit being built, so a loader that reads a list another one filled must run
 * after it. Four optic port loaders catch any exception and show its message in a Windows Forms
 * message box, keeping whatever ports they had added.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using ExternalNetworkStructure;

namespace TrafficAnalyser
{
    /// <summary>
    /// Has no fields, so calls never share data. The public Create methods are the entry points,
    /// and each returns a new internal unit whose extra data comes only from the external unit's
    /// datapoint groups. Every Create method wraps the external subpath value in a new Subpath
    /// object.
    /// </summary>
    public static class UnitCreator
    {
        #region CreateInternalUnits

        /// <summary>
        /// Builds a ChannelUnit. The unitLevel argument only steers LoadPathElementsToAddress,
        /// which turns extra path elements into alternative subpaths. The channel list is chosen
        /// from the type ID instead, and the rack, shelf and slot come from the "Base" group.
        /// </summary>
        public static ChannelUnit CreateChannelUnit(ExternalNetworkStructure.Unit externalUnit, Unit.UnitLevels unitLevel)
        {
            var channelUnit = new ChannelUnit(externalUnit.ID)
                              {
                                  Side = externalUnit.Side,
                                  Alias = externalUnit.Alias,
                                  TypeID = externalUnit.TypeID,
                                  Subpath = new Subpath(externalUnit.Subpath),
                                  Option = externalUnit.Option,
                                  SerialNumber = externalUnit.SerialNumber,
                              };

            // Groups is tested for null and for being empty before any lookup. An external unit
            // without groups therefore yields a unit that carries only the identity fields copied
            // above.
            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
            {
                // Both loaders depend on the initializer above. LoadPathElementsToAddress compares
                // path elements with the copied Subpath, and LoadChannelInfo picks its layout from
                // the copied TypeID and Option.
                LoadPathElementsToAddress(channelUnit, externalUnit, unitLevel);
                LoadChannelInfo(channelUnit, externalUnit);

                // The location datapoints sit at index 0 of the "Base" group. A missing group is
                // skipped here and would be skipped again inside LoadUnitPhysicalLocation.
                Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");

                if (dataGroup != null)
                    LoadUnitPhysicalLocation(channelUnit, dataGroup);
            }

            return channelUnit;
        }

        /// <summary>
        /// Builds an EtherUnit. Only EthernetController and EthernetAdaptor1In2 load any data, and
        /// the two keep paddleboard values, port flags and location in differently named groups.
        /// Any other unitType returns with just the copied identity fields.
        /// </summary>
        public static EtherUnit CreateEtherUnit(ExternalNetworkStructure.Unit externalUnit, Unit.UnitTypes unitType)
        {
            var etherUnit = new EtherUnit(externalUnit.ID)
                            {
                                Side = externalUnit.Side,
                                Alias = externalUnit.Alias,
                                TypeID = externalUnit.TypeID,
                                Subpath = new Subpath(externalUnit.Subpath),
                                Option = externalUnit.Option,
                                SerialNumber = externalUnit.SerialNumber,
                            };

            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
            {
                switch (unitType)
                {
                    case Unit.UnitTypes.EthernetController:
                        {
                            // For the controller, one group ("Etherport Status") supplies both the
                            // paddleboard and module values and the PortAssigned datapoints. The
                            // location comes separately from "Main Config".
                            Group dataGroup = Helper.GroupByGroupName(externalUnit, "Etherport Status");

                            if (dataGroup != null)
                            {
                                LoadPaddleboardInfo(etherUnit, dataGroup);
                                LoadEtherPortInfo(etherUnit, dataGroup, unitType);
                            }

                            // The variable is reused for the next lookup. Each group is
                            // null-tested on its own, so a missing status group does not stop the
                            // location from loading.
                            dataGroup = Helper.GroupByGroupName(externalUnit, "Main Config");

                            if (dataGroup != null)
                                LoadUnitPhysicalLocation(etherUnit, dataGroup);
                        }
                        break;
                    case Unit.UnitTypes.EthernetAdaptor1In2:
                        {
                            // For the adaptor the same three kinds of data are spread over three
                            // groups: paddleboard values from "Base", port flags from
                            // "EtherControl0_16" and location from "Flash". Any of the three may
                            // be absent without affecting the others.
                            Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");

                            if (dataGroup != null)
                                LoadPaddleboardInfo(etherUnit, dataGroup);

                            dataGroup = Helper.GroupByGroupName(externalUnit, "EtherControl0_16");

                            if (dataGroup != null)
                                LoadEtherPortInfo(etherUnit, dataGroup, unitType);

                            dataGroup = Helper.GroupByGroupName(externalUnit, "Flash");

                            if (dataGroup != null)
                                LoadUnitPhysicalLocation(etherUnit, dataGroup);
                        }
                        break;
                }
            }

            return etherUnit;
        }


        /// <summary>
        /// Builds a JifEtherUnit. Path elements become alternative subpaths according to unitLevel.
        /// The "Base" group then feeds both the JIF slot list and the physical location.
        /// </summary>
        public static JifEtherUnit CreateJifEtherUnit(ExternalNetworkStructure.Unit externalUnit, Unit.UnitLevels unitLevel, Unit.UnitTypes unitType)
        {
            var jifEtherUnit = new JifEtherUnit(externalUnit.ID)
                               {
                                   Side = externalUnit.Side,
                                   Alias = externalUnit.Alias,
                                   TypeID = externalUnit.TypeID,
                                   Subpath = new Subpath(externalUnit.Subpath),
                                   Option = externalUnit.Option,
                                   SerialNumber = externalUnit.SerialNumber,
                               };

            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
            {
                LoadPathElementsToAddress(jifEtherUnit, externalUnit, unitLevel);

                Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");

                if (dataGroup != null)
                {
                    // LoadJifEtherSlotInfo returns without touching JifSlots for types other than
                    // EtherJvtJif and EtherMrjJvtJif. The location below is still loaded for those
                    // types.
                    LoadJifEtherSlotInfo(jifEtherUnit, dataGroup, unitType);
                    LoadUnitPhysicalLocation(jifEtherUnit, dataGroup);
                }
            }

            return jifEtherUnit;
        }

        /// <summary>
        /// Builds a JifUnit: alternative subpaths from the path elements, then JVT ports, JIF slots
        /// and, for some types, per-port channels. LoadJvtPortInfo derives its own unit type from
        /// TypeID rather than taking one from the caller.
        /// </summary>
        public static JifUnit CreateJifUnit(ExternalNetworkStructure.Unit externalUnit, Unit.UnitLevels unitLevel)
        {
            var jifUnit = new JifUnit(externalUnit.ID)
                          {
                              Side = externalUnit.Side,
                              Alias = externalUnit.Alias,
                              TypeID = externalUnit.TypeID,
                              Subpath = new Subpath(externalUnit.Subpath),
                              Option = externalUnit.Option,
                              SerialNumber = externalUnit.SerialNumber,
                          };

            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
            {
                LoadPathElementsToAddress(jifUnit, externalUnit, unitLevel);
                // LoadJvtPortInfo looks up its groups ("Base", "TieData", "ChannelData",
                // "CrossConnect") itself. That is why it receives the whole external unit rather
                // than a single group.
                LoadJvtPortInfo(jifUnit, externalUnit);

                Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");

                if (dataGroup != null)
                    LoadUnitPhysicalLocation(jifUnit, dataGroup);
            }

            return jifUnit;
        }

        /// <summary>
        /// Builds an OpticUnit. An active configuration image is always created; the AtrEnabled
        /// flag and a backup image are set only when type and option allow it. Ports, status, error
        /// counts and Sts1 lists are loaded only if the unit has groups, with layouts chosen inside
        /// the loaders by optic type and option.
        /// </summary>
        public static OpticUnit CreateOpticUnit(ExternalNetworkStructure.Unit externalUnit)
        {
            var opticUnit = new OpticUnit(externalUnit.ID)
                            {
                                Side = externalUnit.Side,
                                Alias = externalUnit.Alias,
                                TypeID = externalUnit.TypeID,
                                Subpath = new Subpath(externalUnit.Subpath),
                                Option = externalUnit.Option,
                                SerialNumber = externalUnit.SerialNumber,
                                ActiveConfigImage = new OpticConfigImage(),
                            };
            // The "Base" group is fetched before the Groups check because the three ATR datapoints
            // below live in it. It is read only when atrEnabled becomes true.
            Group group = Helper.GroupByGroupName(externalUnit, "Base");
            bool atrEnabled = false;

            // AtrEnabled by type: Oc3 and Oc12 need an option above 3, so option 4 enables it and
            // option 3 does not. Oc48 always has it, while Oc1 and every other type never do.
            switch (Unit.UnitTypeByUnitTypeID(opticUnit.TypeID))
            {
                case Unit.UnitTypes.Oc3:
                    if (opticUnit.Option > 3)
                        atrEnabled = true;
                    break;
                case Unit.UnitTypes.Oc12:
                    if (opticUnit.Option > 3)
                        atrEnabled = true;
                    break;
                case Unit.UnitTypes.Oc48:
                    atrEnabled = true;
                    break;
                case Unit.UnitTypes.Oc1:
                default:
                    break;
            }

            // BackupConfigImage is created only on this branch. The backup-filling paths of
            // LoadCbwPortInfo and LoadStsInfo write its CbwPorts and STS1s, so they rely on it
            // having been created here.
            if (atrEnabled)
            {
                // All three values are read at array index 0. AllowConfigTwo is parsed as a
                // boolean, while both image numbers are stored as DpValueByDpName returns them,
                // without parsing.
                opticUnit.AtrEnabled = Parser.StringToBool(Helper.DpValueByDpName(group, "AllowConfigTwo", 0));
                opticUnit.BackupConfigImage = new OpticConfigImage();
                opticUnit.BackupConfigImage.ImageNumber = Helper.DpValueByDpName(group, "BackupConfig", 0);
                opticUnit.ActiveConfigImage.ImageNumber = Helper.DpValueByDpName(group, "ActiveConfig", 0);
            }

            // Ports are loaded before Sts1 entries. LoadCbwPortInfo also loads optic status and
            // error counts. Both methods assign new lists to the images instead of appending to
            // existing ones.
            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
            {
                LoadCbwPortInfo(opticUnit, externalUnit);
                LoadStsInfo(opticUnit, externalUnit);
            }

            return opticUnit;
        }

        /// <summary>
        /// Builds a SpeJifUnit whose single CBW port holds 28 VTs read from the "Base" group. This
        /// type gets no location, path-element or alternative-subpath handling.
        /// </summary>
        public static SpeJifUnit CreateSpeJifUnit(ExternalNetworkStructure.Unit externalUnit)
        {
            var speJifUnit = new SpeJifUnit(externalUnit.ID)
                             {
                                 Side = externalUnit.Side,
                                 Alias = externalUnit.Alias,
                                 TypeID = externalUnit.TypeID,
                                 Subpath = new Subpath(externalUnit.Subpath),
                                 Option = externalUnit.Option,
                                 SerialNumber = externalUnit.SerialNumber,
                             };

            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
                LoadSpeJifInfo(speJifUnit, externalUnit);

            return speJifUnit;
        }

        /// <summary>
        /// Builds a plain Unit for types without specialised data: the identity fields plus rack,
        /// shelf and slot from the "Base" group when that group exists.
        /// </summary>
        public static Unit CreateUnit(ExternalNetworkStructure.Unit externalUnit)
        {
            var unit = new Unit(externalUnit.ID)
                       {
                           Side = externalUnit.Side,
                           Alias = externalUnit.Alias,
                           TypeID = externalUnit.TypeID,
                           Subpath = new Subpath(externalUnit.Subpath),
                           Option = externalUnit.Option,
                           SerialNumber = externalUnit.SerialNumber,
                       };

            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
            {
                Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");

                if (dataGroup != null)
                    LoadUnitPhysicalLocation(unit, dataGroup);
            }

            return unit;
        }

        /// <summary>
        /// Builds a VMapperUnit. After the alternative subpaths, the "Base" group feeds line ports,
        /// video ports, JIF slots and then the physical location. Each port and slot loader
        /// switches on unitType and does nothing for types it does not handle.
        /// </summary>
        public static VMapperUnit CreateVMapperUnit(ExternalNetworkStructure.Unit externalUnit, Unit.UnitLevels unitLevel, Unit.UnitTypes unitType)
        {
            var vMapperUnit = new VMapperUnit(externalUnit.ID)
                              {
                                  Side = externalUnit.Side,
                                  Alias = externalUnit.Alias,
                                  TypeID = externalUnit.TypeID,
                                  Subpath = new Subpath(externalUnit.Subpath),
                                  Option = externalUnit.Option,
                                  SerialNumber = externalUnit.SerialNumber,
                              };

            if (externalUnit.Groups != null && externalUnit.Groups.Count > 0)
            {
                LoadPathElementsToAddress(vMapperUnit, externalUnit, unitLevel);

                Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");

                if (dataGroup != null)
                {
                    // LoadLinePortInfo appends to LinePorts, so calling it twice for one unit
                    // would double the ports. LoadVideoPortInfo and LoadJifSlotInfo assign new
                    // lists instead.
                    LoadLinePortInfo(vMapperUnit, dataGroup, unitType);
                    LoadVideoPortInfo(vMapperUnit, dataGroup, unitType);
                    LoadJifSlotInfo(vMapperUnit, dataGroup, unitType);
                    LoadUnitPhysicalLocation(vMapperUnit, dataGroup);
                }
            }

            return vMapperUnit;
        }

        #endregion


        #region Create PathElements

        /// <summary>
        /// Builds the slot list of one CBW port from the datapoints named "Slot" plus the letter
        /// from CbwPort.GetCbwLetter. Each matching datapoint becomes one CbwSlot whose ID is its
        /// array index. Port 0 gets null instead of a list, and SetOc48CbwSlotTypes checks for that
        /// before indexing.
        /// </summary>
        private static List<CbwSlot> CreateCbwPortSlots(int cbwPortIndex, Group dataGroup, Unit.UnitTypes unitType, byte unitOption)
        {
            return cbwPortIndex == 0
                       ? null
                       : dataGroup.Datapoints
                                  .Where(dp => dp.Name == String.Format("Slot{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)))
                                  .Select(dp => new CbwSlot
                                                {
                                                    ID = dp.ArrayIndex,
                                                    Value = Parser.StringToInt(dp.Value),
                                                    ParentUnitType = unitType,
                                                    ParentUnitOption = unitOption,
                                                })
                                  .ToList();
        }

        /// <summary>
        /// Builds VTs from the datapoints named dpName whose array index is at least startDpIndex,
        /// shifting IDs down so the first kept index becomes 0. Example: with startDpIndex 1,
        /// datapoints at indexes 1, 2 and 3 become VTs 0, 1 and 2, and one at index 0 is dropped.
        /// No match gives an empty list, not null.
        /// </summary>
        private static List<VT> CreateCbwPortVts(Group dataGroup, Unit.UnitTypes unitType, byte unitOption, string dpName, int startDpIndex)
        {
            return dataGroup.Datapoints
                            .Where(dp => dp.Name == dpName && dp.ArrayIndex >= startDpIndex)
                            .Select(dp => new VT
                                          {
                                              ID = dp.ArrayIndex - startDpIndex,
                                              Value = Parser.StringToInt(dp.Value),
                                              ParentUnitType = unitType,
                                              ParentUnitOption = unitOption,
                                          })
                            .ToList();
        }

        /// <summary>
        /// Makes one channel of a JVT port. The Ds0Value is element chIndex of the "Chan" plus
        /// port-letter datapoint array, parsed by StringToUInt with a second argument of 0.
        /// </summary>
        private static Channel CreateChannel(Group dataGroup, int chIndex, string portLetter, Unit.UnitTypes unitType, byte unitOption)
        {
            return new Channel
                   {
                       ID = chIndex,
                       ParentUnitType = unitType,
                       ParentUnitOption = unitOption,
                       Ds0Value = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, String.Format("Chan{0}", portLetter), chIndex), 0)
                   };
        }

        /// <summary>
        /// Makes one JifSlot from two parallel datapoint arrays read at the same slotIndex:
        /// valueDpName gives Value and vtDpName gives VT. LoadJvtPortInfo passes either "JvtConfig"
        /// and "JvtVtValue", or "SlotValue" and "SlotVt".
        /// </summary>
        private static JifSlot CreateJifSlot(Group dataGroup, string valueDpName, string vtDpName, int slotIndex, Unit.UnitTypes unitType, byte unitOption)
        {
            return new JifSlot
                   {
                       ID = slotIndex,
                       ParentUnitType = unitType,
                       ParentUnitOption = unitOption,
                       Value = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, valueDpName, slotIndex), 0),
                       VT = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, vtDpName, slotIndex)),
                   };
        }

        /// <summary>
        /// Creates one JifSlot per datapoint named dpName. The ID is the array index, and Value is
        /// 1 when the datapoint parses as true, otherwise 0. VT data is added afterwards by the
        /// caller, keyed by these IDs.
        /// </summary>
        private static List<JifSlot> CreateJifSlots(Group dataGroup, Unit.UnitTypes unitType, byte unitOption, string dpName)
        {
            return dataGroup.Datapoints
                            .Where(dp => dp.Name == dpName)
                            .Select(dp => new JifSlot
                                          {
                                              ID = dp.ArrayIndex,
                                              ParentUnitType = unitType,
                                              ParentUnitOption = unitOption,
                                              Value = Parser.StringToBool(dp.Value) ? (uint) 1 : 0,
                                          })
                            .ToList();
        }

        /// <summary>
        /// Builds the 24 channels of one JVT port for McmJvt and CdaxJvt; any other type gets an
        /// empty list. The McmJvt case reads internalUnit.JifSlots[jvtPortIndex], so the slot for
        /// this port must already exist. LoadJvtPortInfo adds it just before calling here.
        /// </summary>
        private static List<Channel> CreateJvtPortChannels(Unit.UnitTypes unitType, ExternalNetworkStructure.Unit externalUnit, JifUnit internalUnit, string portLetter, int jvtPortIndex)
        {
            var channels = new List<Channel>();
            // Ds0Value and Priority come from "ChannelData". The CdaxJvt TSI values come from a
            // different group, looked up inside GetCdaxChanTsiValue.
            var dataGroup = Helper.GroupByGroupName(externalUnit, "ChannelData");

            switch (unitType)
            {
                case Unit.UnitTypes.McmJvt:
                    for (int chIndex = 0; chIndex < 24; chIndex++)
                    {
                        var chImage = CreateChannel(dataGroup, chIndex, portLetter, unitType, internalUnit.Option);
                        // Every channel of an McmJvt port shares the TSI value of that port's JIF
                        // slot. For example, with jvtPortIndex 2 all 24 channels take
                        // JifSlots[2].Value.
                        chImage.TsiValue = internalUnit.JifSlots[jvtPortIndex].Value;
                        // Priority is element chIndex of the "ChanPriority" plus port-letter
                        // array, read as a boolean.
                        chImage.Priority = Parser.StringToBool(Helper.DpValueByDpName(dataGroup, String.Format("ChanPriority{0}", portLetter), chIndex));
                        channels.Add(chImage);
                    }
                    break;

                case Unit.UnitTypes.CdaxJvt:
                    for (int chIndex = 0; chIndex < 24; chIndex++)
                    {
                        var chImage = CreateChannel(dataGroup, chIndex, portLetter, unitType, internalUnit.Option);
                        // CdaxJvt channels each get their own TSI value: element chIndex of the
                        // "Port" plus letter array in the "CrossConnect" group.
                        // GetCdaxChanTsiValue looks that group up on every call, 24 times per
                        // port.
                        chImage.TsiValue = GetCdaxChanTsiValue(externalUnit, portLetter, chIndex);
                        channels.Add(chImage);
                    }
                    break;
            }

            return channels;
        }

        /// <summary>
        /// Reads the JvtTie for port jvtIndex from parallel arrays in the "TieData" group. Ring and
        /// Node are parsed with a second argument of 255, and the other numbers with the
        /// one-argument overloads. CableStatus keeps the datapoint string.
        /// </summary>
        private static JvtTie CreateJvtTie(ExternalNetworkStructure.Unit externalUnit, int jvtIndex)
        {
            Group dataGroup = Helper.GroupByGroupName(externalUnit, "TieData");

            return new JvtTie
                   {
                       CableStatus = Helper.DpValueByDpName(dataGroup, "TieCable", jvtIndex),
                       Ring = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "TieRing", jvtIndex), 255),
                       Node = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "TieNode", jvtIndex), 255),
                       SpeCbw = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "TieSpeValue", jvtIndex)),
                       JVT = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "TieJvtValue", jvtIndex)),
                       VT = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "TieVtValue", jvtIndex)),
                       JifPort = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "TieJifPortValue", jvtIndex))
                   };
        }

        /// <summary>
        /// Collects Ring, Node, Type and Port for one line port from four datapoint arrays read at
        /// the same index. Type stays a string; the other three are parsed as integers.
        /// </summary>
        private static LinePortSource CreateLinePortSource(Group dataGroup, int dpArrayIndex, string ringDpName, string nodeDpName, string typeDpName, string portDpName)
        {
            return new LinePortSource
                   {
                       Ring = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, ringDpName, dpArrayIndex)),
                       Node = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, nodeDpName, dpArrayIndex)),
                       Type = Helper.DpValueByDpName(dataGroup, typeDpName, dpArrayIndex),
                       Port = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, portDpName, dpArrayIndex))
                   };
        }

        /// <summary>
        /// Turns each datapoint named dpName in the named group into an Sts1 whose ID is the array
        /// index and whose Value is parsed with a second argument of 0. Entries keep the group's
        /// order. The group's Datapoints are read directly, so the group must exist.
        /// </summary>
        private static List<Sts1> CreateNewOpticSts1s(ExternalNetworkStructure.Unit externalUnit, string groupName, string dpName, Unit.UnitTypes unitType, byte unitOption)
        {
            var sts1s = new List<Sts1>();
            var datapoints = Helper.GroupByGroupName(externalUnit, groupName).Datapoints;

            foreach (Datapoint dp in datapoints)
            {
                if (dp.Name == dpName)
                {
                    var newSts1 = new Sts1
                                  {
                                      ID = dp.ArrayIndex,
                                      Value = Parser.StringToUInt(dp.Value, 0),
                                      ParentUnitOption = unitOption,
                                      ParentUnitType = unitType
                                  };

                    sts1s.Add(newSts1);
                }
            }

            return sts1s;
        }

        /// <summary>
        /// Builds one port of an Oc3 active image. Ports 1 and up read Mode from "CbwPort" in the
        /// TSI group, and Status, the flags and UnitTypeID from the CBW group at index port minus
        /// 1, so port 3 reads index 2. Port 0 takes fixed defaults and no slot list. VTs come from
        /// the "Port" plus letter array.
        /// </summary>
        private static CbwPort CreateOC3CbwPortActiveImage(int cbwPortIndex, Unit.UnitTypes unitType, byte unitOption, Group tsiGroup, Group cbwGroup, Group vtGroup)
        {
            var cbwPort = new CbwPort
                          {
                              ID = cbwPortIndex,
                              Mode = GetCbwPortMode(cbwPortIndex, tsiGroup, "CbwPort", cbwPortIndex - 1),
                              Status = GetCbwPortStatus(cbwPortIndex, cbwGroup, "CbwStatus", cbwPortIndex - 1),
                              VFlag = GetCbwPortStatusFlag(cbwPortIndex, cbwGroup, "CbwVflag", cbwPortIndex - 1),
                              JFlag = GetCbwPortStatusFlag(cbwPortIndex, cbwGroup, "CbwJflag", cbwPortIndex - 1),
                              UnitTypeID = GetCbwPortUnitTypeID(cbwPortIndex, cbwGroup, "CbwTypeID", cbwPortIndex - 1),
                              ParentUnitType = unitType,
                              ParentUnitOption = unitOption,
                              VTs = CreateCbwPortVts(tsiGroup, unitType, unitOption, String.Format("Port{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)), 0),
                              CbwSlots = CreateCbwPortSlots(cbwPortIndex, tsiGroup, unitType, unitOption)
                          };

            // Only port 0 has its VTs enriched: each VT's ID is reset to its list position, it
            // gets JifPortValue, Status and UnitTypeID from the VT group at that position, and
            // IsDrop is set. Example: if the Port datapoints had array indexes 2 and 5, the VTs
            // become IDs 0 and 1 and read VT group indexes 0 and 1.
            if (cbwPortIndex == 0)
            {
                for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                {
                    VT vt = cbwPort.VTs[vtIndex];

                    if (vt != null)
                    {
                        vt.ID = vtIndex;
                        vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtAssign", vtIndex));
                        vt.Status = Helper.DpValueByDpName(vtGroup, "VtStatus", vtIndex);
                        vt.UnitTypeID = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtTypeID", vtIndex));
                        vt.IsDrop = true;
                    }
                }
            }

            return cbwPort;
        }

        /// <summary>
        /// Builds one port of an Oc48 backup image. Mode comes from "CbwSlot" in the backup TSI
        /// group, and slots and slot types come from the backup STS group; Status, the flags and
        /// UnitTypeID are not set. For port 0 the VTs only get IsDrop and the VtAssign value from
        /// the STS group.
        /// </summary>
        private static CbwPort CreateOC48CbwPortBackupImage(int cbwPortIndex, Unit.UnitTypes unitType, byte unitOption, Group tsiGroup, Group stsGroup)
        {
            var cbwPort = new CbwPort
                          {
                              ID = cbwPortIndex,
                              Mode = GetCbwPortMode(cbwPortIndex, tsiGroup, "CbwSlot", cbwPortIndex - 1),
                              ParentUnitType = unitType,
                              ParentUnitOption = unitOption,
                              VTs = CreateCbwPortVts(tsiGroup, unitType, unitOption, String.Format("Port{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)), 0),
                              CbwSlots = CreateCbwPortSlots(cbwPortIndex, stsGroup, unitType, unitOption)
                          };

            // Slot types can only be applied once CbwSlots has been set in the initializer above.
            // SetOc48CbwSlotTypes skips port 0, whose slot list is null.
            SetOc48CbwSlotTypes(cbwPortIndex, cbwPort, stsGroup);

            if (cbwPortIndex == 0)
            {
                for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                {
                    VT vt = cbwPort.VTs[vtIndex];

                    if (vt != null)
                    {
                        vt.ID = vtIndex;
                        vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(stsGroup, "VtAssign", vtIndex));
                        vt.IsDrop = true;
                    }
                }
            }

            return cbwPort;
        }

        /// <summary>
        /// Builds one port of an Oc12 active image. Unlike Oc3, Mode comes from "CbwSlot", and the
        /// slots come from their own "CBWSlots" group. Status, the flags and UnitTypeID use the CBW
        /// group at index port minus 1, as the other active builders do.
        /// </summary>
        private static CbwPort CreateOc12CbwPortActiveImage(int cbwPortIndex, Unit.UnitTypes unitType, byte unitOption, Group tsiGroup, Group cbwGroup, Group vtGroup, Group cbwSlotsGroup)
        {
            var cbwPort = new CbwPort
                          {
                              ID = cbwPortIndex,
                              Mode = GetCbwPortMode(cbwPortIndex, tsiGroup, "CbwSlot", cbwPortIndex - 1),
                              Status = GetCbwPortStatus(cbwPortIndex, cbwGroup, "CbwStatus", cbwPortIndex - 1),
                              VFlag = GetCbwPortStatusFlag(cbwPortIndex, cbwGroup, "CbwVflag", cbwPortIndex - 1),
                              JFlag = GetCbwPortStatusFlag(cbwPortIndex, cbwGroup, "CbwJflag", cbwPortIndex - 1),
                              UnitTypeID = GetCbwPortUnitTypeID(cbwPortIndex, cbwGroup, "CbwTypeID", cbwPortIndex - 1),
                              ParentUnitType = unitType,
                              ParentUnitOption = unitOption,
                              VTs = CreateCbwPortVts(tsiGroup, unitType, unitOption, String.Format("Port{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)), 0),
                              CbwSlots = CreateCbwPortSlots(cbwPortIndex, cbwSlotsGroup, unitType, unitOption)
                          };

            // Port 0's VTs are renumbered by list position and enriched from the VT group, in the
            // same way as in the Oc3 active builder.
            if (cbwPortIndex == 0)
            {
                for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                {
                    VT vt = cbwPort.VTs[vtIndex];

                    if (vt != null)
                    {
                        vt.ID = vtIndex;
                        vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtAssign", vtIndex));
                        vt.Status = Helper.DpValueByDpName(vtGroup, "VtStatus", vtIndex);
                        vt.UnitTypeID = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtTypeID", vtIndex));
                        vt.IsDrop = true;
                    }
                }
            }

            return cbwPort;
        }

        /// <summary>
        /// Builds one port of an Oc12 backup image. Mode and VTs come from the backup TSI group,
        /// while the slots and port 0's VtAssign values come from the group passed as vtGroup,
        /// which LoadOc12PortInfo fills from "BackupVT".
        /// </summary>
        private static CbwPort CreateOc12CbwPortBackupImage(int cbwPortIndex, Unit.UnitTypes unitType, byte unitOption, Group tsiGroup, Group vtGroup)
        {
            var cbwPort = new CbwPort
                            {
                                ID = cbwPortIndex,
                                Mode = GetCbwPortMode(cbwPortIndex, tsiGroup, "CbwSlot", cbwPortIndex - 1),
                                ParentUnitType = unitType,
                                ParentUnitOption = unitOption,
                                VTs = CreateCbwPortVts(tsiGroup, unitType, unitOption, String.Format("Port{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)), 0),
                                CbwSlots = CreateCbwPortSlots(cbwPortIndex, vtGroup, unitType, unitOption)
                            };

            if (cbwPortIndex == 0)
            {
                for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                {
                    VT vt = cbwPort.VTs[vtIndex];

                    if (vt != null)
                    {
                        vt.ID = vtIndex;
                        vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtAssign", vtIndex));
                        vt.IsDrop = true;
                    }
                }
            }

            return cbwPort;
        }

        /// <summary>
        /// Builds one port of an Oc3 backup image entirely from the backup TSI group, including the
        /// slots and the VtAssign values used for port 0's VTs.
        /// </summary>
        private static CbwPort CreateOc3CbwPortBackupImage(int cbwPortIndex, Unit.UnitTypes unitType, byte unitOption, Group tsiGroup)
        {
            var cbwPort = new CbwPort
                          {
                              ID = cbwPortIndex,
                              Mode = GetCbwPortMode(cbwPortIndex, tsiGroup, "CbwPort", cbwPortIndex - 1),
                              ParentUnitType = unitType,
                              ParentUnitOption = unitOption,
                              VTs = CreateCbwPortVts(tsiGroup, unitType, unitOption, String.Format("Port{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)), 0),
                              CbwSlots = CreateCbwPortSlots(cbwPortIndex, tsiGroup, unitType, unitOption)
                          };

            if (cbwPortIndex == 0)
            {
                for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                {
                    VT vt = cbwPort.VTs[vtIndex];

                    if (vt != null)
                    {
                        vt.ID = vtIndex;
                        vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(tsiGroup, "VtAssign", vtIndex));
                        vt.IsDrop = true;
                    }
                }
            }

            return cbwPort;
        }

        /// <summary>
        /// Builds one port of an Oc48 active image. Status breaks the index-minus-1 rule: it reads
        /// element 0 of a per-port "CbwStatus" plus letter array, while Mode, the flags and
        /// UnitTypeID still use port minus 1. Slots and their types come from the STS group.
        /// </summary>
        private static CbwPort CreateOc48CbwPortActiveImage(int cbwPortIndex, Unit.UnitTypes unitType, byte unitOption, Group tsiGroup, Group cbwGroup, Group vtGroup, Group stsGroup)
        {
            var cbwPort = new CbwPort
                          {
                              ID = cbwPortIndex,
                              Mode = GetCbwPortMode(cbwPortIndex, tsiGroup, "CbwSlot", cbwPortIndex - 1),
                              Status = GetCbwPortStatus(cbwPortIndex, cbwGroup, String.Format("CbwStatus{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)), 0),
                              VFlag = GetCbwPortStatusFlag(cbwPortIndex, cbwGroup, "CbwVflag", cbwPortIndex - 1),
                              JFlag = GetCbwPortStatusFlag(cbwPortIndex, cbwGroup, "CbwJflag", cbwPortIndex - 1),
                              UnitTypeID = GetCbwPortUnitTypeID(cbwPortIndex, cbwGroup, "CbwTypeID", cbwPortIndex - 1),
                              ParentUnitType = unitType,
                              ParentUnitOption = unitOption,
                              VTs = CreateCbwPortVts(tsiGroup, unitType, unitOption, String.Format("Port{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)), 0),
                              CbwSlots = CreateCbwPortSlots(cbwPortIndex, stsGroup, unitType, unitOption)
                          };

            SetOc48CbwSlotTypes(cbwPortIndex, cbwPort, stsGroup);

            // Port 0's VTs take VtAssign from the STS group but Status and UnitTypeID from the VT
            // group, all at the VT's list position.
            if (cbwPortIndex == 0)
            {
                for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                {
                    VT vt = cbwPort.VTs[vtIndex];

                    if (vt != null)
                    {
                        vt.ID = vtIndex;
                        vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(stsGroup, "VtAssign", vtIndex));
                        vt.Status = Helper.DpValueByDpName(vtGroup, "VtStatus", vtIndex);
                        vt.UnitTypeID = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtTypeID", vtIndex));
                        vt.IsDrop = true;
                    }
                }
            }

            return cbwPort;
        }

        /// <summary>
        /// Creates sts1Count entries numbered 0 to sts1Count minus 1, each with Value 0, for
        /// layouts that read no Sts1 datapoints. A count of 0 gives an empty list.
        /// </summary>
        private static List<Sts1> CreateOldOpticSts1s(int sts1Count, Unit.UnitTypes unitType, byte unitOption)
        {
            var sts1s = new List<Sts1>();

            for (int sts1Index = 0; sts1Index < sts1Count; sts1Index++)
            {
                var sts1 = new Sts1
                           {
                               ID = sts1Index,
                               ParentUnitType = unitType,
                               ParentUnitOption = unitOption,
                               Value = 0,
                           };

                sts1s.Add(sts1);
            }

            return sts1s;
        }

        /// <summary>
        /// Port 0 always has Mode 0. Other ports parse the named datapoint at dpArrayIndex, which
        /// every caller passes as the port index minus 1.
        /// </summary>
        private static int GetCbwPortMode(int cbwPortIndex, Group dataGroup, string dpName, int dpArrayIndex)
        {
            return cbwPortIndex == 0
                       ? 0
                       : Parser.StringToInt(Helper.DpValueByDpName(dataGroup, dpName, dpArrayIndex));
        }

        /// <summary>
        /// Port 0 reports the status "-" without reading any datapoint. Other ports keep the
        /// datapoint string unparsed.
        /// </summary>
        private static string GetCbwPortStatus(int cbwPortIndex, Group dataGroup, string dpName, int dpArrayIndex)
        {
            return cbwPortIndex == 0 ? "-" : Helper.DpValueByDpName(dataGroup, dpName, dpArrayIndex);
        }

        /// <summary>
        /// Used for both VFlag and JFlag. The result is 0 for port 0, otherwise the datapoint
        /// parsed as an unsigned integer.
        /// </summary>
        private static uint GetCbwPortStatusFlag(int cbwPortIndex, Group dataGroup, string dpName, int dpArrayIndex)
        {
            return cbwPortIndex == 0
                       ? 0
                       : Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, dpName, dpArrayIndex));
        }

        /// <summary>
        /// Returns 0 for port 0; for any other port it returns the named datapoint parsed as an
        /// integer.
        /// </summary>
        private static int GetCbwPortUnitTypeID(int cbwPortIndex, Group dataGroup, string dpName, int dpArrayIndex)
        {
            return cbwPortIndex == 0
                       ? 0
                       : Parser.StringToInt(Helper.DpValueByDpName(dataGroup, dpName, dpArrayIndex));
        }

        /// <summary>
        /// Reads one channel's TSI value from the "CrossConnect" group: element chIndex of the
        /// "Port" plus letter array.
        /// </summary>
        private static uint GetCdaxChanTsiValue(ExternalNetworkStructure.Unit externalUnit, string portLetter, int chIndex)
        {
            Group group = Helper.GroupByGroupName(externalUnit, "CrossConnect");
            return Parser.StringToUInt(Helper.DpValueByDpName(group, String.Format("Port{0}", portLetter), chIndex));
        }

        /// <summary>
        /// Returns a port's "SlotType" plus letter datapoints in group order. SetOc48CbwSlotTypes
        /// maps their positions onto slots.
        /// </summary>
        private static List<Datapoint> GetOc48SlotTypes(int cbwPortIndex, Group stsGroup)
        {
            return stsGroup.Datapoints
                           .Where(dp => dp.Name == String.Format("SlotType{0}", CbwPort.GetCbwLetter(cbwPortIndex, false)))
                           .ToList();
        }

        #endregion


        #region LoadInternalUnits

        /// <summary>
        /// Loads status, error counts, CBW ports and VTs of an optic unit. The layout is chosen by
        /// the type from OpticTypeByTypeID and, for Oc3 and Oc12, by whether Option is above 3.
        /// OC1_JIF loads nothing here, and OC3_JIF and OC3_FE load only status from "Base".
        /// </summary>
        private static void LoadCbwPortInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit)
        {
            Unit.UnitTypes opticType = Unit.OpticTypeByTypeID(internalUnit.TypeID);

            if (opticType == Unit.UnitTypes.OC1_JIF)
                return;

            // Status comes from "Base" for every type past the OC1_JIF check. The same group is
            // also the error-count source for Oc1 and for Oc3 with option 3 or below.
            Group opticStatusDataGroup = Helper.GroupByGroupName(externalUnit, "Base");

            if (opticStatusDataGroup != null)
                LoadOpticStatusInfo(internalUnit, opticStatusDataGroup);

            switch (opticType)
            {
                case Unit.UnitTypes.OC3_JIF:
                case Unit.UnitTypes.OC3_FE:
                    return;
                case Unit.UnitTypes.Oc1:
                    LoadOpticErrorCountInfo(internalUnit, opticStatusDataGroup);
                    LoadOc1PortInfo(internalUnit, externalUnit, opticType);
                    break;
                case Unit.UnitTypes.Oc3:
                    // Oc3 units with an option above 3 keep error counts in "Errors" and get
                    // active and backup images. Lower options keep counts in "Base" and get only
                    // an active image.
                    if (externalUnit.Option > 3)
                    {
                        Group opticErrorDataGroup = Helper.GroupByGroupName(externalUnit, "Errors");
                        LoadOpticErrorCountInfo(internalUnit, opticErrorDataGroup);
                        LoadOc3NewPortInfo(internalUnit, externalUnit, opticType);
                    }
                    else
                    {
                        LoadOpticErrorCountInfo(internalUnit, opticStatusDataGroup);
                        LoadOc3OldPortInfo(internalUnit, externalUnit, opticType);
                    }
                    break;
                case Unit.UnitTypes.Oc12:
                    {
                        // Oc12 reads error counts from "Errors" whatever its option; only the port
                        // layout depends on the option.
                        Group opticErrorDataGroup = Helper.GroupByGroupName(externalUnit, "Errors");
                        LoadOpticErrorCountInfo(internalUnit, opticErrorDataGroup);

                        if (externalUnit.Option > 3)
                            LoadOc12PortInfo(internalUnit, externalUnit, opticType);
                        else
                            LoadOc12OldPortInfo(internalUnit, externalUnit, opticType);
                    }
                    break;
                case Unit.UnitTypes.Oc48:
                    {
                        Group opticErrorDataGroup = Helper.GroupByGroupName(externalUnit, "Errors");
                        LoadOpticErrorCountInfo(internalUnit, opticErrorDataGroup);
                        LoadOc48PortInfo(internalUnit, externalUnit, opticType);
                    }
                    break;
            }
        }

        /// <summary>
        /// Fills the Channels list of a ChannelUnit according to its type, parsing each datapoint
        /// value as an integer. Types not listed produce an empty list, which is still assigned.
        /// </summary>
        private static void LoadChannelInfo(ChannelUnit internalUnit, ExternalNetworkStructure.Unit externalUnit)
        {
            Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");
            Unit.UnitTypes unitType = Unit.UnitTypeByUnitTypeID(internalUnit.TypeID);
            var channels = new List<int>();

            switch (unitType)
            {
                case Unit.UnitTypes.MFSOrderWire:
                    // MFSOrderWire lists channels under "Ordw Channel", one entry per matching
                    // datapoint in group order.
                    channels = dataGroup.Datapoints
                                        .Where(dp => dp.Name == "Ordw Channel")
                                        .Select(dp => Parser.StringToInt(dp.Value))
                                        .ToList();
                    break;

                case Unit.UnitTypes.MFS1Plus1:
                case Unit.UnitTypes.MFS2:
                case Unit.UnitTypes.MFS3BandCodec:
                case Unit.UnitTypes.MFSAuxiliaryChannel:
                case Unit.UnitTypes.MFS4WireAudioD4:
                case Unit.UnitTypes.MFS6AuxiliaryChannel:
                case Unit.UnitTypes.MFS4WireAudioTd2Ameo:
                case Unit.UnitTypes.MFSDropAndInsert1To4:
                case Unit.UnitTypes.MFSDropAndInsert5To8:
                case Unit.UnitTypes.MFSDropAndInsert1To2:
                case Unit.UnitTypes.MFSDropAndInsert3To4:
                case Unit.UnitTypes.MFSDropAndInsert5To6:
                case Unit.UnitTypes.MFSDropAndInsert7To8:
                case Unit.UnitTypes.MFSDataChannel:
                case Unit.UnitTypes.MFSDropAndInsert9To12:
                case Unit.UnitTypes.MFSDropAndInsert13To16:
                case Unit.UnitTypes.MFSDropAndInsert9To10:
                case Unit.UnitTypes.MFSDropAndInsert11To12:
                case Unit.UnitTypes.MFSDropAndInsert13To14:
                case Unit.UnitTypes.MFSDropAndInsert15To16:
                    // These types share one layout: one "Channel" datapoint per channel in the
                    // "Base" group.
                    channels = dataGroup.Datapoints
                                        .Where(dp => dp.Name == "Channel")
                                        .Select(dp => Parser.StringToInt(dp.Value))
                                        .ToList();
                    break;

                case Unit.UnitTypes.MFSOrderWireA:
                    channels = dataGroup.Datapoints
                                        .Where(dp => dp.Name == "Channel")
                                        .Select(dp => Parser.StringToInt(dp.Value))
                                        .ToList();

                    // An MFSOrderWireA with an option above 9 also reads the "BaseB" group and
                    // appends its channels after the "Base" ones. A missing BaseB group leaves
                    // only the first set.
                    if (internalUnit.Option > 9)
                    {
                        Group dataGroupTwo = Helper.GroupByGroupName(externalUnit, "BaseB");

                        if (dataGroupTwo != null)
                        {
                            var channels_BandB = new List<int>();
                            channels_BandB = dataGroupTwo.Datapoints
                                                   .Where(dp => dp.Name == "Channel")
                                                   .Select(dp => Parser.StringToInt(dp.Value))
                                                   .ToList();
                            channels.AddRange(channels_BandB);
                        }
                    }
                    break;

                // MFSOrderWireAB always gets exactly two entries, A then B, from element 0 of
                // "ChannelA" and "ChannelB".
                case Unit.UnitTypes.MFSOrderWireAB:
                    int chA = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "ChannelA", 0));
                    channels.Add(chA);
                    int chB = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "ChannelB", 0));
                    channels.Add(chB);
                    break;

                case Unit.UnitTypes.MFSMultiDropAudio:
                    // MFSMultiDropAudio packs all channels into one string that is split on spaces
                    // and commas. For example, "3,5 7" yields channels 3, 5 and 7. Adjacent
                    // separators such as ", " produce empty pieces, which are parsed and added as
                    // well.
                    string dpData = Helper.DpValueByDpName(dataGroup, "Channels", 0);
                    string[] dpSubs = dpData.Split(' ', ',');
                    channels.AddRange(dpSubs.Select(dpSub => Parser.StringToInt(dpSub)));
                    break;
            }

            internalUnit.Channels = channels;
        }

        /// <summary>
        /// Replaces EtherPorts with one port per "PortAssigned" datapoint of the given group. Each
        /// port's ID is the array index, and its Assigned flag is parsed as a boolean.
        /// </summary>
        private static void LoadEtherPortInfo(EtherUnit internalUnit, Group dataGroup, Unit.UnitTypes unitType)
        {
            internalUnit.EtherPorts = dataGroup.Datapoints
                                               .Where(dp => dp.Name == "PortAssigned")
                                               .Select(dp => new EtherPort
                                                             {
                                                                 ID = dp.ArrayIndex,
                                                                 Assigned = Parser.StringToBool(dp.Value),
                                                                 ParentUnitType = unitType,
                                                                 ParentUnitOption = internalUnit.Option
                                                             })
                                               .ToList();
        }

        /// <summary>
        /// Only EtherJvtJif and EtherMrjJvtJif units get JIF slots. Each slot created from
        /// "JvtSlotAssigned" then gets its VT from the "JvtVtValue" element whose index equals the
        /// slot's ID.
        /// </summary>
        private static void LoadJifEtherSlotInfo(JifEtherUnit internalUnit, Group dataGroup, Unit.UnitTypes unitType)
        {
            if (unitType != Unit.UnitTypes.EtherJvtJif && unitType != Unit.UnitTypes.EtherMrjJvtJif)
                return;

            internalUnit.JifSlots = CreateJifSlots(dataGroup, unitType, internalUnit.Option, "JvtSlotAssigned");

            foreach (JifSlot jifSlot in internalUnit.JifSlots)
            {
                if (jifSlot != null)
                    jifSlot.VT = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "JvtVtValue", jifSlot.ID));
            }
        }

        /// <summary>
        /// Only PMAHost units get JIF slots here, from "SlotAssigned". Each slot then receives two
        /// VTs read at the slot's ID, left before right, so VTs[0] comes from "SlotVt-L" and VTs[1]
        /// from "SlotVt-R".
        /// </summary>
        private static void LoadJifSlotInfo(VMapperUnit internalUnit, Group dataGroup, Unit.UnitTypes unitType)
        {
            if (unitType != Unit.UnitTypes.PMAHost)
                return;

            internalUnit.JifSlots = CreateJifSlots(dataGroup, unitType, internalUnit.Option, "SlotAssigned");

            foreach (JifSlot jifSlot in internalUnit.JifSlots)
            {
                if (jifSlot != null)
                {
                    jifSlot.VTs.Add(Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "SlotVt-L", jifSlot.ID)));
                    jifSlot.VTs.Add(Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "SlotVt-R", jifSlot.ID)));
                }
            }
        }

        /// <summary>
        /// Builds the JVT ports and JIF slots of a JifUnit by appending to its lists. The type
        /// comes from TypeID within the Jvt category, and the port count from
        /// JvtPortsCountByUnitTypeID. JVT and JSCC_XPORT get one port and one slot per index,
        /// McmJvt adds ties and channels, and CdaxJvt adds ties, channels and an NMS channel, with
        /// a slot count separate from its port count.
        /// </summary>
        private static void LoadJvtPortInfo(JifUnit internalUnit, ExternalNetworkStructure.Unit externalUnit)
        {
            Unit.UnitTypes unitType = Unit.JifTypeByTypeID(internalUnit.TypeID, JifUnit.JifUnitCategories.Jvt);
            Group dataGroup = Helper.GroupByGroupName(externalUnit, "Base");
            int jvtPortCount = JvtPort.JvtPortsCountByUnitTypeID(internalUnit.TypeID);

            // JVT_JIF units get no ports or slots here.
            if (unitType == Unit.UnitTypes.JVT_JIF)
                return;

            switch (unitType)
            {
                case Unit.UnitTypes.JVT:
                case Unit.UnitTypes.JSCC_XPORT:
                    for (int jvtIndex = 0; jvtIndex < jvtPortCount; jvtIndex++)
                    {
                        var jvtPort = new JvtPort
                                      {
                                          ID = jvtIndex,
                                          ParentUnitType = unitType,
                                          ParentUnitOption = internalUnit.Option,
                                          JvtConfigValue = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "JvtConfig", jvtIndex)),
                                          Status = Helper.DpValueByDpName(dataGroup, "JvtStatus", jvtIndex),
                                      };
                        internalUnit.JvtPorts.Add(jvtPort);

                        // The slot's Value is read from the same "JvtConfig" element as the port's
                        // JvtConfigValue, and its VT from "JvtVtValue" at the same index.
                        JifSlot jifSlot = CreateJifSlot(dataGroup, "JvtConfig", "JvtVtValue", jvtIndex, unitType, internalUnit.Option);
                        internalUnit.JifSlots.Add(jifSlot);
                    }
                    break;

                case Unit.UnitTypes.McmJvt:
                    for (int jvtIndex = 0; jvtIndex < jvtPortCount; jvtIndex++)
                    {
                        string portLetter = JvtPort.GetJvtLetter(jvtIndex, false);
                        // Online is true only when "JvtOnline" parses to exactly 1. Each port also
                        // carries a JvtTie built from "TieData" at its index.
                        var jvtPort = new JvtPort
                                      {
                                          ID = jvtIndex,
                                          ParentUnitType = unitType,
                                          ParentUnitOption = internalUnit.Option,
                                          JvtConfigValue = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "JvtConfig", jvtIndex)),
                                          Status = Helper.DpValueByDpName(dataGroup, "JvtStatus", jvtIndex),
                                          Online = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "JvtOnline", jvtIndex)) == 1,
                                          JvtTieInfo = CreateJvtTie(externalUnit, jvtIndex)
                                      };
                        internalUnit.JvtPorts.Add(jvtPort);

                        // The slot has to be added before CreateJvtPortChannels runs, because
                        // McmJvt channels copy their TSI value from JifSlots at this port's index.
                        JifSlot jifSlot = CreateJifSlot(dataGroup, "JvtConfig", "JvtVtValue", jvtIndex, unitType, internalUnit.Option);
                        internalUnit.JifSlots.Add(jifSlot);

                        jvtPort.Channels = CreateJvtPortChannels(unitType, externalUnit, internalUnit, portLetter, jvtIndex);
                    }
                    break;

                case Unit.UnitTypes.CdaxJvt:
                    // CdaxJvt ports use different datapoint names. JvtConfigValue comes from
                    // "XpFormat", Online from "XpOnline" read as a boolean, Status from element 0
                    // of a per-letter "XpStatus" array, and NmsChannel from "CrossConnect".
                    Group cdaxGroup = Helper.GroupByGroupName(externalUnit, "CrossConnect");
                    for (int jvtIndex = 0; jvtIndex < jvtPortCount; jvtIndex++)
                    {
                        string portLetter = JvtPort.GetJvtLetter(jvtIndex, false);
                        var jvtPort = new JvtPort
                                      {
                                          ID = jvtIndex,
                                          ParentUnitType = unitType,
                                          ParentUnitOption = internalUnit.Option,
                                          JvtConfigValue = Parser.StringToInt(Helper.DpValueByDpName(dataGroup, "XpFormat", jvtIndex)),
                                          Online = Parser.StringToBool(Helper.DpValueByDpName(dataGroup, "XpOnline", jvtIndex)),
                                          Status = Helper.DpValueByDpName(dataGroup, String.Format("XpStatus{0}", JvtPort.GetJvtLetter(jvtIndex, false)), 0),
                                          JvtTieInfo = CreateJvtTie(externalUnit, jvtIndex),
                                          NmsChannel = Parser.StringToUInt(Helper.DpValueByDpName(cdaxGroup, "NmsChan", jvtIndex), 255),
                                      };
                        internalUnit.JvtPorts.Add(jvtPort);

                        jvtPort.Channels = CreateJvtPortChannels(unitType, externalUnit, internalUnit, portLetter, jvtIndex);

                        // Marks the channel whose index equals NmsChannel, but only when
                        // NmsChannel is between 1 and the channel count minus 1. With 24 channels,
                        // NmsChannel 5 marks Channels[5], while 0 or any value from 24 up marks
                        // none.
                        if (jvtPort.NmsChannel > 0 && jvtPort.NmsChannel < jvtPort.Channels.Count)
                            jvtPort.Channels[(int) jvtPort.NmsChannel].IsNms = true;
                    }

                    // CdaxJvt slots are created after all ports, from their own "SlotValue" and
                    // "SlotVt" arrays. Their count comes from JifSlotsCountByUnitTypeID rather
                    // than from the port count.
                    int jifSlotCount = JifSlot.JifSlotsCountByUnitTypeID(internalUnit.TypeID);
                    for (int jifSlotIndex = 0; jifSlotIndex < jifSlotCount; jifSlotIndex++)
                    {
                        JifSlot jifSlot = CreateJifSlot(dataGroup, "SlotValue", "SlotVt", jifSlotIndex, unitType, internalUnit.Option);
                        internalUnit.JifSlots.Add(jifSlot);
                    }
                    break;
            }
        }

        /// <summary>
        /// Appends exactly two line ports, IDs 0 and 1, for VMapperDual, VMicroMapTwoEast and
        /// PMAHost; other types get none. The VMapper types read per-side datapoint names and take
        /// both sources from index 0. PMAHost reads the same names at index 0 and 1.
        /// </summary>
        private static void LoadLinePortInfo(VMapperUnit internalUnit, Group dataGroup, Unit.UnitTypes unitType)
        {
            switch (unitType)
            {
                case Unit.UnitTypes.VMapperDual:
                case Unit.UnitTypes.VMicroMapTwoEast:
                    {
                        // The two ports differ in datapoint names (the Left and Right suffixes)
                        // but both read index 0 for Assigned and Source. Only the VnaValue read is
                        // indexed: 0 for this port and 1 for the next.
                        var leftPort = new LinePort
                                       {
                                           ID = 0,
                                           ParentUnitType = unitType,
                                           ParentUnitOption = internalUnit.Option,
                                           PortSide = Sides.Right,
                                           Assigned = Parser.StringToBool(Helper.DpValueByDpName(dataGroup, "Enable PortSpeLeft", 0)),
                                           Vna = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "VnaValue", 0)),
                                           Source = CreateLinePortSource(dataGroup, 0, "RingLeft", "NodeLeft", "SpeSourceLeft", null)
                                       };
                        internalUnit.LinePorts.Add(leftPort);

                        var rightPort = new LinePort
                                        {
                                            ID = 1,
                                            ParentUnitType = unitType,
                                            ParentUnitOption = internalUnit.Option,
                                            PortSide = Sides.Left,
                                            Assigned = Parser.StringToBool(Helper.DpValueByDpName(dataGroup, "Enable PortSpeRight", 0)),
                                            Vna = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "VnaValue", 1)),
                                            Source = CreateLinePortSource(dataGroup, 0, "RingRight", "NodeRight", "SpeSourceRight", null)
                                        };
                        internalUnit.LinePorts.Add(rightPort);
                    }
                    break;

                // PMAHost ports also carry a port number in their Source, read from the "JifPort"
                // array.
                case Unit.UnitTypes.PMAHost:
                    {
                        var leftPort = new LinePort
                                        {
                                            ID = 0,
                                            ParentUnitType = unitType,
                                            ParentUnitOption = internalUnit.Option,
                                            PortSide = Sides.Right,
                                            Assigned = Parser.StringToBool(Helper.DpValueByDpName(dataGroup, "PortJifAssigned", 0)),
                                            Vna = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "FarVnaValue", 0)),
                                            Source = CreateLinePortSource(dataGroup, 0, "Ring", "Node", "JifPortSource", "JifPort")
                                        };
                        internalUnit.LinePorts.Add(leftPort);

                        var rightPort = new LinePort
                                        {
                                            ID = 1,
                                            ParentUnitType = unitType,
                                            ParentUnitOption = internalUnit.Option,
                                            PortSide = Sides.Left,
                                            Assigned = Parser.StringToBool(Helper.DpValueByDpName(dataGroup, "PortJifAssigned", 1)),
                                            Vna = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "FarVnaValue", 1)),
                                            Source = CreateLinePortSource(dataGroup, 1, "Ring", "Node", "JifPortSource", "JifPort")
                                        };
                        internalUnit.LinePorts.Add(rightPort);
                    }
                    break;
            }
        }

        /// <summary>
        /// Loads the active image of an Oc12 with option 3 or below. Ports are read much like the
        /// newer layout, but each port starts with 12 slots of Value 255. The "SpePort" datapoints
        /// of the TSI group then overwrite selected slots with their positions in that list.
        /// </summary>
        private static void LoadOc12OldPortInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit, Unit.UnitTypes opticType)
        {
            Group tsiGroup = Helper.GroupByGroupName(externalUnit, "Tsi");
            Group cbwGroup = Helper.GroupByGroupName(externalUnit, "CBW");

            internalUnit.ActiveConfigImage.CbwPorts = new List<CbwPort>();

            int cbwPortCount = CbwPort.CBWPortsCountByUnitTypeID(internalUnit.TypeID);
            for (int cbwPortIndex = 0; cbwPortIndex < cbwPortCount; cbwPortIndex++)
            {
                int cbwPortID = cbwPortIndex;
                var cbwPort = new CbwPort
                              {
                                  ID = cbwPortID,
                                  Mode = GetCbwPortMode(cbwPortID, tsiGroup, "CbwSlot", cbwPortID - 1),
                                  Status = GetCbwPortStatus(cbwPortID, cbwGroup, "CbwStatus", cbwPortID - 1),
                                  VFlag = GetCbwPortStatusFlag(cbwPortID, cbwGroup, "CbwVflag", cbwPortID - 1),
                                  JFlag = GetCbwPortStatusFlag(cbwPortID, cbwGroup, "CbwJflag", cbwPortID - 1),
                                  UnitTypeID = GetCbwPortUnitTypeID(cbwPortID, cbwGroup, "CbwTypeID", cbwPortID - 1),
                                  ParentUnitType = opticType,
                                  ParentUnitOption = internalUnit.Option,
                                  VTs = CreateCbwPortVts(tsiGroup, opticType, internalUnit.Option, String.Format("Port{0}", CbwPort.GetCbwLetter(cbwPortID, false)), 0),
                              };
                internalUnit.ActiveConfigImage.CbwPorts.Add(cbwPort);

                cbwPort.CbwSlots = new List<CbwSlot>();
                // Every port gets 12 slots regardless of its type, all preset to 255. Slots not
                // named by any SpePort datapoint keep that value.
                for (int cbwSlotIndex = 0; cbwSlotIndex < 12; cbwSlotIndex++)
                {
                    var cbwSlot = new CbwSlot
                                     {
                                         ID = cbwSlotIndex,
                                         ParentUnitType = opticType,
                                         ParentUnitOption = internalUnit.Option,
                                         Value = 255
                                     };
                    cbwPort.CbwSlots.Add(cbwSlot);
                }

                // Port 0's VTs are renumbered by list position and enriched from the "VT" group,
                // as in the newer builders.
                if (cbwPortIndex == 0)
                {
                    Group vtGroup = Helper.GroupByGroupName(externalUnit, "VT");
                    for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                    {
                        VT vt = cbwPort.VTs[vtIndex];

                        if (vt != null)
                        {
                            vt.ID = vtIndex;
                            vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtAssign", vtIndex));
                            vt.Status = Helper.DpValueByDpName(vtGroup, "VtStatus", vtIndex);
                            vt.UnitTypeID = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtTypeID", vtIndex));
                            vt.IsDrop = true;
                        }
                    }
                }
            }

            // Each SpePort value holds a port index in its low three bits and a slot index in bits
            // 4 to 7. The slot receives the datapoint's position in this filtered list. Example:
            // at position 4, the value 35 gives port 35 & 7 = 3 and slot (35 & 240) >> 4 = 2, so
            // CbwPorts[3].CbwSlots[2].Value becomes 4.
            var spePortDatapoints = tsiGroup.Datapoints.Where(dp => dp.Name == "SpePort").ToList();
            for (int spePortDatapointIndex = 0; spePortDatapointIndex < spePortDatapoints.Count(); spePortDatapointIndex++)
            {
                int spePortValue = Parser.StringToInt(spePortDatapoints[spePortDatapointIndex].Value);
                // Values of 0 or below, and the value 7, are skipped before decoding.
                if (spePortValue <= 0 || spePortValue == 7)
                    continue;

                int portIndex = spePortValue & 7;
                // After masking, the port index is 0 to 7. The value 7 is rejected here, which
                // leaves ports 0 to 6.
                if (portIndex <= -1 || portIndex >= 7)
                    continue;

                int slotIndex = (spePortValue & 240) >> 4;
                CbwPort cbwPort = internalUnit.ActiveConfigImage.CbwPorts[portIndex];
                // Four bits allow slot indexes up to 15. Indexes 12 to 15 fail this bound check
                // against the 12 preset slots and are skipped.
                if (cbwPort == null || slotIndex <= -1 || slotIndex >= cbwPort.CbwSlots.Count)
                    continue;

                cbwPort.CbwSlots[slotIndex].Value = spePortDatapointIndex;
            }
        }

        /// <summary>
        /// Loads active and backup images of an Oc12 with an option above 3, one active and one
        /// backup port per index up to CBWPortsCountByUnitTypeID. Active ports read "Tsi", "CBW",
        /// "CBWSlots" and "VT"; backup ports read "BackupTsi" and "BackupVT".
        /// </summary>
        private static void LoadOc12PortInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit, Unit.UnitTypes opticType)
        {
            try
            {
                // Both lists are replaced before any group is read. If a later lookup or parse
                // throws, the images keep the ports added so far.
                internalUnit.ActiveConfigImage.CbwPorts = new List<CbwPort>();
                internalUnit.BackupConfigImage.CbwPorts = new List<CbwPort>();

                Group tsiGroup = Helper.GroupByGroupName(externalUnit, "Tsi");
                Group cbwGroup = Helper.GroupByGroupName(externalUnit, "CBW");
                Group cbwSlotsGroup = Helper.GroupByGroupName(externalUnit, "CBWSlots");
                Group vtGroup = Helper.GroupByGroupName(externalUnit, "VT");
                Group backupTsiGroup = Helper.GroupByGroupName(externalUnit, "BackupTsi");
                Group backupVTGroup = Helper.GroupByGroupName(externalUnit, "BackupVT");

                int cbwPortCount = CbwPort.CBWPortsCountByUnitTypeID(internalUnit.TypeID);
                for (int cbwPortIndex = 0; cbwPortIndex < cbwPortCount; cbwPortIndex++)
                {
                    internalUnit.ActiveConfigImage.CbwPorts.Add(CreateOc12CbwPortActiveImage(cbwPortIndex, opticType, internalUnit.Option, tsiGroup, cbwGroup, vtGroup, cbwSlotsGroup));
                    internalUnit.BackupConfigImage.CbwPorts.Add(CreateOc12CbwPortBackupImage(cbwPortIndex, opticType, internalUnit.Option, backupTsiGroup, backupVTGroup));
                }
            }
            catch (Exception e)
            {
                // Any exception is shown in a Windows Forms message box and then swallowed, so the
                // caller continues with the partial port data.
                System.Windows.Forms.MessageBox.Show(e.Message);
            }
        }

        /// <summary>
        /// Loads the Oc1 layout: one CBW port, ID 0, holding 28 VTs marked IsDrop. Each VT's
        /// JifPortValue comes from the "JifPort" group, and its Status and UnitTypeID come from
        /// "VtInfo", all at the VT's index.
        /// </summary>
        private static void LoadOc1PortInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit, Unit.UnitTypes opticType)
        {
            internalUnit.ActiveConfigImage.CbwPorts = new List<CbwPort>();

            var cbwPort = new CbwPort
                          {
                              ID = 0,
                              ParentUnitType = opticType,
                              ParentUnitOption = internalUnit.Option,
                              VTs = new List<VT>(28)
                          };
            internalUnit.ActiveConfigImage.CbwPorts.Add(cbwPort);

            Group jifGroup = Helper.GroupByGroupName(externalUnit, "JifPort");
            Group vtGroup = Helper.GroupByGroupName(externalUnit, "VtInfo");

            for (int vtIndex = 0; vtIndex < 28; vtIndex++)
            {
                var vt = new VT
                         {
                             ID = vtIndex,
                             JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(jifGroup, "VtAssign", vtIndex)),
                             Status = Helper.DpValueByDpName(vtGroup, "VtStatus", vtIndex),
                             UnitTypeID = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtTypeID", vtIndex)),
                             IsDrop = true,
                             ParentUnitType = opticType,
                             ParentUnitOption = internalUnit.Option
                         };
                cbwPort.VTs.Add(vt);
            }
        }

        /// <summary>
        /// Loads active and backup images of an Oc3 with an option above 3. Active ports read
        /// "Tsi", "CBW" and "VT", while backup ports read "TsiBackup" alone.
        /// </summary>
        private static void LoadOc3NewPortInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit, Unit.UnitTypes opticType)
        {
            try
            {
                int cbwPortCount = CbwPort.CBWPortsCountByUnitTypeID(internalUnit.TypeID);

                internalUnit.ActiveConfigImage.CbwPorts = new List<CbwPort>();
                internalUnit.BackupConfigImage.CbwPorts = new List<CbwPort>();

                Group tsiGroup = Helper.GroupByGroupName(externalUnit, "Tsi");
                Group backupTsiGroup = Helper.GroupByGroupName(externalUnit, "TsiBackup");
                Group cbwGroup = Helper.GroupByGroupName(externalUnit, "CBW");
                Group vtGroup = Helper.GroupByGroupName(externalUnit, "VT");

                for (int i = 0; i < cbwPortCount; i++)
                {
                    internalUnit.ActiveConfigImage.CbwPorts.Add(CreateOC3CbwPortActiveImage(i, opticType, internalUnit.Option, tsiGroup, cbwGroup, vtGroup));
                    internalUnit.BackupConfigImage.CbwPorts.Add(CreateOc3CbwPortBackupImage(i, opticType, internalUnit.Option, backupTsiGroup));
                }
            }
            catch (Exception e)
            {
                System.Windows.Forms.MessageBox.Show(e.Message);
            }
        }

        /// <summary>
        /// Loads the active image of an Oc3 with option 3 or below, using SPE-named datapoints.
        /// Mode comes from "SpeCfg" in "TSI", and Status, the flags and UnitTypeID come from
        /// "SPEinfo". VTs come from the "Tsi" plus SPE-letter arrays starting at index 1, so array
        /// index 1 becomes VT 0.
        /// </summary>
        private static void LoadOc3OldPortInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit, Unit.UnitTypes opticType)
        {
            try
            {
                Group tsiGroup = Helper.GroupByGroupName(externalUnit, "TSI");
                Group speGroup = Helper.GroupByGroupName(externalUnit, "SPEinfo");
                internalUnit.ActiveConfigImage.CbwPorts = new List<CbwPort>();

                int cbwPortCount = CbwPort.CBWPortsCountByUnitTypeID(internalUnit.TypeID);
                for (int cbwPortIndex = 0; cbwPortIndex < cbwPortCount; cbwPortIndex++)
                {
                    int cbwPortID = cbwPortIndex;
                    var cbwPort = new CbwPort
                                  {
                                      ID = cbwPortID,
                                      Mode = GetCbwPortMode(cbwPortID, tsiGroup, "SpeCfg", cbwPortID - 1),
                                      Status = GetCbwPortStatus(cbwPortID, speGroup, "SpeStatus", cbwPortID - 1),
                                      VFlag = GetCbwPortStatusFlag(cbwPortID, speGroup, "SpeVflag", cbwPortID - 1),
                                      JFlag = GetCbwPortStatusFlag(cbwPortID, speGroup, "SpeJflag", cbwPortID - 1),
                                      UnitTypeID = GetCbwPortUnitTypeID(cbwPortID, speGroup, "SPETypeID", cbwPortID - 1),
                                      ParentUnitType = opticType,
                                      ParentUnitOption = internalUnit.Option,
                                      VTs = CreateCbwPortVts(tsiGroup, opticType, internalUnit.Option, String.Format("Tsi{0}", CbwPort.GetSpeLetter(cbwPortID, false)), 1),
                                  };
                    internalUnit.ActiveConfigImage.CbwPorts.Add(cbwPort);

                    if (cbwPortIndex == 0)
                    {
                        // For port 0 the VTs are renumbered from 0 by list position, replacing the
                        // IDs shifted by CreateCbwPortVts. They are then enriched from the "VT"
                        // group at those positions.
                        Group vtGroup = Helper.GroupByGroupName(externalUnit, "VT");

                        for (int vtIndex = 0; vtIndex < cbwPort.VTs.Count; vtIndex++)
                        {
                            VT vt = cbwPort.VTs[vtIndex];

                            if (vt != null)
                            {
                                vt.ID = vtIndex;
                                vt.JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtAssign", vtIndex));
                                vt.Status = Helper.DpValueByDpName(vtGroup, "VtStatus", vtIndex);
                                vt.UnitTypeID = Parser.StringToInt(Helper.DpValueByDpName(vtGroup, "VtTypeID", vtIndex));
                                vt.IsDrop = true;
                            }
                        }
                    }
                }
            }
            catch (Exception e)
            {
                System.Windows.Forms.MessageBox.Show(e.Message);
            }
        }

        /// <summary>
        /// Loads active and backup images of an Oc48. Active ports read "Tsi", "CBW", "VT" and
        /// "Sts"; backup ports read "BackupTsi" and "BackupSts", which also carry their slot types.
        /// </summary>
        private static void LoadOc48PortInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit, Unit.UnitTypes opticType)
        {
            try
            {
                internalUnit.ActiveConfigImage.CbwPorts = new List<CbwPort>();
                internalUnit.BackupConfigImage.CbwPorts = new List<CbwPort>();

                Group tsiGroup = Helper.GroupByGroupName(externalUnit, "Tsi");
                Group cbwGroup = Helper.GroupByGroupName(externalUnit, "CBW");
                Group stsGroup = Helper.GroupByGroupName(externalUnit, "Sts");
                Group vtGroup = Helper.GroupByGroupName(externalUnit, "VT");
                Group backupTsiGroup = Helper.GroupByGroupName(externalUnit, "BackupTsi");
                Group backupStsGroup = Helper.GroupByGroupName(externalUnit, "BackupSts");

                int cbwPortCount = CbwPort.CBWPortsCountByUnitTypeID(internalUnit.TypeID);
                for (int cbwPortIndex = 0; cbwPortIndex < cbwPortCount; cbwPortIndex++)
                {
                    internalUnit.ActiveConfigImage.CbwPorts.Add(CreateOc48CbwPortActiveImage(cbwPortIndex, opticType, internalUnit.Option, tsiGroup, cbwGroup, vtGroup, stsGroup));
                    internalUnit.BackupConfigImage.CbwPorts.Add(CreateOC48CbwPortBackupImage(cbwPortIndex, opticType, internalUnit.Option, backupTsiGroup, backupStsGroup));
                }
            }
            catch (Exception e)
            {
                System.Windows.Forms.MessageBox.Show(e.Message);
            }
        }

        /// <summary>
        /// Copies BerSection, CvSection, BerLine and CvLine from a group's datapoints by name. Two
        /// datapoint names feed each field, so when both are present the one later in the group
        /// wins. A null group leaves the fields untouched.
        /// </summary>
        private static void LoadOpticErrorCountInfo(OpticUnit internalUnit, Group dataGroup)
        {
            if (dataGroup == null)
                return;

            foreach (Datapoint dp in dataGroup.Datapoints)
            {
                if (dp == null)
                    return;

                switch (dp.Name)
                {
                    case "B1Ber":
                        internalUnit.BerSection = dp.Value;
                        break;
                    case "BerS":
                        internalUnit.BerSection = dp.Value;
                        break;
                    case "B1Count":
                        internalUnit.CvSection = Parser.StringToUInt(dp.Value);
                        break;
                    case "CvS":
                        internalUnit.CvSection = Parser.StringToUInt(dp.Value);
                        break;
                    case "B2Ber":
                        internalUnit.BerLine = dp.Value;
                        break;
                    case "BerL":
                        internalUnit.BerLine = dp.Value;
                        break;
                    case "B2Count":
                        internalUnit.CvLine = Parser.StringToUInt(dp.Value);
                        break;
                    case "CvL":
                        internalUnit.CvLine = Parser.StringToUInt(dp.Value);
                        break;
                }
            }
        }

        /// <summary>
        /// Copies optic readings into the unit by datapoint name and ignores names it does not
        /// know. Several fields have two source names: UnitTemp from "MainBoardTemp" or
        /// "UnitTemperature", FotTemp from "TopBoardTemp" or "FotTemperature", TimingSource from
        /// "SyncMode" or "TimingSource", and XmtPll from "XmtPll" or "PllVoltage". The datapoint
        /// later in the group wins.
        /// </summary>
        private static void LoadOpticStatusInfo(OpticUnit internalUnit, Group dataGroup)
        {
            if (dataGroup == null)
                return;

            foreach (Datapoint dp in dataGroup.Datapoints)
            {
                if (dp == null)
                    return;

                switch (dp.Name)
                {
                    case "XmtPower":
                        internalUnit.XmtLevel = Parser.StringToDouble(dp.Value);
                        break;
                    case "OpticRcvLevel":
                        internalUnit.RcvLevel = Parser.StringToDouble(dp.Value);
                        break;
                    case "SyncType":
                        internalUnit.SyncNodeType = dp.Value;
                        break;
                    case "SyncPriority":
                        internalUnit.SyncPriority = dp.Value;
                        break;
                    case "SyncMode":
                        internalUnit.TimingSource = dp.Value;
                        break;
                    case "TimingSource":
                        internalUnit.TimingSource = dp.Value;
                        break;
                    case "SsmMode":
                        internalUnit.SsmMode = dp.Value;
                        break;
                    case "SsmTransmit":
                        internalUnit.SsmXmt = dp.Value;
                        break;
                    case "SsmReceive":
                        internalUnit.SsmRcv = dp.Value;
                        break;
                    case "NmsMode":
                        internalUnit.Nms = dp.Value;
                        break;
                    case "TraceXmt":
                        internalUnit.TraceXmt = dp.Value;
                        break;
                    case "TraceRcv":
                        internalUnit.TraceRcv = dp.Value;
                        break;
                    case "TopBoardTemp":
                        internalUnit.FotTemp = Parser.StringToDouble(dp.Value);
                        break;
                    case "MainBoardTemp":
                        internalUnit.UnitTemp = Parser.StringToDouble(dp.Value);
                        break;
                    case "UnitTemperature":
                        internalUnit.UnitTemp = Parser.StringToDouble(dp.Value);
                        break;
                    case "FotTemperature":
                        internalUnit.FotTemp = Parser.StringToDouble(dp.Value);
                        break;
                    case "LaserCurrent":
                        internalUnit.Laser = Parser.StringToDouble(dp.Value);
                        break;
                    case "XmtPll":
                        internalUnit.XmtPll = Parser.StringToDouble(dp.Value);
                        break;
                    case "PllVoltage":
                        internalUnit.XmtPll = Parser.StringToDouble(dp.Value);
                        break;
                    case "PwmVoltage":
                        internalUnit.Pwm = Parser.StringToDouble(dp.Value);
                        break;
                }
            }
        }

        /// <summary>
        /// Reads PaddleboardValue, ModuleAValue and ModuleBValue from element 0 of their
        /// datapoints, each parsed with a second argument of 255.
        /// </summary>
        private static void LoadPaddleboardInfo(EtherUnit internalUnit, Group dataGroup)
        {
            internalUnit.PaddleboardValue = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "PaddleBoardValue", 0), 255);
            internalUnit.ModuleAValue = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "TypeAValue", 0), 255);
            internalUnit.ModuleBValue = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "TypeBValue", 0), 255);
        }

        /// <summary>
        /// Adds an alternative subpath for each path element that names a different VT or channel
        /// than the unit's own subpath. The copy keeps the rest of the subpath and replaces only
        /// that field. Values of 0 or below, values equal to the current field, and other levels
        /// add nothing. Example: at VT level with Subpath.Vt 3, elements 3, 5, 0 and 5 add two
        /// identical subpaths with Vt 5.
        /// </summary>
        private static void LoadPathElementsToAddress(Unit internalUnit, ExternalNetworkStructure.Unit externalUnit, Unit.UnitLevels level)
        {
            foreach (ExternalNetworkStructure.PathElement pathElement in externalUnit.PathElements)
            {
                if (pathElement == null)
                    continue;

                switch (level)
                {
                    case Unit.UnitLevels.VT:
                        if (pathElement.Value > 0 && pathElement.Value != internalUnit.Subpath.Vt)
                        {
                            var vtSubpath = new Subpath(internalUnit.Subpath.Value)
                                            {
                                                Vt = (byte) pathElement.Value
                                            };

                            internalUnit.AlternativeSubpaths.Add(vtSubpath);
                        }
                        break;

                    case Unit.UnitLevels.Channel:
                        if (pathElement.Value > 0 && pathElement.Value != internalUnit.Subpath.Channel)
                        {
                            var channelSubpath = new Subpath(internalUnit.Subpath.Value)
                                                    {
                                                        Channel = (byte)pathElement.Value
                                                    };

                            internalUnit.AlternativeSubpaths.Add(channelSubpath);
                        }
                        break;
                }
            }
        }

        /// <summary>
        /// Builds the single CBW port of a SpeJifUnit, ID 0, with 28 VTs marked IsDrop. Each VT's
        /// JifPortValue, Status and UnitTypeID come from element vtIndex of the "VtAssign",
        /// "VtStatus" and "VtTypeID" arrays in "Base". CbwPorts is replaced, not appended to.
        /// </summary>
        private static void LoadSpeJifInfo(SpeJifUnit internalUnit, ExternalNetworkStructure.Unit externalUnit)
        {
            Unit.UnitTypes unitType = Unit.UnitTypeByUnitTypeID(internalUnit.TypeID);

            internalUnit.CbwPorts = new List<CbwPort>();
            var cbwPort = new CbwPort
                          {
                              ID = 0,
                              ParentUnitType = unitType,
                              ParentUnitOption = internalUnit.Option,
                              VTs = new List<VT>(28)
                          };
            internalUnit.CbwPorts.Add(cbwPort);

            const int vtCount = 28;
            const string dpArrayName = "Base";
            Group group = Helper.GroupByGroupName(externalUnit, dpArrayName);

            for (int vtIndex = 0; vtIndex < vtCount; vtIndex++)
            {
                var vt = new VT
                         {
                             ID = vtIndex,
                             JifPortValue = Parser.StringToInt(Helper.DpValueByDpName(group, "VtAssign", vtIndex)),
                             Status = Helper.DpValueByDpName(group, "VtStatus", vtIndex),
                             UnitTypeID = Parser.StringToInt(Helper.DpValueByDpName(group, "VtTypeID", vtIndex)),
                             IsDrop = true,
                             ParentUnitType = unitType,
                             ParentUnitOption = internalUnit.Option
                         };
                cbwPort.VTs.Add(vt);
            }
        }

        /// <summary>
        /// Fills the Sts1 lists of the active image and, for some layouts, the backup image.
        /// OC1_JIF, OC3_JIF and OC3_FE get none. Oc1 gets one entry and Oc3 with option 3 or below
        /// gets three, all with Value 0. The other Oc3 and Oc12 cases and Oc48 read "StsTypeValue"
        /// or "Sts1TypeValue" datapoints from type-specific groups.
        /// </summary>
        private static void LoadStsInfo(OpticUnit internalUnit, ExternalNetworkStructure.Unit externalUnit)
        {
            Unit.UnitTypes opticType = Unit.OpticTypeByTypeID(internalUnit.TypeID);

            if (opticType == Unit.UnitTypes.OC1_JIF)
                return;

            switch (opticType)
            {
                case Unit.UnitTypes.OC3_JIF:
                case Unit.UnitTypes.OC3_FE:
                    break;
                case Unit.UnitTypes.Oc1:
                    internalUnit.ActiveConfigImage.STS1s = CreateOldOpticSts1s(1, opticType, internalUnit.Option);
                    break;
                case Unit.UnitTypes.Oc3:
                    if (internalUnit.Option > 3)
                    {
                        // Oc3 with an option above 3 reads active types from "Base" and backup
                        // types from "Tsi".
                        internalUnit.ActiveConfigImage.STS1s = CreateNewOpticSts1s(externalUnit, "Base", "StsTypeValue", opticType, internalUnit.Option);
                        internalUnit.BackupConfigImage.STS1s = CreateNewOpticSts1s(externalUnit, "Tsi", "StsTypeValue", opticType, internalUnit.Option);
                    }
                    else
                    {
                        internalUnit.ActiveConfigImage.STS1s = CreateOldOpticSts1s(3, opticType, internalUnit.Option);
                    }
                    break;
                case Unit.UnitTypes.Oc12:
                    if (internalUnit.Option > 3)
                    {
                        // Oc12 with an option above 3 reads active types from "Sts" and backup
                        // types from "BackupVT".
                        internalUnit.ActiveConfigImage.STS1s = CreateNewOpticSts1s(externalUnit, "Sts", "StsTypeValue", opticType, internalUnit.Option);
                        internalUnit.BackupConfigImage.STS1s = CreateNewOpticSts1s(externalUnit, "BackupVT", "StsTypeValue", opticType, internalUnit.Option);
                    }
                    else
                    {
                        // Oc12 with option 3 or below reads types from "Base" with the same
                        // mapping as CreateNewOpticSts1s, and keeps only an active list.
                        Group group = Helper.GroupByGroupName(externalUnit, "Base");
                        internalUnit.ActiveConfigImage.STS1s = group.Datapoints
                                                                    .Where(dp => dp.Name == "StsTypeValue")
                                                                    .Select(dp =>
                                                                            {
                                                                                var sts1 = new Sts1
                                                                                           {
                                                                                               ID = dp.ArrayIndex,
                                                                                               Value = Parser.StringToUInt(dp.Value, 0),
                                                                                               ParentUnitType = opticType,
                                                                                               ParentUnitOption = internalUnit.Option
                                                                                           };

                                                                                return sts1;
                                                                            })
                                                                    .ToList();
                    }
                    break;
                case Unit.UnitTypes.Oc48:
                    // Oc48 reads "Sts1TypeValue" rather than "StsTypeValue", from "Sts" and
                    // "BackupSts".
                    internalUnit.ActiveConfigImage.STS1s = CreateNewOpticSts1s(externalUnit, "Sts", "Sts1TypeValue", opticType, internalUnit.Option);
                    internalUnit.BackupConfigImage.STS1s = CreateNewOpticSts1s(externalUnit, "BackupSts", "Sts1TypeValue", opticType, internalUnit.Option);
                    break;
            }
        }

        /// <summary>
        /// Sets LocationRack, LocationShelf and LocationSlot from element 0 of "Rack", "Shelf" and
        /// "Slot", each parsed to a byte. A null group leaves the location as it was.
        /// </summary>
        private static void LoadUnitPhysicalLocation(Unit internalUnit, Group dataGroup)
        {
            if (dataGroup == null)
                return;

            internalUnit.LocationRack = Parser.StringToByte(Helper.DpValueByDpName(dataGroup, "Rack", 0));
            internalUnit.LocationShelf = Parser.StringToByte(Helper.DpValueByDpName(dataGroup, "Shelf", 0));
            internalUnit.LocationSlot = Parser.StringToByte(Helper.DpValueByDpName(dataGroup, "Slot", 0));
        }

        /// <summary>
        /// Replaces VideoPorts with one port per enable datapoint, then fills each port's
        /// PaddleboardType, Vna and UnitTypeIDValue. The paddleboard datapoint name is numbered
        /// from 1 while IDs start at 0: port ID 0 reads "Vport1PaddleBoard", or "Vp1Pdl" for
        /// PMAHost. Other unit types leave VideoPorts untouched.
        /// </summary>
        private static void LoadVideoPortInfo(VMapperUnit internalUnit, Group dataGroup, Unit.UnitTypes unitType)
        {
            switch (unitType)
            {
                case Unit.UnitTypes.VMapperDual:
                case Unit.UnitTypes.VMicroMapTwoEast:
                    internalUnit.VideoPorts = dataGroup.Datapoints
                                                       .Where(dp => dp.Name == "Enable PortVp")
                                                       .Select(dp =>
                                                               {
                                                                   var videoPort = new VideoPort
                                                                                   {
                                                                                       ID = dp.ArrayIndex,
                                                                                       Assigned = Parser.StringToBool(dp.Value),
                                                                                       ParentUnitType = unitType,
                                                                                       ParentUnitOption = internalUnit.Option,
                                                                                   };

                                                                   return videoPort;
                                                               })
                                                       .ToList();
                    foreach (VideoPort videoPort in internalUnit.VideoPorts)
                    {
                        if (videoPort != null)
                        {
                            videoPort.PaddleboardType = Helper.DpValueByDpName(dataGroup, String.Format("Vport{0}PaddleBoard", videoPort.ID + 1), 0);
                            videoPort.Vna = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "VpVnaValue", videoPort.ID));
                            videoPort.UnitTypeIDValue = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "VpUnitIdValue", videoPort.ID));
                        }
                    }
                    break;

                case Unit.UnitTypes.PMAHost:
                    internalUnit.VideoPorts = dataGroup.Datapoints
                                                       .Where(dp => dp.Name == "PortVpAssigned")
                                                       .Select(dp =>
                                                               {
                                                                   var videoPort = new VideoPort
                                                                                   {
                                                                                       ID = dp.ArrayIndex,
                                                                                       Assigned = Parser.StringToBool(dp.Value),
                                                                                       ParentUnitType = unitType,
                                                                                       ParentUnitOption = internalUnit.Option,
                                                                                   };

                                                                   return videoPort;
                                                               })
                                                       .ToList();
                    foreach (VideoPort videoPort in internalUnit.VideoPorts)
                    {
                        if (videoPort != null)
                        {
                            videoPort.PaddleboardType = Helper.DpValueByDpName(dataGroup, String.Format("Vp{0}Pdl", videoPort.ID + 1), 0);
                            videoPort.Vna = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "VpVnaValue", videoPort.ID));
                            videoPort.UnitTypeIDValue = Parser.StringToUInt(Helper.DpValueByDpName(dataGroup, "VpUnitIdValue", videoPort.ID));
                        }
                    }
                    break;
            }
        }

        /// <summary>
        /// Copies Oc48 slot types onto every third slot of a port: datapoint n sets slot 3n.
        /// Example: with four SlotType datapoints and 12 slots, slots 0, 3, 6 and 9 get types and
        /// the rest keep theirs. A datapoint whose target index lies past the slot count is
        /// ignored, and port 0 and ports without slots are skipped.
        /// </summary>
        private static void SetOc48CbwSlotTypes(int cbwPortIndex, CbwPort cbwPort, Group stsGroup)
        {
            if (cbwPortIndex > 0 && cbwPort.CbwSlots != null && cbwPort.CbwSlots.Count > 0)
            {
                List<Datapoint> slotTypeDatapoints = GetOc48SlotTypes(cbwPortIndex, stsGroup);
                int slotTypeDatapointsCount = slotTypeDatapoints.Count();
                int cbwSlotsCount = cbwPort.CbwSlots.Count;

                if (slotTypeDatapointsCount > 0)
                {
                    for (int dpIndex = 0; dpIndex < slotTypeDatapointsCount; dpIndex++)
                    {
                        int dpValue = Parser.StringToInt(slotTypeDatapoints[dpIndex].Value);
                        int slotIndex = dpIndex * 3;

                        if (cbwSlotsCount > slotIndex)
                        {
                            CbwSlot slot = cbwPort.CbwSlots[slotIndex];

                            if (slot != null)
                                slot.SlotTypeValue = dpValue;
                        }
                    }
                }
            }
        }

        #endregion
    }
}
