using System;
using VALREVEX.Service.Enums;

namespace VALREVEX.Service.Data
{
	internal class User : IUser
	{
		Passport m_Passport;
		/// <summary>
		/// ID is fixed here; SetUserInfo passes it on but never changes it.
		/// </summary>
		internal User(Passport passport, UInt32 id, String name, String fullname, String email, UInt32 groupid, UInt64 psw)
		{
			m_Passport = passport;
			this.ID = id;
			this.Name = name;
			this.FullName = fullname;
			this.Email = email;
			this.GroupID = groupid;
			this.Psw = psw;
		}
		~User()
		{
		}
		public UInt32 ID { get; private set; }
		public String Name { get; private set; }
		public String FullName { get; private set; }
		public String Email { get; private set; }
		public UInt32 GroupID { get; private set; }
		public UInt64 Psw { get; private set; }

		/// <summary>
		///This function sets the users information.
		/// </summary>
		/// <param names="Name">Login name.</param>
		/// <param names="FullName">Longer nickname.</param>
		/// <param names="Email">E-mail of user.</param>
		/// <param names="GroupID">User type of user</param>
		/// <param names="Psw">Crypted psw.</param>
		public void SetUserInfo(String Name, String FullName, String Email, UInt32 GroupID, UInt64 Psw, Int32 SessionID)
		{
			// The passport call comes first, so if it throws, the local copy keeps its old values
			// and stays in step with the stored account.
			m_Passport.SetUserInfo(ID, Name, FullName, Email, GroupID, Psw, SessionID);
			this.Name = Name;
			this.FullName = FullName;
			this.Email = Email;
			this.GroupID = GroupID;
			this.Psw = Psw;
		}

	}
}
