using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;

using VALREVEX.Service.Structs;
using VALREVEX.Extensions;
using System.IO;

namespace VALREVEX.Service.Data.COM
{
    /// <summary>
    /// Wraps the service passport object for the COM generation (after the old Data.Passport):
    /// users and groups are the COM User/UserGroup records, and groups carry NMS write
    /// permissions instead of write restrictions.
    /// </summary>
    internal class Passport : IPassport, IDisposable
    {
        private VistaNetService.CH7Passport m_h7Passport;

        public Passport(VistaNetService.CH7Passport h7Passport)
        {
            m_h7Passport = h7Passport;
        }

        public void Dispose()
        {
            if (m_h7Passport != null && Marshal.IsComObject(m_h7Passport))
            {
                Marshal.ReleaseComObject(m_h7Passport);
            }
            m_h7Passport = null;
        }

        public IEnumerable<IUser> Users
        {
            get
            {
                // Each user row has six fields in order: ID, name, full name, e-mail, group ID,
                // then the 64-bit password value.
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

        internal void SetUserInfo(uint UserID, string Name, string FullName, string Email, uint GroupID, ulong Psw, int SessionID)
        {
            m_h7Passport.SetUserInfo(UserID, Name, FullName, Email, GroupID, Psw, SessionID);
        }

        public IEnumerable<IUserGroup> UserGroups
        {
            // Group rows are ID, name, can-discover flag and admin flag.
            get { return m_h7Passport.UserGroups.SplitVector2()
                .Select(g => new UserGroup(this, Convert.ToUInt32(g[0]), g[1], Convert.ToBoolean(g[2]), g.Length > 3 && Convert.ToBoolean(g[3])));
            }
        }

        public uint AddUserGroup(string GroupName, int SessionID)
        {
            uint id = 0;
            m_h7Passport.AddUserGroup(GroupName, SessionID, out id);
            return id;
        }

        public void DeleteUserGroup(uint GroupID, int SessionID)
        {
            m_h7Passport.DeleteUserGroup(GroupID, SessionID);
        }

        public bool IsAdmin(uint GroupID)
        {
            return m_h7Passport.IsAdmin(GroupID);
        }

        internal void SetUserGroupCanDiscover(uint UserGroupID, int SessionID, bool value)
        {
            m_h7Passport.SetUserGroupCanDiscover(UserGroupID, SessionID, value);
        }

        internal IEnumerable<WritePermission> GetUserGroupNmsWritePermission(uint UserGroupID)
        {
            // Rows are unit type and node ID.
            return m_h7Passport.get_UserGroupNmsWritePermissions(UserGroupID).SplitVector2()
                .Select(permission =>
                    new WritePermission
                        {
                            UnitType = Convert.ToUInt32(permission[0]),
                            NodeID = Convert.ToUInt64(permission[1])
                        });
        }

        internal void AddUserGroupNmsWritePermission(int SessionID, uint UserGroupID, uint UnitType, ulong NodeID)
        {
            m_h7Passport.AddUserGroupNmsWritePermission(SessionID, UserGroupID, UnitType, NodeID);
        }

        internal void EraseUserGroupNmsWritePermission(int SessionID, uint UserGroupID, uint UnitType, ulong NodeID)
        {
            m_h7Passport.EraseUserGroupNmsWritePermission(SessionID, UserGroupID, UnitType, NodeID);
        }

        internal void SaveUserGroupNmsWritePermissions(int SessionID, uint UserGroupID, IEnumerable<WritePermission> permissions)
        {
            m_h7Passport.SaveUserGroupNmsWritePermissions(SessionID, UserGroupID,
                permissions.Select(p => new string[] { p.UnitType.ToString(), p.NodeID.ToString() }).JoinVector2());
        }

        public bool HasLocalPassport
        {
            get { return m_h7Passport.HasLocalPassport; }
        }

        /// <summary>
        /// Copies the file to a temporary path first, so the service reads the copy and the
        /// caller's file is not handed over directly.
        /// </summary>
        public void LocalSync(string Filename)
        {
            var tmpFile = Path.GetTempFileName();
            try
            {
                File.Copy(Filename, tmpFile, true);
                m_h7Passport.LocalSync(tmpFile);
            }
            finally
            {
                try { File.Delete(tmpFile); }
                catch { }
            }
        }

        public void ImportUserProfileDatabase(string path)
        {
            m_h7Passport.ImportUserProfileDatabase(path);
        }

        public bool HasValidLicensePIN
        {
            get { return m_h7Passport.HasValidLicensePIN; }
        }

        public string LicensePIN
        {
            set { m_h7Passport.LicensePIN = value; }
        }

        public DateTime LicensePINExpiryDate
        {
            get { return m_h7Passport.LicensePINExpiryDate; }
        }

        public DateTime LicenseExpiryDate
        {
            get { return m_h7Passport.LicenseExpiryDate; }
        }

        public string CustomerName
        {
            get { return m_h7Passport.Customer; }
        }

        public int TrafficLicenses
        {
            get { return m_h7Passport.NumberOfTrafficLicenses; }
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
