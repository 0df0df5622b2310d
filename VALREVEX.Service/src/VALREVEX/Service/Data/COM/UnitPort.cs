/*
 * Holds one port entry of the inventory. Identity fields come from the constructor, and alias
 * changes are sent to the Server. Alias editing is allowed only for the two port types listed in
 * CanSetAlias. This class makes no COM calls of its own; its only outside calls are the Server
 * alias write and the Type() used by CanSetAlias.
 */
using System;
using System.Collections.Generic;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;
using VistaNetService;
using Lextm.SharpSnmpLib;

namespace VALREVEX.Service.Data.COM
{
    internal sealed class UnitPort : IUnitPort
    {
        /// <summary>
        /// Used only to send alias changes.
        /// </summary>
        private Server m_Server;
        private Dictionary<int, IPhysicalEntity> m_ChildrenItems = new Dictionary<int, IPhysicalEntity>();
        private List<IPhysicalEntity> m_ParentItems = new List<IPhysicalEntity>();
        /// <summary>
        /// Static, so every UnitPort shares one list and Uris hands out that same object for each
        /// port.
        /// </summary>
        private static List<string> m_Uris = new List<string>();
        private string m_alias;
        
        public UnitPort(Server server,
                        uint[] vendor_instance,
                        int PhysicalID_,
                        int[] ParentIDs_,
                        int ParentRelPosition_,
                        bool IsFRU_,
                        string Description_,
                        ObjectIdentifier VendorType_,
                        string Name_,
                        string SerialNumber_,
                        string HardwareVersion_,
                        string FirmwareVersion_,
                        string SoftwareVersion_,
                        string ModelName_,
                        string Alias_)
        {
            m_Server = server;
            this.PhysicalID = PhysicalID_;
            this.ParentIDs = ParentIDs_;
            // Both states stay null until set from outside.
            this.OperationalState = null;
            this.AlarmStatus = null;
            this.ParentRelPosition = ParentRelPosition_;
            this.IsFRU = IsFRU_;
            this.Description = Description_;
            this.VendorType = VendorType_;
            this.Name = Name_;
            this.SerialNumber = SerialNumber_;
            this.HardwareVersion = HardwareVersion_;
            this.FirmwareVersion = FirmwareVersion_;
            this.SoftwareVersion = SoftwareVersion_;
            this.ModelName = ModelName_;
            this.m_alias = Alias_;
        }

        #region IPhysicalEntity
        public int PhysicalID { get; private set; }
        public int[] ParentIDs { get; private set; }
        public EntityOperState? OperationalState { get; set; }
        public EntityAlarmStatus? AlarmStatus { get; set; }
        public int ParentRelPosition { get; private set; }
        public bool IsFRU { get; private set; }
        public string Description { get; private set; }
        public ObjectIdentifier VendorType { get; private set; }
        public string Name { get; private set; }
        public string SerialNumber { get; private set; }
        public string HardwareVersion { get; private set; }
        public string FirmwareVersion { get; private set; }
        public string SoftwareVersion { get; private set; }
        public string ModelName { get; private set; }
        /// <summary>
        /// Children and Parents return the live collections, not copies; nothing in this class adds
        /// to them.
        /// </summary>
        public IDictionary<int, IPhysicalEntity> Children { get { return m_ChildrenItems; } }
        public IList<IPhysicalEntity> Parents { get { return m_ParentItems; } }
        public IEnumerable<string> Uris { get { return m_Uris; } }
        public bool CanSetAlias
        {
            get
            {
                // Returns true only for the two port types listed; every other value of Type(),
                // including any added later, returns false.
                switch (this.Type())
                {
                    case Enums.PortType.VC2x34_10100BaseLXsmf:
                    case Enums.PortType.VC2x34_10100BaseSXmmf:
                        return true;
                    default:
                        return false;
                }
            }
        }
        public string Alias
        {
            get { return m_alias; }
            set
            {
                // The local value is set before the server call, so if SetAlias throws, Alias
                // already returns the new value.
                m_alias = value;
                m_Server.SetAlias(this.PhysicalID, value);
            }
        }
        #endregion
    }
}
