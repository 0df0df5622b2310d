/*
 * Adapts the service's COM passport object to IPassport. User, group and write-restriction queries
 * come back as packed strings that SplitVector2 splits into rows of fields, and each row is
 * converted into a User, UserGroup or WriteRestriction. Edits go straight to the COM object
 * together with the caller's session ID. User and UserGroup objects receive this instance so they
 * hold a path back to its internal setters. Dispose releases the COM reference.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;

using VALREVEX.Service.Structs;
using VALREVEX.Extensions;
using System.IO;

namespace VALREVEX.Service.Data
{
    internal class Passport : IPassport, IDisposable
    {
        private VistaNetService.CH7Passport m_h7Passport;

        public Passport(VistaNetService.CH7Passport h7Passport)
        {
            m_h7Passport = h7Passport;
        }

        /// <summary>
        /// Releases the COM reference once. A second call finds the field null and only reassigns
        /// it.
        /// </summary>
        public void Dispose()
        {
            if (m_h7Passport != null)
            {
                Marshal.ReleaseComObject(m_h7Passport);
            }
            m_h7Passport = null;
        }

        public IEnumerable<IUser> Users
        {
            get
            {
                // Fields are read by position: 0 is a 32-bit user ID, 1 to 3 pass through as
                // strings, 4 is a 32-bit value and 5 a 64-bit value. The COM string is read when
                // the getter runs, but Select is deferred, so new User objects are built, and a
                // malformed field makes Convert throw, only during enumeration.
                return m_h7Passport.Users.SplitVector2()
                    .Select(user => new User(this, Convert.ToUInt32(user[0]), user[1], user[2], user[3],
                                             Convert.ToUInt32(user[4]), Convert.ToUInt64(user[5])));
            }
        }

        public void AddUser(string Name, string FullName, string Email, uint GroupID, ulong Psw, int SessionID)
        {
            m_h7Passport.AddUser(Name, FullName, Email, GroupID, Psw, SessionID);
        }

        public void DeleteUser(uint UserID, int SessionID)
        {
            m_h7Passport.DeleteUser(UserID, SessionID);
        }

        /// <summary>
        /// Internal, not part of IPassport. It forwards the full set of user fields plus the
        /// session ID to the COM object in one call.
        /// </summary>
        internal void SetUserInfo(uint UserID, string Name, string FullName, string Email, uint GroupID, ulong Psw, int SessionID)
        {
            m_h7Passport.SetUserInfo(UserID, Name, FullName, Email, GroupID, Psw, SessionID);
        }

        public IEnumerable<IUserGroup> UserGroups
        {
            // Field 0 becomes a 32-bit group ID and field 1 passes through as a string. Field 2
            // goes through Convert.ToBoolean, which for string text accepts only "True" or
            // "False", case-insensitively, and throws otherwise.
            get { return m_h7Passport.UserGroups.SplitVector2()
                .Select(g => new UserGroup(this, Convert.ToUInt32(g[0]), g[1], Convert.ToBoolean(g[2])));
            }
        }

        public uint AddUserGroup(string GroupName, int SessionID)
        {
            uint id=0;
            // The COM call reports the new group's ID through the out parameter, which overwrites
            // the 0 initializer.
            m_h7Passport.AddUserGroup(GroupName, SessionID, out id);
            return id;
        }

        public void DeleteUserGroup(uint GroupID, int SessionID)
        {
            m_h7Passport.DeleteUserGroup(GroupID, SessionID);
        }

        internal IEnumerable<WriteRestriction> GetUserGroupNmsWriteRestriction(uint UserGroupID)
        {
            // The indexed COM property takes the group ID and returns a packed string. Each row
            // becomes a WriteRestriction from field 0 (32-bit unit type), field 1 (64-bit node ID)
            // and field 2 (64-bit node count).
            return m_h7Passport.UserGroupNmsWriteRestrictions[UserGroupID].SplitVector2()
                .Select(restriction => 
                    new WriteRestriction
                        {
                            UnitType = Convert.ToUInt32(restriction[0]),
                            NodeID = Convert.ToUInt64(restriction[1]),
                            NodeCount = Convert.ToUInt64(restriction[2])
                        });
        }

        internal void AddUserGroupNmsWriteRestriction(int SessionID, uint UserGroupID, uint UnitType, ulong NodeID, ulong Count)
        {
            // Here the session ID comes first, whereas AddUser and DeleteUser take it last.
            m_h7Passport.AddUserGroupNmsWriteRestriction(SessionID, UserGroupID, UnitType, NodeID, Count);
        }

        internal void EraseUserGroupNmsWriteRestriction(int SessionID, uint UserGroupID, uint UnitType, ulong NodeID, ulong Count)
        {
            m_h7Passport.EraseUserGroupNmsWriteRestriction(SessionID, UserGroupID, UnitType, NodeID, Count);
        }

        public bool HasLocalPassport
        {
            get { return m_h7Passport.HasLocalPassport; }
        }

        public void LocalSync(string Filename)
        {
            // Path.GetTempFileName already creates an empty file, which is why File.Copy passes
            // overwrite true. The COM side then syncs from the copy rather than from the caller's
            // file.
            var tmpFile = Path.GetTempFileName();
            try
            {
                File.Copy(Filename, tmpFile, true);
                m_h7Passport.LocalSync(tmpFile);
            }
            finally
            {
                // Runs whether the copy or sync succeeded or threw. A failed delete is ignored so
                // it cannot replace an exception from the try block.
                try { File.Delete(tmpFile); }
                catch { }
            }
        }

        public string Customer
        {
            // Customer and every license count and path below are read live from the COM object on
            // each access, with no caching.
            get { return m_h7Passport.Customer; }
        }

        public int NumberOfSnmpLicenses
        {
            get { return m_h7Passport.NumberOfSnmpLicenses; }
        }

        public int NumberOfBackupLicenses
        {
            get { return m_h7Passport.NumberOfBackupLicenses; }
        }

        public int NumberOfLocalLicenses
        {
            get { return m_h7Passport.NumberOfLocalLicenses; }
        }

        public int NumberOfNetworkLicenses
        {
            get { return m_h7Passport.NumberOfNetworkLicenses; }
        }

        public int NumberOfTrafficLicenses
        {
            get { return m_h7Passport.NumberOfTrafficLicenses; }
        }

        public int NumberOfVsaLicenses
        {
            get { return m_h7Passport.NumberOfVsaLicenses; }
        }

        public ushort PassportVersion
        {
            get { return m_h7Passport.PassportVersion; }
        }

        public string DatabasePath
        {
            get { return m_h7Passport.DatabasePath; }
        }
    }
}
