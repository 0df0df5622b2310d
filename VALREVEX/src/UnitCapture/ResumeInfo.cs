using System;
using System.Collections.Generic;
using System.Linq;

namespace VALREVEX.UnitCapture
{
    /// <summary>
    /// The state of one capture run that a paused capture resumes from: its time stamp, output and log
    /// file, the rings and nodes already complete, and the warnings and errors so far.
    /// </summary>
    public class ResumeInfo
    {
        public ResumeInfo()
        {
            AttemptID = Guid.NewGuid().ToString();
            RingsComplete = new List<RingPath>();
            NodesComplete = new List<NodePath>();
            Alerts = new List<ProcessAlert>();
        }

        public ResumeInfo(string log_filename, string base_output_folder, string timestamp, string timestamp_sanitized)
            : this()
        {
            LogFilename = log_filename;
            BaseOutputFolder = base_output_folder;
            TimeStamp = timestamp;
            SanitizedTimeStamp = timestamp_sanitized;
        }

        public ResumeInfo(ResumeInfo other)
        {
            AttemptID = other.AttemptID;
            LogFilename = other.LogFilename;
            BaseOutputFolder = other.BaseOutputFolder;
            TimeStamp = other.TimeStamp;
            SanitizedTimeStamp = other.SanitizedTimeStamp;
            ResumeCount = other.ResumeCount;
            RingsComplete = other.RingsComplete.Select(r => new RingPath(r.Network, r.Ring)).ToList();
            NodesComplete = other.NodesComplete.Select(n => new NodePath(n)).ToList();
            Alerts = other.Alerts.Select(a => new ProcessAlert(a.ErrType, a.Message, a.Path)).ToList();
        }

        public string AttemptID { get; set; }
        public string LogFilename { get; set; }
        public string BaseOutputFolder { get; set; }
        public string TimeStamp { get; set; }
        public string SanitizedTimeStamp { get; set; }
        public int ResumeCount { get; set; }
        public List<RingPath> RingsComplete { get; set; }
        public List<NodePath> NodesComplete { get; set; }
        public List<ProcessAlert> Alerts { get; set; }

        public ProcessAlert AddError(string message, NodePath path)
        {
            return Add(ProcessAlert.ErrorType.Error, message, path);
        }

        public ProcessAlert AddError(string message, string network, int ring, int node)
        {
            return AddError(message, new NodePath(network, ring, node));
        }

        public ProcessAlert AddWarning(string message, NodePath path)
        {
            return Add(ProcessAlert.ErrorType.Warning, message, path);
        }

        public ProcessAlert AddWarning(string message, string network, int ring, int node)
        {
            return AddWarning(message, new NodePath(network, ring, node));
        }

        ProcessAlert Add(ProcessAlert.ErrorType type, string message, NodePath path)
        {
            var alert = new ProcessAlert(type, message, path);
            Alerts.Add(alert);
            return alert;
        }
    }

    /// <summary>A warning or error of a capture run, with where it happened.</summary>
    public class ProcessAlert
    {
        public enum ErrorType
        {
            Warning,
            Error
        }

        public ProcessAlert()
        {
            Message = "";
            Path = new NodePath();
        }

        public ProcessAlert(ErrorType type, string message, NodePath path)
        {
            ErrType = type;
            Message = message ?? "";
            Path = path == null ? new NodePath() : new NodePath(path);
        }

        public ErrorType ErrType { get; set; }
        public string Message { get; set; }
        public NodePath Path { get; set; }

        public override string ToString()
        {
            var where = Path.ToString();
            return (where.Length > 0 ? "[" + where + "] " : "") + Message;
        }
    }
}
