using VALREVEX.Service.Structs;

namespace VALREVEX
{
    /// <summary>
    /// One printed row of OptionsForm's group permissions: the unit type's display name and the
    /// write permission it stands for.
    /// </summary>
    public class PermissionItem
    {
        public PermissionItem(string unitTypeName, WritePermission permission)
        {
            UnitTypeName = unitTypeName;
            NodeID = permission.NodeID;
            UnitType = permission.UnitType;
        }

        public string UnitTypeName { get; private set; }
        public ulong NodeID { get; private set; }
        public uint UnitType { get; private set; }
    }
}
