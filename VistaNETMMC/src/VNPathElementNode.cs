/*
 * Path element tree node. Its caption is the part of its primary entity's name after the last
 * slash, and its icon follows the higher alarm status of the entities on its two sides.
 */
using System;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNPathElementNode : VNNodeBase {

        #region Construction
        public VNPathElementNode()
            : base(false) {
        }
        #endregion

        #region Add_VN_Overrides
        public override VALREVEX.TreeNodeTypes TreeNodeType {
            get {
                return VALREVEX.TreeNodeTypes.PathElement;
            }
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon {
            get {
                if (Data == null)
                    throw new Exception("Data not set");

                // The higher status of the sides present indexes the Path table, so left 1 and
                // right 2 give Path[2]. With neither side, the index stays 0. Missing data throws.
                uint color = 0;
                if (Data.Left != null)
                    color = Math.Max(color, (uint)Data.Left.OperationalAlarmStatus());
                if (Data.Right != null)
                    color = Math.Max(color, (uint)Data.Right.OperationalAlarmStatus());
                return IconTables.Path[color];
            }
        }

        public override string NodeText {
            get {
                IPhysicalEntity e = PrimaryEntity;
                return LocalHelper.AfterSlash(e.Name);
            }
        }
        #endregion
    }
}
