namespace VALREVEX {
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    [global::System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
    internal class TreeStrings {
        private static global::System.Resources.ResourceManager resourceMan;
        private static global::System.Globalization.CultureInfo resourceCulture;
        [global::System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")]
        internal TreeStrings() {
        }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                if (object.ReferenceEquals(resourceMan, null)) {
                    global::System.Resources.ResourceManager temp = new global::System.Resources.ResourceManager("VALREVEX.TreeStrings", typeof(TreeStrings).Assembly);
                    resourceMan = temp;
                }
                return resourceMan;
            }
        }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture {
            get {
                return resourceCulture;
            }
            set {
                resourceCulture = value;
            }
        }
        internal static string Erase {
            get {
                return ResourceManager.GetString("Erase", resourceCulture);
            }
        }
        internal static string EraseInventory {
            get {
                return ResourceManager.GetString("EraseInventory", resourceCulture);
            }
        }
        internal static string InventoryErased {
            get {
                return ResourceManager.GetString("InventoryErased", resourceCulture);
            }
        }
        internal static string LocalConn {
            get {
                return ResourceManager.GetString("LocalConn", resourceCulture);
            }
        }
        internal static string ModemConn {
            get {
                return ResourceManager.GetString("ModemConn", resourceCulture);
            }
        }
        internal static string MsgRefreshSUDb {
            get {
                return ResourceManager.GetString("MsgRefreshSUDb", resourceCulture);
            }
        }
        internal static string MsgResetSU {
            get {
                return ResourceManager.GetString("MsgResetSU", resourceCulture);
            }
        }
        internal static string Network {
            get {
                return ResourceManager.GetString("Network", resourceCulture);
            }
        }
        internal static string Node {
            get {
                return ResourceManager.GetString("Node", resourceCulture);
            }
        }
        internal static string NodeErased {
            get {
                return ResourceManager.GetString("NodeErased", resourceCulture);
            }
        }
        internal static string PopulateNetworkTree {
            get {
                return ResourceManager.GetString("PopulateNetworkTree", resourceCulture);
            }
        }
        internal static string Rediscover {
            get {
                return ResourceManager.GetString("Rediscover", resourceCulture);
            }
        }
        internal static string RefreshNetworkTree {
            get {
                return ResourceManager.GetString("RefreshNetworkTree", resourceCulture);
            }
        }
        internal static string RestoreDisc {
            get {
                return ResourceManager.GetString("RestoreDisc", resourceCulture);
            }
        }
        internal static string Ring {
            get {
                return ResourceManager.GetString("Ring", resourceCulture);
            }
        }
        internal static string RingErased {
            get {
                return ResourceManager.GetString("RingErased", resourceCulture);
            }
        }
        internal static string StartingDisc {
            get {
                return ResourceManager.GetString("StartingDisc", resourceCulture);
            }
        }
        internal static string UpdateNetworkTree {
            get {
                return ResourceManager.GetString("UpdateNetworkTree", resourceCulture);
            }
        }
    }
}
