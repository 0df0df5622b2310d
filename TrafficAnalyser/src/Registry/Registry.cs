/*
 * Stores and reads typed settings in the current user's registry under one fixed root path. The
 * generic RegistryStore builds a path from that root plus optional segments, opens or creates the
 * key, reads or writes a value converted to T, and closes the key in a finally block. MainUI,
 * ReportView and ReportSpecificView wrap it, each naming a fixed or caller-given key with the
 * setting name as the value name. Every access opens and closes the key again, so nothing is
 * cached between calls.
 */
using System;

using Microsoft.Win32;
            
using System.Collections;
using System.Diagnostics.CodeAnalysis;


namespace TrafficAnalyser.Registry
{
    /// <summary>
    /// T is limited to IConvertible so Convert.ChangeType can turn a stored value, possibly read
    /// back as a string, into T.
    /// </summary>
    internal class RegistryStore<T> where T : IConvertible
    {
        /// <summary>
        /// Root path below HKEY_CURRENT_USER. Callers add segments with a backslash, and null or
        /// empty segments are skipped.
        /// </summary>
        static string key_ = "Software\\ExampleVendor\\TrafficAnalyser";
        /// <summary>
        /// Writes value name under root\key\subkey. For example, key "A" and an empty subkey give
        /// root\A. CreateSubKey also creates any missing parent keys.
        /// </summary>
        public static void AddToKeys(string key, string subkey, string name, T newval)
        {
            RegistryKey rkey = null;

            string path = key_;

            if (!string.IsNullOrEmpty(key))
            {
                path += @"\" + key;
            }
            if (!string.IsNullOrEmpty(subkey))
            {
                path += @"\" + subkey;
            }

            try
            {
                rkey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(path);
                if (rkey != null)
                {
                    rkey.SetValue(name, newval);
                }
            }
            finally
            {
                if (rkey != null)
                {
                    rkey.Close();
                }
            }
        }
        /// <summary>
        /// Opens the key writable. If the path is absent nothing happens, but the single-argument
        /// DeleteValue throws when the value name does not exist.
        /// </summary>
        public static void DeleteFromKeys(string key, string subkey, string name)
        {
            RegistryKey rkey = null;

            string path = key_;

            if (!string.IsNullOrEmpty(key))
            {
                path += @"\" + key;
            }

            if (!string.IsNullOrEmpty(subkey))
            {
                path += @"\" + subkey;
            }
            try
            {
                rkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(path,true);
                if (rkey != null)
                {
                    rkey.DeleteValue(name);
                }
            }
            finally
            {
                if (rkey != null)
                {
                    rkey.Close();
                }
            }
        }
        /// <summary>
        /// Here subkey is the value name, not a path segment. GetValue returns val when the value
        /// is missing, and a missing key skips the read, so both cases yield defval. A stored value
        /// that cannot convert to T throws.
        /// </summary>
        public static T GetKey(string key, string subkey, T defval)
        {
            T val = defval;
            RegistryKey rkey = null;                  
            string path = key_;


            if (!string.IsNullOrEmpty(key))
            {
                path += @"\" + key;
            }

            try
            {
                rkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(path);
                if (rkey != null)
                {
                    // SetValue stores doubles and bools as strings, for example "540.5" or "True",
                    // and ints as DWORD. ChangeType parses them back into T.
                    val = (T)Convert.ChangeType(rkey.GetValue(subkey, val), typeof(T));                              
                }                              
            }
            finally
            {
                if (rkey != null)
                {
                    rkey.Close();
                }
            }
            return val;
        }
        /// <summary>
        /// Returns every value under root\key\subkey converted to T and keyed by value name. A
        /// missing key gives an empty table.
        /// </summary>
        public static Hashtable GetKeys(string key, string subkey)
        {
            Hashtable hashTable = new Hashtable();
            RegistryKey rkey = null;

            string path = key_;

            if (!string.IsNullOrEmpty(key))
            {
                path += @"\" + key;
            }

            if (!string.IsNullOrEmpty(subkey))
            {
                path += @"\" + subkey;
            }

            try
            {
                rkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(path);

                if (rkey != null)
                {
                    string[] valueNames = rkey.GetValueNames();

                    foreach (string valueName in valueNames)
                    {
                        // A value that fails conversion is dropped, so one bad entry does not
                        // abort the whole read.
                        try
                        {
                            hashTable[valueName] = (T)Convert.ChangeType(rkey.GetValue(valueName), typeof(T));
                        }
                        catch
                        {
                        }
                    }
                }
            }
            finally
            {
                if (rkey != null)
                {
                    rkey.Close();
                }
            }

            return hashTable;
        }
        /// <summary>
        /// Counterpart to GetKey: subkey is the value name, and the key path is created if it is
        /// absent.
        /// </summary>
        public static void SetKey(string key, string subkey, T newval)
        {
            RegistryKey rkey = null;

            string path = key_;

            if (!string.IsNullOrEmpty(key))
            {
                path += @"\" + key;
            }


            try
            {
                rkey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(path);
                if (rkey != null)
                {
                    rkey.SetValue(subkey, newval);
                }
            }
            finally
            {
                if (rkey != null)
                {
                    rkey.Close();
                }
            }
        }
    }
    /// <summary>
    /// Window geometry under root\Position. Each property get or set is a separate registry access,
    /// and a setting that was never saved reads as 0.
    /// </summary>
    public class MainUI
    {
        private const string key_ = "Position";
        public static double Height
        {
            get { return RegistryStore<double>.GetKey(key_,"Height",0);}
            set { RegistryStore<double>.SetKey(key_,"Height",value);}
        }
        public static double Left
        {
            get { return RegistryStore<double>.GetKey(key_,"Left",0);}
            set { RegistryStore<double>.SetKey(key_,"Left",value);}
        }
        public static double Top
        {
            get { return RegistryStore<double>.GetKey(key_,"Top",0);}
            set { RegistryStore<double>.SetKey(key_,"Top",value);}
        }
        public static double Width
        {
            get { return RegistryStore<double>.GetKey(key_, "Width", 0); }
            set { RegistryStore<double>.SetKey(key_, "Width", value); }
        }
        /// <summary>
        /// Stored as an int, so the registry holds it as a DWORD rather than a string.
        /// </summary>
        public static int WindowState
        {
            get { return RegistryStore<int>.GetKey(key_, "WindowState", 0); }
            set { RegistryStore<int>.SetKey(key_, "WindowState", value); }
        }
    }
    /// <summary>
    /// Display flags under root\ReportView. They read false until set.
    /// </summary>
    public class ReportView
    {
        private const string key_ = "ReportView";
        public static bool ShowNodeAlias
        {
            get { return RegistryStore<bool>.GetKey(key_, "ShowNodeAlias", false); }
            set { RegistryStore<bool>.SetKey(key_, "ShowNodeAlias", value); }
        }
        public static bool ShowRingAlias
        {
            get { return RegistryStore<bool>.GetKey(key_, "ShowRingAlias", false); }
            set { RegistryStore<bool>.SetKey(key_, "ShowRingAlias", value); }
        }
    }

    /// <summary>
    /// Per-report settings under a key named by the report, with each column header used as a value
    /// name.
    /// </summary>
    public class ReportSpecificView
    {
        private string reportKey;
        public ReportSpecificView(string reportName)
        {
            reportKey = reportName;
        }

        public bool GetColumnVisibility(string columnHeader)
        {
            // Defaults to true, so a column is visible until it has been hidden explicitly.
            return RegistryStore<bool>.GetKey(reportKey, columnHeader, true);
        }

        public void SetColumnVisibility(string columnHeader, bool isVisible)
        {
            RegistryStore<bool>.SetKey(reportKey, columnHeader, isVisible);
        }
    }
}
