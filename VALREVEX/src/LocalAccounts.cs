using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Principal;

namespace VALREVEX
{
    /// <summary>
    /// Account look-ups of the local machine. They stand where the program asked Active Directory
    /// (absent here): on Unix the account database /etc/passwd (SID S-1-22-1-uid, the usual
    /// mapping of Unix users), on Windows the machine's accounts by exact name.
    /// </summary>
    public static class LocalAccounts
    {
        public class Account
        {
            public string Name;
            public string FullName;
            public string Domain;
            public string Sid;
            public string HomeDirectory;
        }

        static bool IsUnix
        {
            get
            {
                int p = (int)Environment.OSVersion.Platform;
                return p == 4 || p == 6 || p == 128;
            }
        }

        /// <summary>
        /// Accounts whose name or full name contains the pattern (any case); an empty pattern
        /// lists every account. On Windows only an exact account name is found.
        /// </summary>
        public static IList<Account> Find(string pattern)
        {
            pattern = (pattern ?? "").Trim();
            if (IsUnix)
            {
                return ReadPasswd()
                    .Where(a => pattern.Length == 0
                        || a.Name.IndexOf(pattern, StringComparison.OrdinalIgnoreCase) >= 0
                        || a.FullName.IndexOf(pattern, StringComparison.OrdinalIgnoreCase) >= 0)
                    .OrderBy(a => a.Name, StringComparer.OrdinalIgnoreCase)
                    .ToList();
            }

            var found = new List<Account>();
            var one = Lookup(Environment.MachineName, pattern);
            if (one != null)
            {
                found.Add(one);
            }
            return found;
        }

        /// <summary>
        /// The account of that name on this machine, or null. Only this machine's accounts are
        /// known; another domain gives null.
        /// </summary>
        public static Account Lookup(string domain, string name)
        {
            if (string.IsNullOrEmpty(name))
            {
                return null;
            }
            if (!string.IsNullOrEmpty(domain) && !string.Equals(domain, Environment.MachineName, StringComparison.OrdinalIgnoreCase))
            {
                return null;
            }
            if (IsUnix)
            {
                return ReadPasswd().FirstOrDefault(a => a.Name == name);
            }
            try
            {
                var nt = new NTAccount(Environment.MachineName, name);
                var sid = (SecurityIdentifier)nt.Translate(typeof(SecurityIdentifier));
                return new Account { Name = name, FullName = name, Domain = Environment.MachineName, Sid = sid.Value, HomeDirectory = "" };
            }
            catch (IdentityNotMappedException)
            {
                return null;
            }
        }

        static IEnumerable<Account> ReadPasswd()
        {
            // name:password:uid:gid:gecos:home:shell; the full name is the first comma field of gecos.
            foreach (var line in File.ReadAllLines("/etc/passwd"))
            {
                var f = line.Split(':');
                if (f.Length < 7 || f[0].Length == 0 || f[0].StartsWith("#"))
                {
                    continue;
                }
                yield return new Account
                {
                    Name = f[0],
                    FullName = f[4].Split(',')[0],
                    Domain = Environment.MachineName,
                    Sid = "S-1-22-1-" + f[2],
                    HomeDirectory = f[5],
                };
            }
        }
    }
}
