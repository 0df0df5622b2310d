using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml.Serialization;

namespace VALREVEX.UnitCapture
{
    /// <summary>
    /// The capture queue: copies of definitions, the head being the one running or paused, with the
    /// queue's state and the resume information of a paused capture. Kept in a file under the
    /// application data folder so that a queue left running is resumed when the window opens again.
    /// </summary>
    public class Queue
    {
        /// <summary>
        /// The queue's state, and the kind of cancel the capture window asks of a running capture.
        /// The window names one state in two ways: Idle / Stopped (nothing running: the Start button and
        /// the folder check take Idle, the window sets Stopped), Running / End (no cancel requested: run
        /// to the end), Paused / CancelledPendingResume, Stopped / CancelledMustRestart.
        /// </summary>
        public enum State
        {
            Idle = 0,
            [XmlIgnore] Stopped = Idle,
            [XmlIgnore] CancelledMustRestart = Idle,
            Running = 1,
            [XmlIgnore] End = Running,
            Paused = 2,
            [XmlIgnore] CancelledPendingResume = Paused,
        }

        public Queue()
        {
            CaptureQueue = new List<Definition>();
            CurrentState = State.Idle;
        }

        public List<Definition> CaptureQueue { get; set; }
        public State CurrentState { get; set; }
        public ResumeInfo ResumeInfo { get; set; }

        public void AddCapture(Definition capture)
        {
            if (capture != null && !IsQueued(capture))
                CaptureQueue.Add(capture);
        }

        public void RemoveCapture(string ID)
        {
            int index = CaptureQueue.FindIndex(c => c.ID == ID);
            if (index < 0)
                return;
            CaptureQueue.RemoveAt(index);
            // The head's resume information belongs to the head only.
            if (index == 0)
                ResumeInfo = null;
        }

        public bool IsQueued(string ID)
        {
            return CaptureQueue.Any(c => c.ID == ID);
        }

        public bool IsQueued(Definition capture)
        {
            return capture != null && IsQueued(capture.ID);
        }

        public bool IsAnyQueued()
        {
            return CaptureQueue.Count > 0;
        }

        public void MoveUp(string ID)
        {
            int index = CaptureQueue.FindIndex(c => c.ID == ID);
            if (index > 0)
                Swap(index - 1, index);
        }

        public void MoveDown(string ID)
        {
            int index = CaptureQueue.FindIndex(c => c.ID == ID);
            if (index >= 0 && index < CaptureQueue.Count - 1)
                Swap(index, index + 1);
        }

        void Swap(int a, int b)
        {
            var t = CaptureQueue[a];
            CaptureQueue[a] = CaptureQueue[b];
            CaptureQueue[b] = t;
        }

        /// <summary>The head is done (finished or cancelled): the next capture becomes the head.</summary>
        public void AdvanceQueue()
        {
            if (CaptureQueue.Count > 0)
                CaptureQueue.RemoveAt(0);
            ResumeInfo = null;
        }

        public static string FileName
        {
            get { return Path.Combine(SaveFile.Folder, "CaptureQueue.xml"); }
        }

        /// <summary>The saved queue, or null if there is none or it cannot be read.</summary>
        public static Queue Load()
        {
            return SaveFile.Read<Queue>(FileName);
        }

        public static void Save(Queue queue)
        {
            if (queue != null)
                SaveFile.Write(FileName, queue);
        }
    }
}
