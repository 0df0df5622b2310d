using System;

namespace VALREVEX.Registry
{
    /// <summary>
    /// Typed per-user settings of the client, under HKCU\Software\ExampleVendor\VistaNET (the
    /// key SessionDlg keeps its own values in).
    /// </summary>
    internal static class Settings
    {
        public const string KeyPath = @"Software\ExampleVendor\VistaNET";

        public static object Get(string subKey, string name, object defaultValue)
        {
            using (var key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Path(subKey)))
            {
                return key == null ? defaultValue : key.GetValue(name, defaultValue);
            }
        }

        public static void Set(string subKey, string name, object value)
        {
            using (var key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Path(subKey)))
            {
                key.SetValue(name, value);
            }
        }

        private static string Path(string subKey)
        {
            return string.IsNullOrEmpty(subKey) ? KeyPath : KeyPath + @"\" + subKey;
        }
    }

    /// <summary>
    /// Settings at the root of the program's key.
    /// </summary>
    public static class Root
    {
        /// <summary>
        /// Audible alarms at start-up.
        /// </summary>
        public static bool AlarmsSound
        {
            get { return Convert.ToInt32(Settings.Get(null, "AlarmsSound", 0)) != 0; }
            set { Settings.Set(null, "AlarmsSound", value ? 1 : 0); }
        }
    }

    /// <summary>
    /// The last login names and session length of SessionDlg.
    /// </summary>
    public static class Login
    {
        public static string Admin
        {
            get { return Convert.ToString(Settings.Get("Login", "Admin", "")); }
            set { Settings.Set("Login", "Admin", value ?? ""); }
        }

        public static string User
        {
            get { return Convert.ToString(Settings.Get("Login", "User", "")); }
            set { Settings.Set("Login", "User", value ?? ""); }
        }

        /// <summary>
        /// Session length in seconds.
        /// </summary>
        public static uint Time
        {
            get { return Convert.ToUInt32(Settings.Get("Login", "Time", 0)); }
            set { Settings.Set("Login", "Time", unchecked((int)value)); }
        }

        public static ulong MaxSessionHours
        {
            get { return Convert.ToUInt64(Settings.Get("Login", "MaxSessionHours", 9)); }
            set { Settings.Set("Login", "MaxSessionHours", (long)value); }
        }
    }
}
