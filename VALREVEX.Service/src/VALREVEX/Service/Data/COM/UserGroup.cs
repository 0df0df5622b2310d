/*
 * Holds one user group's ID, name and flags. Write permissions are not stored here; each read or
 * change goes to the Passport using this group's ID. SavePermissions merges pending additions and
 * deletions into the current server set and sends the whole result in one call.
 */
using System;
using System.Collections.Generic;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Data.COM
{
    internal class UserGroup : IUserGroup
    {
        private Passport m_Passport;

           internal UserGroup(Passport passport,
                              uint id,
                              string name,
                              bool candiscover,
                              bool isadmin)
        {
            m_Passport = passport;
            ID = id;
            Name = name;
            CanDiscover = candiscover;
            IsAdmin = isadmin;
        }


        ~UserGroup()
        {
        }

        #region IUserGroup
        public UInt32 ID { get; private set; }
        public string Name { get; private set; }
        public bool CanDiscover { get; private set; }
        public bool IsAdmin { get; private set; }

        public IEnumerable<WritePermission> WritePermissions
        {
            // Queried from the Passport on every access, so two reads can return different sets.
            get { return m_Passport.GetUserGroupNmsWritePermission(ID); }
        }

        public void AddWritePermission(WritePermission value, int SessionID)
        {
            m_Passport.AddUserGroupNmsWritePermission(SessionID, ID, value.UnitType, value.NodeID);;
        }

        public void DeleteWritePermission(WritePermission value, int SessionID)
        {
            m_Passport.EraseUserGroupNmsWritePermission(SessionID, ID, value.UnitType, value.NodeID);
        }

        public void SavePermissions(HashSet<WritePermission> addPermissions,
                                    HashSet<WritePermission> deletePermissions,
                                    int SessionID)
        {
            // Starts from the server's current permissions, then removes the deletions and applies
            // the additions.
            HashSet<WritePermission> savePermissions = new HashSet<WritePermission>();

            foreach(WritePermission wp in WritePermissions)
            {
                savePermissions.Add(wp);
            }

            // Deletions are applied before additions, so a permission present in both sets is
            // kept.
            foreach(WritePermission wp in deletePermissions)
            {
                savePermissions.Remove(wp);
            }

            foreach(WritePermission wp in addPermissions)
            {
                // HashSet.Add leaves an existing equal element in place, so the equal entry is
                // removed first to store the instance from addPermissions.
                savePermissions.Remove(wp);
                savePermissions.Add(wp);
            }

            // Save permissions to server
            m_Passport.SaveUserGroupNmsWritePermissions(SessionID,
                                                        ID,
                                                        savePermissions);
        }

        public void SetCanDiscover(bool value, int SessionID)
        {
            // The server is updated first; CanDiscover changes only if that call returns.
            m_Passport.SetUserGroupCanDiscover(this.ID, SessionID, value);
            CanDiscover = value;
        }

        #endregion
    }
}
