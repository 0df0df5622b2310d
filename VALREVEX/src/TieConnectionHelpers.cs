/*
 * Static helpers that walk a tree of physical entities (units whose children, keyed by int,
 * include ports) to build pick lists for tie connections and to label entities. GetUnits
 * recursively collects units whose model code fits the caller's base-code type. GetPorts then
 * lists a chosen unit's ports that pass IsAllowedPort, flagging those an existing tie already
 * occupies. The lookup and description helpers turn failures into null, "" or "Error". GetUnits
 * and GetPorts instead show the exception message in a message box. The only shared state is the
 * caller-owned result collection they append to.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Collections.ObjectModel;
using System.Text.RegularExpressions;
using System.Windows.Forms;

using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
    public static class TieConnectionHelpers
    {

        public const string CDefaultOption = "<< Select >>";

        /// <summary>
        /// Returns the first child of a unit that is a port at relative position portId. A null
        /// entity, a non-unit entity, no match or any exception all yield null.
        /// </summary>
        public static IPhysicalEntity GetPort(IPhysicalEntity entity, int portId)
        {

            try
            {
                if (entity != null)
                {
                    IUnit unit = entity as IUnit;
                    if (unit != null)
                    {
                        IDictionary<int, IPhysicalEntity> children = unit.Children;

                        // If two ports share a position, the dictionary's enumeration order
                        // decides which one is returned.
                        return (from child in children
                                where child.Value is IUnitPort && child.Value.ParentRelPosition == portId
                                select child.Value).FirstOrDefault();
                    }
                }
            }
            catch 
            {
                return null;
            }

            return null;
        }

        /// <summary>
        /// Returns the second "/" segment of the port name, so "A/B/C" gives "B". A name without
        /// "/" is returned whole, a null port gives "", and an exception such as a null Name gives
        /// "Error".
        /// </summary>
        public static string GetPortDescription(IPhysicalEntity port)
        {
            try
            {
                if (port != null)
                {
                    string[] names = Regex.Split(port.Name, @"/");

                    if (names.Length > 1)
                    {
                        return names[1];
                    }

                    return port.Name;
                }
            }
            catch
            {
                return "Error";
            }

            return "";
        }

        /// <summary>
        /// Builds "Model (Side, serial)" from the first space-separated serial token. A unit "X" on
        /// the left side with serial "123 456" gives "X (Left, 123)". A null or non-unit entity
        /// gives "", and an exception such as a null SerialNumber gives "Error".
        /// </summary>
        public static string GetUnitDescription(IPhysicalEntity entity)
        {
            try
            {
                if (entity == null)
                {
                    return "";
                }

                IUnit unit = entity as IUnit;

                if (unit == null)
                {
                    return "";
                }

                string[] sn = unit.SerialNumber.Split(' ');
                // Any Side value other than LeftSide is labelled Right.
                string str = (UnitSideTypes)unit.Side == UnitSideTypes.LeftSide ? "Left" : "Right";

                // Splitting "" or a serial with a leading space yields an empty first token, so
                // the serial is omitted, giving "X (Left)".
                if (sn.Length > 0 && sn[0].Length > 0)
                {
                    str += String.Format(", {0}", sn[0]);
                }

                return String.Format("{0} ({1})", unit.ModelName, str);
            }
            catch
            {
                return "Error";
            }
        }

        /// <summary>
        /// Depth-first search of the entity and its descendants for a unit with the given permanent
        /// ID, checking each node before its children. Every throw below is caught by this frame's
        /// catch and turned into null, so invalid input means "not found".
        /// </summary>
        public static IPhysicalEntity GetChildEntityByPermanentId(IPhysicalEntity entity, uint unitPermamentId)
        {

            try
            {
                if (entity == null)
                {
                    throw new ArgumentNullException("entity");
                }
                if (unitPermamentId == 0)
                {
                    throw new ArgumentNullException("unitPermamentId");
                }

                if (entity is IUnit && (entity as IUnit).PermanentID() == unitPermamentId)
                {
                    return entity;
                }

                // A leaf whose Children is null ends here as not found. The parent frame then
                // moves on to its next sibling.
                if (entity.Children == null)
                {
                    throw new NullReferenceException("entity.Children");
                }

                foreach (KeyValuePair<int, IPhysicalEntity> child in entity.Children)
                {
                    if (child.Value == null)
                    {
                        // A null child abandons the remaining siblings at this level only. The
                        // parent frame still continues with its own siblings.
                        throw new NullReferenceException("child.Value");
                    }

                    IPhysicalEntity res = GetChildEntityByPermanentId(child.Value, unitPermamentId);

                    if (res != null)
                    {
                        return res;
                    }
                }
            }
            catch
            {
                return null;
            }

            return null;
        }

        /// <summary>
        /// Appends a TieConnection for each unit in value and all its descendants whose
        /// BaseCodeNumber is in the set allowed for baseCodeType, in parent-before-child order.
        /// Base-code types without a case add nothing but still recurse. The null check sits
        /// outside the try, so a descendant with null Children throws into its parent frame's
        /// catch. That shows a message box and skips the parent's remaining siblings, while higher
        /// levels carry on.
        /// </summary>
        public static void GetUnits(IDictionary<int, IPhysicalEntity> value, UnitBaseCodeTypes baseCodeType, 
            ref ObservableCollection<TieConnection> result)
        {
            if (value == null)
            {
                throw new ArgumentNullException("value");
            }

            try
            {
                foreach (KeyValuePair<int, IPhysicalEntity> child in value)
                {
                    if (child.Value != null)
                    {
                        if (child.Value is IUnit)
                        {
                            IUnit unit = child.Value as IUnit;
                            long code = unit.BaseCodeNumber();

                            switch (baseCodeType)
                            {
                                case UnitBaseCodeTypes.Unknown:
                                    // Unknown accepts all six model codes, the union of the two
                                    // sets below.
                                    if (code == (long)UnitModelIdTypes.Gbe16_SFP || code == (long)UnitModelIdTypes.SDH12d1 ||
                                        code == (long)UnitModelIdTypes.SDH12g1 || code == (long)UnitModelIdTypes.Gbe16_RoHS ||
                                        code == (long)UnitModelIdTypes.Gbe16_S1100 || code == (long)UnitModelIdTypes.SDH8d1)
                                    {
                                        result.Add(new TieConnection(unit));
                                    }

                                    break;

                                case UnitBaseCodeTypes.A100G:
                                case UnitBaseCodeTypes.SDH12d1:
                                case UnitBaseCodeTypes.N12G2:

                                    if (code == (long)UnitModelIdTypes.SDH12d1 || code == (long)UnitModelIdTypes.SDH12g1 ||
                                        code == (long)UnitModelIdTypes.Gbe16_RoHS)
                                    {
                                        result.Add(new TieConnection(unit));
                                    }
                                    
                                    break;

                                case UnitBaseCodeTypes.OC192:
                                case UnitBaseCodeTypes.OC192B:
                                case UnitBaseCodeTypes.N10D10:

                                    if (code == (long)UnitModelIdTypes.Gbe16_SFP || code == (long)UnitModelIdTypes.Gbe16_S1100 ||
                                        code == (long)UnitModelIdTypes.SDH8d1)
                                    {
                                        result.Add(new TieConnection(unit));
                                    }

                                    break;
                            }
                        }

                        // Recursion runs for every non-null child, unit or not, so units nested
                        // under non-unit entities are still found.
                        GetUnits(child.Value.Children, baseCodeType, ref result);
                    }
                }
            }
            catch (Exception err)
            {
                System.Windows.Forms.MessageBox.Show(err.Message);
            }
        }

        /// <summary>
        /// Adds a TieConnection for each port of the unit whose position is below 100 and whose
        /// type IsAllowedPort permits for the unit's base code. It checks currTies on the near or
        /// far end, chosen by nearEnd, to flag ports already in use. A null unit is caught and
        /// reported in a message box.
        /// </summary>
        public static void GetPorts(IUnit unit, ref ObservableCollection<TieConnection> result, BindingList<TieConnectionsItem> currTies, bool nearEnd)
        {
            try
            {
                if (unit == null)
                {
                    throw new ArgumentNullException("unit");
                }

                // BaseCodeNumber is cast straight to the enum. A value that no case in
                // IsAllowedPort names makes every port disallowed.
                UnitBaseCodeTypes baseType = (UnitBaseCodeTypes)unit.BaseCodeNumber();

                foreach (KeyValuePair<int, IPhysicalEntity> child in unit.Children)
                {
                    if (child.Value != null && child.Value is IUnitPort)
                    {
                        IUnitPort port = child.Value as IUnitPort;

                        if (port.ParentRelPosition < 100 && IsAllowedPort(baseType, port.Type()))
                        {
                            TieConnection tie = new TieConnection(port);

                            // Ties for other units are skipped. For this unit, IsUsed is
                            // overwritten by each tie until one matches the port, then the loop
                            // stops. With near ties on ports 3 and 5, port 5 ends true. If no tie
                            // names this unit, IsUsed keeps whatever the constructor set.
                            foreach (TieConnectionsItem t in currTies)
                            {
                                if (nearEnd)
                                {
                                    if (t.UnitNearId != unit.PermanentID())
                                    {
                                        continue;
                                    }

                                    tie.IsUsed = (t.PortNearId == port.ParentRelPosition);

                                    if (tie.IsUsed)
                                    {
                                        break;
                                    }
                                }
                                else
                                {
                                    // Same rule as the near branch, applied to the far-end unit
                                    // and port IDs.
                                    if (t.UnitFarId == unit.PermanentID())
                                    {
                                        tie.IsUsed = (t.PortFarId == port.ParentRelPosition);

                                        if (tie.IsUsed)
                                        {
                                            break;
                                        }
                                    }
                                }
                            }
                            
                            result.Add(tie);
                        }
                    }
                }
            }
            catch (Exception err)
            {
                System.Windows.Forms.MessageBox.Show(err.Message);
            }
        }

        /// <summary>
        /// Maps a unit base-code type to the port types that may be tied. Unknown and any unlisted
        /// type return false.
        /// </summary>
        public static bool IsAllowedPort(UnitBaseCodeTypes unitBaseCodeType, PortType portType)
        {
            try
            {
                switch (unitBaseCodeType)
                {
                    case UnitBaseCodeTypes.A100G:
                    case UnitBaseCodeTypes.SDH12d1:
                    case UnitBaseCodeTypes.N12G2:

                        return portType == PortType.LO || portType == PortType.HO;

                    case UnitBaseCodeTypes.N10D10:

                        return portType == PortType.HI;

                    case UnitBaseCodeTypes.OC192:
                    case UnitBaseCodeTypes.OC192B:

                        return portType == PortType.Low || portType == PortType.Gbe || portType == PortType.HI ||
                               portType == PortType.ToHI || portType == PortType.ToLO;
                }

                return false;
            }
            catch (Exception err)
            {
                System.Windows.Forms.MessageBox.Show(err.Message);
                return false;
            }
        }
    }
}
