/*
 * Tree node for an access card. It is a generic node with a fixed caption and no alias support,
 * and its icon is chosen from the alarm status of the card entities on its left and right sides.
 */
using System;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNAccessCardNode : VNNodeBase {

        #region Construction
        public VNAccessCardNode()
            : base(false) {
        }
        #endregion

        #region VNNodeBase overrides
        public override VALREVEX.TreeNodeTypes TreeNodeType {
            get {
                return VALREVEX.TreeNodeTypes.Generic;
            }
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon {
            get {
                if (Data == null)
                    throw new ArgumentNullException("Data");
                // With both sides present, the icon comes from the two-dimensional Double table,
                // indexed by left status and then right status; for example, statuses 2 and 0 give
                // Double[2, 0]. With only one side, the Unit table is indexed by that side's
                // status. With neither side, the getter throws.
                if (Data.Left != null && Data.Right != null) {
                    return IconTables.Double[(int)Data.Left.OperationalAlarmStatus(), (int)Data.Right.OperationalAlarmStatus()];
                }
                if (Data.Left != null) {
                    return IconTables.Unit[(int)Data.Left.OperationalAlarmStatus()];
                }
                if (Data.Right != null) {
                    return IconTables.Unit[(int)Data.Right.OperationalAlarmStatus()];
                }
                throw new ArgumentOutOfRangeException("Data.Left and Data.Right are both null");
            }
        }

        public override string NodeText {
            get {
                return "Access Card";
            }
        }

        public override string Alias {
            get {
                return "";
            }
        }

        public override bool SupportsAlias {
            get {
                return false;
            }
        }
        #endregion
    }

}
