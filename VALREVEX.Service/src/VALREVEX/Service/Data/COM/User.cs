/*
 * Holds one user account's fields as supplied by the caller. SetUserInfo writes changes through
 * the Passport first and updates the local copy only after that call returns. IsLinkedAccount
 * decides linked accounts from the shape of Name alone.
 */
using System;

namespace VALREVEX.Service.Data.COM
{
    internal class User : IUser
    {
        private Passport m_Passport;

        internal User(Passport passport,
                      uint id,
                      string name,
                      string fullname,
                      string email,
                      uint groupid,
                      UInt64 psw)
        {
            m_Passport = passport;
            ID = id;
            Name = name;
            FullName = fullname;
            Email = email;
            GroupID = groupid;
            Psw = psw;
        }


        ~User()
        {
        }

        #region IUser
        public UInt32 ID { get; private set; }
        public string Name { get; private set; }
        public string FullName { get; private set; }
        public string Email { get; private set; }
        public UInt32 GroupID { get; private set; }
        public UInt64 Psw { get; private set; }
        public bool IsLinkedAccount()
        {
            // Splits into at most three non-empty parts, so the last part keeps any further
            // slashes. Example: "L/dom/bob" gives ["L","dom","bob"], which counts as linked;
            // "L/bob" gives two parts and returns false.
            string[] parts = Name.Split(new char[] {'/'}, 3, StringSplitOptions.RemoveEmptyEntries);
            if (parts.Length < 3)
                return false;
            return parts[0] == "L";
        }
        public void SetUserInfo(string Name, string FullName, string Email, uint GroupID, ulong Psw, int SessionID)
        {
            // The server is updated first, so if it throws, the local fields keep their old
            // values. The parameters share names with the properties, hence this.
            m_Passport.SetUserInfo(this.ID, Name, FullName, Email, GroupID, Psw, SessionID);
            this.Name = Name;
            this.FullName = FullName;
            this.Email = Email;
            this.GroupID = GroupID;
            this.Psw = Psw;
        }
        #endregion

        public static readonly string[] LogonTypes = new string[] { "AD", "NT" };
    }
}
