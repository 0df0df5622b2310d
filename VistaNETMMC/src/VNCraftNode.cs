/*
 * Craft node shown as a path element. Its caption is the part of its primary entity's name after
 * the last slash, and its icon comes from the Path table indexed by that entity's alarm status.
 * LocalHelper holds the string helpers for this trimming and for combining a name with an alias.
 */
using System;
using VALREVEX;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Enums;

namespace Microsoft.ManagementConsole.VistaNET {
    /// <summary>
    /// A craft (or local access) node
    /// </summary>
    internal class VNCraftNode : VNNodeBase {

        #region Construction
        public VNCraftNode()
            : base(false) {
        }
        #endregion

        #region VNNodeBase Overrides

        public override VALREVEX.TreeNodeTypes TreeNodeType {
            get {
                return VALREVEX.TreeNodeTypes.PathElement;
            }
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon {
            get {
                return IconTables.Path[(int)PrimaryEntity.OperationalAlarmStatus()];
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

    internal static class LocalHelper {

        /// <summary>
        /// "4/2" becomes "2" and "a/b/c" becomes "c"; text without a slash comes back unchanged,
        /// and "4/" gives an empty string.
        /// </summary>
        public static string AfterSlash(string text) {
            int index = text.LastIndexOf('/');
            if (index != -1)
                return text.Substring(index + 1);
            return text;
        }

        /// <summary>
        /// Name "1/3" with alias "North" gives "North (3)". Only an alias gives "North", only a
        /// name gives "3", and blank or whitespace inputs give "".
        /// </summary>
        public static string CraftText(string name, string alias) {
            string nodeText = "";
            if (!string.IsNullOrWhiteSpace(name))
                nodeText = AfterSlash(name);

            if (!string.IsNullOrWhiteSpace(alias)) {
                if (nodeText != "")
                    nodeText = string.Format("{0} ({1})", alias, nodeText);
                else
                    nodeText = alias;
            }
            return nodeText;
        }

    }
}
