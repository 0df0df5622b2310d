using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Security.Cryptography;
using System.Security.Principal;
using System.Text;

namespace VALREVEX
{
    /// <summary>
    /// Program-wide helpers of the client: licence file, prior instances, time and ID formats.
    /// The service library holds it because its data classes (and 022, 009) call it too.
    /// </summary>
    public static partial class Static
    {
        /// <summary>
        /// Public key that signs the licence file (enveloped XML signature). Its private part is
        /// not part of this program.
        /// </summary>
        public const string PassportPublicKey =
            "<RSAKeyValue><Modulus>2OfUfdr0YZHHyqVviNO+8xE9uEtwp89L4FzjazMc3Q1z7AcaqUJMPio/xIjpmE3jQ+ewO+jvQ/H1XqlEjqlivVH0mrgKzaUkoj/UVW3pvdHkKScMxdpZHkwwcvTdN3QTT0McgU6UJ22+SIX9FhkTa1aD2oW7PFE+kt3Eav1C7k49NX+4NQw9b3SO2/AhCncPLkH0OtOjZe2eiX5PuemGusWDvOudLhdA9zgtAU+Q17qtB3T6k75rZ9t81vO5ZUjcle7ygQWQdV3yFzilCuDr/it97wTLSq9C1eSPPgWacmQN09vV4kuc/uz9ZMQASeiOeycmRfccxWnbW5v43uKGew==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>";

        private const string VendorFolder = @"Fabrikam\VistaNET";
        private const string LicenseFileName = "VistaNET.lic";
        private const int WM_COPYDATA = 0x004A;

        [StructLayout(LayoutKind.Sequential)]
        public struct COPYDATASTRUCT
        {
            public IntPtr dwData;
            public int cbData;
            public IntPtr lpData;
        }

        [DllImport("user32.dll", CharSet = CharSet.Unicode)]
        private static extern IntPtr SendMessage(IntPtr hWnd, int Msg, IntPtr wParam, ref COPYDATASTRUCT lParam);

        public static bool IsAdministrator()
        {
            var principal = new WindowsPrincipal(WindowsIdentity.GetCurrent());
            return principal.IsInRole(WindowsBuiltInRole.Administrator);
        }

        /// <summary>
        /// The licence lives in the machine-wide (protected) data folder.
        /// </summary>
        public static string GetLicensePath()
        {
            string common = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData);
            return Path.Combine(Path.Combine(common, VendorFolder.Replace('\\', Path.DirectorySeparatorChar)), LicenseFileName);
        }

        public static void CopyLicense(string source)
        {
            string target = GetLicensePath();
            Directory.CreateDirectory(Path.GetDirectoryName(target));
            File.Copy(source, target, true);
        }

        /// <summary>
        /// The per-user data folder of the program, created when missing.
        /// </summary>
        public static string GetAppDataFolder()
        {
            string appData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData);
            string folder = Path.Combine(appData, VendorFolder.Replace('\\', Path.DirectorySeparatorChar));
            Directory.CreateDirectory(folder);
            return folder;
        }

        /// <summary>
        /// Other running instances of this program (same process name), oldest first.
        /// </summary>
        public static Process[] GetPriorInstances()
        {
            Process current = Process.GetCurrentProcess();
            return Process.GetProcessesByName(current.ProcessName)
                .Where(p => p.Id != current.Id)
                .OrderBy(p => { try { return p.StartTime; } catch { return DateTime.MaxValue; } })
                .ToArray();
        }

        /// <summary>
        /// Sends the text to the main window of the process as WM_COPYDATA (UTF-16, with the
        /// terminating zero).
        /// </summary>
        public static void SendCopyData(Process process, string text)
        {
            byte[] bytes = Encoding.Unicode.GetBytes(text + "\0");
            IntPtr buffer = Marshal.AllocHGlobal(bytes.Length);
            try
            {
                Marshal.Copy(bytes, 0, buffer, bytes.Length);
                var data = new COPYDATASTRUCT { dwData = IntPtr.Zero, cbData = bytes.Length, lpData = buffer };
                SendMessage(process.MainWindowHandle, WM_COPYDATA, IntPtr.Zero, ref data);
            }
            finally
            {
                Marshal.FreeHGlobal(buffer);
            }
        }

        /// <summary>
        /// Reads the text of a WM_COPYDATA message (the receiving side of SendCopyData).
        /// </summary>
        public static string ReadCopyData(IntPtr lParam)
        {
            var data = (COPYDATASTRUCT)Marshal.PtrToStructure(lParam, typeof(COPYDATASTRUCT));
            if (data.lpData == IntPtr.Zero || data.cbData <= 0) return "";
            return Marshal.PtrToStringUni(data.lpData, data.cbData / 2).TrimEnd('\0');
        }

        private static readonly DateTime UnixEpoch = new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc);

        /// <summary>
        /// Seconds since 1970-01-01 UTC.
        /// </summary>
        public static DateTime FromUnixTime(double seconds)
        {
            return UnixEpoch.AddSeconds(seconds);
        }

        public static DateTime FromUnixTime(ulong seconds)
        {
            return UnixEpoch.AddSeconds(seconds);
        }

        /// <summary>
        /// "R&lt;ring&gt;N&lt;node&gt;": the node number is the low 20 bits of the ID, the ring the next 8.
        /// </summary>
        public static string GetNodeIDString(ulong nodeID)
        {
            return string.Format("R{0}N{1}", (nodeID >> 20) & 0xFF, nodeID & 0xFFFFF);
        }

        /// <summary>
        /// Password hash sent by the old session call: the first 8 bytes of the SHA-1 of the
        /// UTF-16 text.
        /// </summary>
        public static ulong GetPsw(string password)
        {
            using (var sha = SHA1.Create())
            {
                byte[] hash = sha.ComputeHash(Encoding.Unicode.GetBytes(password ?? ""));
                return BitConverter.ToUInt64(hash, 0);
            }
        }

        /// <summary>
        /// Inverse of Unit.UnitSerialNumToString: "WW-YY-ID" gives week in bits 20-23, year in
        /// bits 13-19 and the ID in bits 0-12; a week of "XX" is 0. Other text throws.
        /// </summary>
        public static ulong PackSerialNumber(string serialNumber)
        {
            string[] parts = (serialNumber ?? "").Trim().Split('-');
            if (parts.Length != 3)
                throw new FormatException("Invalid serial number: " + serialNumber);
            ulong week = parts[0] == "XX" ? 0 : ulong.Parse(parts[0]);
            ulong year = ulong.Parse(parts[1]);
            ulong id = ulong.Parse(parts[2]);
            return (week << 20) | (year << 13) | id;
        }
    }
}
