/*
 * JPAX tree node. Its icon comes from the Node table indexed by its primary entity's alarm status,
 * and its caption is an alias taken from a child of its leftmost entity.
 */
using System;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET {
    /// <summary>
    /// A jpax node
    /// </summary>
    internal class VNJPAXNode : VNNodeBase {

        #region Construction
        public VNJPAXNode()
            : base(false) {
        }
        #endregion

        #region VNNodeBase Overrides
        public override VALREVEX.TreeNodeTypes TreeNodeType {
            get {
                return VALREVEX.TreeNodeTypes.Generic;
            }
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon {
            get {
                return IconTables.Node[(int)PrimaryEntity.OperationalAlarmStatus()];
            }
        }

        public override string NodeText {
            get {
                if (Data == null)
                    throw new Exception("Data not set");
                IPhysicalEntity e = Data.LeftMost();
                if (e == null)
                    throw new Exception("Data has no entities");
                // Child 3 is tried before child 2, and the first one with a non-blank alias names
                // the node. When neither has one, the caption falls back to "JPAX". Missing data
                // or entities throw.
                IPhysicalEntity PP = e.GetChildEntity(3);
                if ((PP != null) && (!string.IsNullOrWhiteSpace(PP.Alias))) {
                    return PP.Alias;
                }
                PP = e.GetChildEntity(2);
                if ((PP != null) && (!string.IsNullOrWhiteSpace(PP.Alias))) {
                    return PP.Alias;
                }
                return "JPAX";
            }
        }

        #endregion
    }
}
