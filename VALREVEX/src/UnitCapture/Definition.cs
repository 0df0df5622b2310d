using System;
using System.Collections.Generic;
using System.Linq;
using System.Xml.Serialization;

namespace VALREVEX.UnitCapture
{
    /// <summary>
    /// A saved capture: what to capture (EntityList: networks, rings, nodes with their check states),
    /// what to save and when to run it. Kept in the SaveFile; the queue holds copies.
    /// </summary>
    public class Definition
    {
        /// <summary>
        /// What a capture writes. The configuration dialog sets Both / UCFOnly / TrafficAnalystOnly, the
        /// capture reads UnitConfigAndTIInventory / UnitConfigOnly / TIInventoryOnly: each pair is one value.
        /// The folder check queues its backup of missing unit configuration files as
        /// DetectorEventsAndTimingStatus, which is the unit configuration files too.
        /// </summary>
        public enum DataToSaveType
        {
            Both = 0,
            [XmlIgnore] UnitConfigAndTIInventory = Both,
            UCFOnly = 1,
            [XmlIgnore] UnitConfigOnly = UCFOnly,
            [XmlIgnore] DetectorEventsAndTimingStatus = UCFOnly,
            TrafficAnalystOnly = 2,
            [XmlIgnore] TIInventoryOnly = TrafficAnalystOnly,
        }

        static readonly DateTime Epoch = new DateTime(1970, 1, 1);

        public Definition()
        {
            GenerateNewID();
            Name = "";
            Comments = "";
            DataToSave = DataToSaveType.Both;
            EntityList = new List<Network>();
            Schedule = new Schedule();
            ScheduleCutoffTime = Epoch;
            SchedulePostponeToTime = Epoch;
            LastFinishedRun = Epoch;
        }

        public Definition(Definition other)
        {
            ID = other.ID;
            Name = other.Name;
            Comments = other.Comments;
            DataToSave = other.DataToSave;
            EntityList = other.EntityList == null ? new List<Network>() : other.EntityList.Select(n => new Network(n)).ToList();
            Schedule = other.Schedule == null ? new Schedule() : new Schedule(other.Schedule);
            Scheduled = other.Scheduled;
            ScheduleCutoffTime = other.ScheduleCutoffTime;
            SchedulePostponeToTime = other.SchedulePostponeToTime;
            LastFinishedRun = other.LastFinishedRun;
        }

        public string ID { get; set; }
        public string Name { get; set; }
        public string Comments { get; set; }
        public DataToSaveType DataToSave { get; set; }
        public List<Network> EntityList { get; set; }

        public bool Scheduled { get; set; }
        public Schedule Schedule { get; set; }
        /// <summary>Scheduled times before this one are not run (set when the schedule is edited or cloned).</summary>
        public DateTime ScheduleCutoffTime { get; set; }
        /// <summary>Set when the scheduler queues the capture, back to 1970 when a run finishes.</summary>
        public DateTime SchedulePostponeToTime { get; set; }
        public DateTime LastFinishedRun { get; set; }

        public void GenerateNewID()
        {
            ID = Guid.NewGuid().ToString();
        }

        /// <summary>
        /// Whether a scheduled time has come (at or before now) that is later than the cut-off, the last
        /// finished run and the time the scheduler last queued it.
        /// </summary>
        public bool IsDue(DateTime now)
        {
            if (!Scheduled || Schedule == null)
                return false;
            var last = Schedule.LastOccurrence(now);
            return last > ScheduleCutoffTime && last > LastFinishedRun && last > SchedulePostponeToTime;
        }
    }

    /// <summary>When a scheduled capture runs. DayOfWeek is System.DayOfWeek's number (0 Sunday),
    /// WeekOfMonth 0-3 the first to fourth such day, 4 the last, MonthOfYear 0 January; Time holds the
    /// hour and minute (and the date of a Once schedule).</summary>
    public class Schedule
    {
        public enum FrequencyType
        {
            Once,
            Daily,
            Weekly,
            Monthly,
            Yearly
        }

        public Schedule()
        {
            Frequency = FrequencyType.Once;
            Time = DateTime.Now;
        }

        public Schedule(Schedule other)
        {
            Frequency = other.Frequency;
            Time = other.Time;
            DayOfWeek = other.DayOfWeek;
            WeekOfMonth = other.WeekOfMonth;
            MonthOfYear = other.MonthOfYear;
        }

        public FrequencyType Frequency { get; set; }
        public DateTime Time { get; set; }
        public int DayOfWeek { get; set; }
        public int WeekOfMonth { get; set; }
        public int MonthOfYear { get; set; }

        static readonly string[] Weeks = { "first", "second", "third", "fourth", "last" };

        public override string ToString()
        {
            var at = Time.ToShortTimeString();
            var day = Enum.GetName(typeof(System.DayOfWeek), DayOfWeek % 7);
            var nth = Weeks[Math.Max(0, Math.Min(4, WeekOfMonth))];
            switch (Frequency)
            {
                case FrequencyType.Daily:
                    return "Daily at " + at;
                case FrequencyType.Weekly:
                    return "Every " + day + " at " + at;
                case FrequencyType.Monthly:
                    return "Monthly on the " + nth + " " + day + " at " + at;
                case FrequencyType.Yearly:
                    return "Yearly on the " + nth + " " + day + " of " + System.Globalization.DateTimeFormatInfo.CurrentInfo.MonthNames[Math.Max(0, Math.Min(11, MonthOfYear))] + " at " + at;
                default:
                    return Time.ToShortDateString() + " " + at;
            }
        }

        /// <summary>The latest scheduled time at or before upTo (DateTime.MinValue if none).</summary>
        public DateTime LastOccurrence(DateTime upTo)
        {
            var at = new TimeSpan(Time.Hour, Time.Minute, 0);
            switch (Frequency)
            {
                case FrequencyType.Once:
                    return Time <= upTo ? Time : DateTime.MinValue;
                case FrequencyType.Daily:
                    {
                        var t = upTo.Date + at;
                        return t <= upTo ? t : t.AddDays(-1);
                    }
                case FrequencyType.Weekly:
                    {
                        var t = upTo.Date.AddDays(-(((int)upTo.DayOfWeek - DayOfWeek + 7) % 7)) + at;
                        return t <= upTo ? t : t.AddDays(-7);
                    }
                case FrequencyType.Monthly:
                    {
                        var t = NthDay(upTo.Year, upTo.Month) + at;
                        if (t <= upTo)
                            return t;
                        var prev = upTo.AddMonths(-1);
                        return NthDay(prev.Year, prev.Month) + at;
                    }
                case FrequencyType.Yearly:
                    {
                        var t = NthDay(upTo.Year, MonthOfYear + 1) + at;
                        return t <= upTo ? t : NthDay(upTo.Year - 1, MonthOfYear + 1) + at;
                    }
            }
            return DateTime.MinValue;
        }

        /// <summary>The WeekOfMonth'th DayOfWeek of a month (WeekOfMonth 4: the last one).</summary>
        DateTime NthDay(int year, int month)
        {
            if (WeekOfMonth >= 4)
            {
                var last = new DateTime(year, month, DateTime.DaysInMonth(year, month));
                return last.AddDays(-(((int)last.DayOfWeek - DayOfWeek + 7) % 7));
            }
            var first = new DateTime(year, month, 1);
            return first.AddDays((DayOfWeek - (int)first.DayOfWeek + 7) % 7 + 7 * WeekOfMonth);
        }
    }
}
