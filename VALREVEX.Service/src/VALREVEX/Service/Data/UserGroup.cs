/*
 * Wraps a user group whose write-restriction and discovery changes are forwarded to a Passport,
 * keyed by the group's ID. ID and Name are fixed at construction. CanDiscover is cached locally,
 * while write restrictions are fetched from the Passport on each read.
 */
using VALREVEX.Service.Structs;
using System.Collections.Generic;
using System;

namespace VALREVEX.Service.Data
{
    internal class UserGroup:VALREVEX.Service.Data.IUserGroup
    {
        internal UserGroup(VALREVEX.Service.Data.Passport passport, UInt32 id, string name, bool candiscover)
        {
            m_Passport = passport;
            ID = id;
            Name = name;
            CanDiscover = candiscover;
        }
        ~UserGroup()
        {
        }
        public UInt32 ID
        {
            get;
            private set;
        }
        public string Name
        {
            get;
            private set;
        }
        public bool CanDiscover
        {
            get;
            private set;
        }
        public IEnumerable<WriteRestriction> WriteRestrictions
        {
            get
            {
                // Queried on every access rather than stored, so the result reflects additions and
                // deletions made through the Passport.
                return m_Passport.GetUserGroupNmsWriteRestriction(ID);
            }
        }
        public void AddWriteRestriction(VALREVEX.Service.Structs.WriteRestriction value, int SessionID)
        {
            // Only unit type, node ID and node count are forwarded, along with the session and
            // this group's ID.
            m_Passport.AddUserGroupNmsWriteRestriction(SessionID, ID,
                value.UnitType, value.NodeID, value.NodeCount);
        }
        public void DeleteWriteRestriction(VALREVEX.Service.Structs.WriteRestriction value, int SessionID)
        {
            m_Passport.EraseUserGroupNmsWriteRestriction(SessionID, ID,
                value.UnitType, value.NodeID, value.NodeCount);
        }
        public void SetCanDiscover(bool value, int SessionID)
        {
            m_Passport.SetUserGroupCanDiscover(ID, SessionID, value);
            // Set after the Passport call, so if that call throws, the cached flag keeps its old
            // value.
            CanDiscover = value;
        }
        private Passport m_Passport;
    }
}
