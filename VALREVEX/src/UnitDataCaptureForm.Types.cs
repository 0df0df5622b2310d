#region

using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;
using VALREVEX.Logging;
using VALREVEX.UnitCapture;
using UnitCapture = VALREVEX.UnitCapture;

#endregion

namespace VALREVEX
{
    public partial class UnitDataCaptureForm : Form
    {
#if UNITDATACAPTUREFORM_OLD_COPY // older copy: UnitDataCaptureForm.cs holds _run_capture_loc (read by Checkpoint())
        /// <summary>
        /// Not read or written anywhere in this file.
        /// </summary>
        private static int _run_capture_loc = -1;
#endif

        /// <summary>
        /// Whole-job status plus an attempt count and per-unit results keyed by string. A new
        /// instance starts as Retry with zero attempts and no units, so it counts as retryable
        /// until the flag changes.
        /// </summary>
        private class CaptureStatus
        {
            public StatusFlag Flag;
            public string StatusText;

            public int Attempts;
            public Dictionary<string, UnitStatus> Units;

            /// <summary>
            /// Retry is the only value that makes ShouldRetry true. Skip, Fail and Success all end
            /// retrying, and only Success satisfies IsSuccess.
            /// </summary>
            public enum StatusFlag
            {
                Undefined,
                Retry,
                Skip,
                Fail,
                Success,
            }

            public class UnitStatus
            {
                public StatusFlag Flag;
                public string StatusText;

                public int Attempts;

                public UnitStatus()
                {
                    StatusText = "";
                    Flag = StatusFlag.Retry;
                    Attempts = 0;
                }

                public bool ShouldRetry()
                {
                    return Flag == StatusFlag.Retry;
                }

                public bool IsSuccess()
                {
                    return Flag == StatusFlag.Success;
                }

                /// <summary>
                /// Replaces any earlier text rather than appending to it. Each call adds a "
                /// (message #...)" suffix holding the value of Checkpoint().
                /// </summary>
                public void SetStatusText(string text)
                {
                    StatusText = text + " (message #" + Checkpoint() + ")";
                }
            }

            public CaptureStatus()
            {
                StatusText = "";
                Flag = StatusFlag.Retry;
                Attempts = 0;
                Units = new Dictionary<string, UnitStatus>();
            }

            public bool ShouldRetry()
            {
                return Flag == StatusFlag.Retry;
            }

            public bool IsSuccess()
            {
                return Flag == StatusFlag.Success;
            }
        }

        /// <summary>
        /// Starts as a failure with no warning and an empty message, so a result nobody fills in
        /// reads as failed.
        /// </summary>
        private class SaveUCFResult
        {
            public SaveUCFResult()
            {
                Success = false;
                Warning = false;
                Message = "";
            }

            public bool Success { get; set; }
            public bool Warning { get; set; }
            public string Message { get; set; }
        }

        private enum CaptureFields
        {
            Name,
            ScheduleSummary,
            LastCapture
        }

#if UNITDATACAPTUREFORM_OLD_COPY // older copy: UnitDataCaptureForm.cs holds the public LogWriteTarget
        private enum LogWriteTarget
        {
            File,
            Window,
            Both
        }
#endif
    }
}
