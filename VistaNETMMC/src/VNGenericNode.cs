/*
 * Generic tree node whose caption is the description of its leftmost entity and whose icon
 * reflects the alarm status of the entities on its left and right sides.
 */
using System;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNGenericNode : VNNodeBase {

        #region Construction
        public VNGenericNode()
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
                // Both sides index the two-dimensional Double table as [left status, right
                // status]. A single side indexes the Unit table, and having no side throws.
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
                // Throws when the data or its leftmost entity is missing. A blank or whitespace
                // description gives the caption "Unknown".
                if (Data == null)
                    throw new Exception("Data not set");
                IPhysicalEntity e = Data.LeftMost();
                if (e == null)
                    throw new Exception("Data has no entities");
                string description = e.Description;
                if (!string.IsNullOrWhiteSpace(description))
                    return description;
                return "Unknown";
            }
        }

        #endregion
    }

}
