/*
 * Wraps one inventory unit. Identity fields come from the constructor and are kept locally.
 * Address, path, group and control calls go through a COM unit object, which H7Unit looks up on
 * the Server by Name on first use and then caches. RefreshSubscription pulls a group's datapoint
 * values from that object, splits them into a table of records and fields, and caches the table by
 * group number for GetGroupData; DeleteGroupData clears the cache here and on the COM side. The
 * group caches lock on the shared Server object, the COM cache locks on the unit itself, and the
 * finalizer releases the COM object.
 */
using System;
using System.Collections;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;
using VALREVEX.Extensions;
using VistaNetService;
using Lextm.SharpSnmpLib;

namespace VALREVEX.Service.Data.COM
{
    internal sealed class Unit : IUnit
    {
        /// <summary>
        /// Datapoint tables keyed by group number, each an array of records split into fields; read
        /// and written only under lock(m_Server), like m_Groups.
        /// </summary>
        private readonly Dictionary<int, string[][]> m_GroupData = new Dictionary<int, string[][]>();
        /// <summary>
        /// Backing stores for Children and Parents; nothing in this class adds to them, and
        /// CanSetAlias reads the first entry of m_ParentItems.
        /// </summary>
        private readonly Dictionary<int, IPhysicalEntity> m_ChildrenItems = new Dictionary<int, IPhysicalEntity>();
        private readonly List<IPhysicalEntity> m_ParentItems = new List<IPhysicalEntity>();
        private readonly List<string> m_Uris = new List<string>();
        /// <summary>
        /// Used for alias writes, the fibre format, the COM unit lookup and as the lock object for
        /// the group caches; the finalizer sets it to null.
        /// </summary>
        private Server m_Server;
        /// <summary>
        /// Cached COM unit; read it through H7Unit, which fills it on first use.
        /// </summary>
        private CH7Unit m_H7Unit;
        private string m_Alias;

        public Unit(Server server,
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
                    string Alias_,
                    List<string> Uris_,
                    bool IsTest_)
        {
            m_Server = server;
            this.PhysicalID = PhysicalID_;
            this.ParentIDs = ParentIDs_;
            // Both states stay null until set from outside; while OperationalState is null,
            // IsConnected reports false.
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
            m_Alias = Alias_;
            // Replaces the list the field was initialised with, so Uris hands out the caller's own
            // list object, and a null argument makes Uris return null.
            m_Uris = Uris_;
        }

        ~Unit()
        {
            if (null != m_H7Unit)
            {
                // IsComObject guards ReleaseComObject, which throws ArgumentException for an
                // object that is not a COM wrapper; the release lowers the wrapper's reference
                // count.
                if (System.Runtime.InteropServices.Marshal.IsComObject(m_H7Unit))
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_H7Unit);
                m_H7Unit = null;
            }
            m_Server = null;
        }


        #region IPhysicalEntity
        public int PhysicalID { get; private set; }
        public int[] ParentIDs { get; private set; }
        /// <summary>
        /// Children and Parents return the live collections rather than copies, so any change a
        /// caller makes is seen by this unit.
        /// </summary>
        public IDictionary<int, IPhysicalEntity> Children { get { return m_ChildrenItems; } }
        public IList<IPhysicalEntity> Parents { get { return m_ParentItems; } }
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

        public IEnumerable<string> Uris { get { return m_Uris; } }

        /// <summary>
        /// Throws when Parents or its first entry is null and returns false when there are no
        /// parents; otherwise alias editing is allowed unless the first parent's VendorType matches
        /// the craft type. Parents after the first are not checked.
        /// </summary>
        public bool CanSetAlias { get
        {
            if (Parents == null)
                throw new Exception("Parents is NULL");
            if (Parents.Count == 0)
                return false;
            if (Parents[0] == null)
                throw new Exception("Parents[0] is NULL");

            return !Parents[0].VendorType.Match(ObjectIdentifiers.vnEntPhysicalTypeCraft);
        } }
        public string Alias
        {
            get { return m_Alias; }
            set
            {
                // The local value is set before the server call, so if SetAlias throws, Alias
                // already returns the new value.
                m_Alias = value;
                m_Server.SetAlias(this.PhysicalID, value);
            }
        }
        #endregion

        /// <summary>
        /// Double-checked lazy fetch. A cached object is returned under the lock; otherwise the
        /// server lookup runs outside the lock, and a second lock stores the result only if the
        /// field is still empty.
        /// </summary>
        private CH7Unit H7Unit
        {
            get
            {
                lock (this)
                {
                    if (null != m_H7Unit)
                        return m_H7Unit;
                }

                // Two threads can both reach this lookup; the second lock keeps whichever object
                // was stored first, and both callers return that one.
                CH7Unit unit = m_Server.GetUnitByPhysicalName(Name);
                // A null result is not cached, so the next access asks the server again.
                if (null == unit)
                    throw new Exception("could not get unit from server");

                lock (this)
                {
                    if (null == m_H7Unit)
                        m_H7Unit = unit;

                    return m_H7Unit;
                }
            }
        }

        #region IUnit
        public string Address
        {
            get { return H7Unit.Address; }
        }
        public string DiscoveryAddress
        {
            get { return H7Unit.DiscoveryAddress; }
        }
        public UInt64 FirstTreeNodeID
        {
            // Always 0 for this unit type.
            get { return 0; }
        }
        public bool IsConnected()
        {
            try
            {
                // The lifted >= on a nullable enum is false when OperationalState is null, so an
                // unknown state counts as not connected. Any state ordered at or above Up counts
                // as up.
                return H7Unit.IsConnected && OperationalState >= EntityOperState.Up;
            }
            catch
            {
                return false;
            }
        }
        public UInt64 Subpath { get { return H7Unit.Subpath; } }
        public byte Side { get { return H7Unit.Side; } }
        public byte Option { get { return H7Unit.Option; } }
        public string CustomControl { get { return H7Unit.CustomControl; } }
        public bool UsedForTraffic { get { return H7Unit.UsedForTraffic; } }
        public string Type { get { return H7Unit.Type; } }

        public bool Sdh()
        {
            return H7Unit.IsSdh;
        }

        public int[] GetPathElements()
        {
            string pathElements = H7Unit.PathElements;
            if (null != pathElements)
            {
                // Each piece from SplitVector is parsed with Convert.ToInt32, so a non-numeric
                // piece throws FormatException. A null PathElements string gives null, not an
                // empty array.
                return (from s in pathElements.SplitVector()
                        select Convert.ToInt32(s)).ToArray();
            }
            return null;
        }

        public string[] GetPathElementsAsStrings()
        {
            string pathElements = H7Unit.PathElementsAsStrings;
            return pathElements.SplitVector();
        }

        public string GetParentPathElement()
        {
            return H7Unit.ParentPathElement;
        }
        /// <summary>
        /// Reset, UpgradeFirmware and SetTime pass straight to the COM unit, fetching it first if
        /// needed; errors from the lookup or the COM call reach the caller.
        /// </summary>
        public void Reset(int SessionID)
        {
            H7Unit.Reset(SessionID);
        }

        public void UpgradeFirmware(string filename)
        {
            H7Unit.UpgradeFirmware(filename);
        }
        public void SetTime(DateTime dt)
        {
            H7Unit.SetTime(dt);
        }

        /// <summary>
        /// Rows are indexed by the integer value of the system FibreFormats; column 0 is for a
        /// non-SDH unit and column 1 for an SDH unit. Every row has NotApplicable in column 0.
        /// </summary>
        private static readonly FibreFormats[,] m_SonetTypeLookup = { { FibreFormats.NotApplicable, FibreFormats.SDH },
                                                                     { FibreFormats.NotApplicable, FibreFormats.SDH },
                                                                     { FibreFormats.NotApplicable, FibreFormats.SONET },
                                                                     { FibreFormats.NotApplicable, FibreFormats.SONETNaturalLength },
                                                                     { FibreFormats.NotApplicable, FibreFormats.SDH },
                                                                     { FibreFormats.NotApplicable, FibreFormats.SONET },
                                                                     { FibreFormats.NotApplicable, FibreFormats.SDH }};
        private static FibreFormats LookupSonetType(FibreFormats system, bool sdh)
        {
            int index = (int)system;
            // Indices above the last row, 6, throw here; a negative index also throws
            // IndexOutOfRangeException, from the array access.
            if (index > m_SonetTypeLookup.GetUpperBound(0))
                throw new IndexOutOfRangeException();

            // Example: a system value whose integer is 3 gives SONETNaturalLength for an SDH unit
            // and NotApplicable otherwise.
            return m_SonetTypeLookup[index, sdh ? 1 : 0];
        }

        /// <summary>
        /// Datapoint text uses a tab between fields and a newline between records.
        /// </summary>
        private static char[] m_FieldSeperator = { '\t' };
        private static char[] m_RecordSeperator = { '\n' };


        /// <summary>
        /// Goes through H7Unit, which fetches the unit from the service on first use. With a null
        /// result the stored data stays unchanged.
        /// </summary>
        public void RefreshSubscription(int group)
        {
            GUIDebug.AddMessage(() => new object[] {"Refreshing:", Type, Side, group}, GUIDebug.Levels.ExtraDebug);
            // The subscription is refreshed before its values are read, so the values reflect the
            // refresh.
            H7Unit.RefreshSubscription(group);
            string groupData = H7Unit.DatapointsValues(group);
            if (null != groupData)
            {
                // Example: "a\tb\nc" becomes [["a","b"],["c"]]; a trailing newline adds a final
                // record holding one empty field.
                string[][] store = (from s in groupData.Split(m_RecordSeperator)
                           select s.Split(m_FieldSeperator)).ToArray();
                // The whole table for the group is replaced under the lock, so a reader gets
                // either the old array or the new one.
                lock (m_Server)
                {
                    m_GroupData[group] = store;
                }
            }
        }

        public void DeleteGroupData()
        {
            lock (m_Server)
            {
                // The local cache is cleared before the COM call, so it stays empty even if
                // DeleteGroupsData throws. m_Groups is not reset here.
                m_GroupData.Clear();
            }
            H7Unit.DeleteGroupsData();
        }

        public string[][] GetGroupData(int group)
        {
            lock (m_Server)
            {
                // Returns the stored array itself, so callers share it with later readers; a group
                // never refreshed gives null.
                if (m_GroupData.ContainsKey(group))
                    return m_GroupData[group];
            }
            return null;
        }


        public IList<IGroup> Groups()
        {
            lock (m_Server)
            {
                // Returns the cached list when there is one. Otherwise the list is built outside
                // the lock, so first calls made at the same time can each build a list; the last
                // one stored wins.
                if (null != m_Groups)
                    return m_Groups;
            }
            IList<IGroup> groups = this.CreateGroups();
            lock (m_Server)
            {
                m_Groups = groups;
            }
            return groups;
        }

        private static string[] Split(string s)
        {
            return s.Split(m_FieldSeperator);
        }

        /// <summary>
        /// Cache for Groups(): null until the first call, then kept for the unit's lifetime.
        /// </summary>
        private IList<IGroup> m_Groups = null;

        /// <summary>
        /// The inventory entity of a COM unit handed out by the service (tree nodes, ports), found
        /// by its physical ID; null when the COM unit is null or not in the inventory.
        /// </summary>
        public static IUnit Create(Server server, CH7Unit v)
        {
            if (v == null)
                return null;
            // The as cast also gives null when the entity found under that ID is not an IUnit.
            return server.GetEntityByID(v.PhysicalID) as IUnit;
        }

        /// <summary>
        /// Wraps the unit's COM groups, in the service's order.
        /// </summary>
        private IList<IGroup> CreateGroups()
        {
            var groups = new GroupList();
            // Cast throws InvalidCastException if the COM collection holds anything other than
            // CH7Group.
            groups.AddRange(H7Unit.Groups.Cast<CH7Group>().Select(g => Group.Create(g)));
            return groups;
        }

        /// <summary>The groups list, also the IGroupCollection that the controls take it as (valrevexGbeSecCount.Init).</summary>
        private sealed class GroupList : List<IGroup>, IGroupCollection { }

        /// <summary>
        /// The unit's fibre format: the system format looked up for an SDH or a non-SDH unit.
        /// </summary>
        public FibreFormats FibreDataFormat
        {
            // Reads the server format and the unit's SDH flag on every get; nothing is cached.
            get { return LookupSonetType(m_Server.FibreDataFormat(), Sdh()); }
        }
        #endregion
    }
}
