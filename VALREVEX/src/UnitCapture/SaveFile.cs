using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml.Serialization;

namespace VALREVEX.UnitCapture
{
    /// <summary>
    /// The saved captures and the output folder, kept as XML under the application data folder
    /// (Static.GetAppDataFolder(), subfolder "Unit Data Capture").
    /// </summary>
    public class SaveFile
    {
        public SaveFile()
        {
            Captures = new List<Definition>();
            CaptureOutputFolder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "VistaNET Unit Data Capture");
        }

        public List<Definition> Captures { get; set; }
        public string CaptureOutputFolder { get; set; }

        public static string Folder
        {
            get
            {
                return Path.Combine(Static.GetAppDataFolder(), "Unit Data Capture");
            }
        }

        public static string FileName
        {
            get { return Path.Combine(Folder, "Captures.xml"); }
        }

        /// <summary>The saved captures, or null if there are none or the file cannot be read.</summary>
        public static SaveFile Load()
        {
            return Read<SaveFile>(FileName);
        }

        public static void Save(SaveFile file)
        {
            if (file != null)
                Write(FileName, file);
        }

        /// <summary>
        /// Marks the saved captures that are due (Definition.IsDue) as queued by the scheduler
        /// (SchedulePostponeToTime = now), saves, and returns their IDs.
        /// </summary>
        public static List<string> TakeDueCaptures(DateTime now)
        {
            var file = Load();
            if (file == null || file.Captures == null)
                return new List<string>();
            var due = file.Captures.Where(c => c.IsDue(now)).ToList();
            if (due.Count > 0)
            {
                foreach (var d in due)
                    d.SchedulePostponeToTime = now;
                Save(file);
            }
            return due.Select(d => d.ID).ToList();
        }

        internal static T Read<T>(string path) where T : class
        {
            try
            {
                if (!File.Exists(path))
                    return null;
                using (var reader = new StreamReader(path))
                    return (T)new XmlSerializer(typeof(T)).Deserialize(reader);
            }
            catch
            {
                return null;
            }
        }

        internal static void Write<T>(string path, T value)
        {
            // Written beside and then moved over the old file, so a failed write keeps the old one.
            Directory.CreateDirectory(Path.GetDirectoryName(path));
            var temp = path + ".tmp";
            using (var writer = new StreamWriter(temp))
                new XmlSerializer(typeof(T)).Serialize(writer, value);
            if (File.Exists(path))
                File.Delete(path);
            File.Move(temp, path);
        }
    }
}
