/*
 * Acts as the client-side engine behind the GUI. The constructor attaches to the server, sets the
 * thread culture, imports an old per-user profile database, fetches the synchro and the saved
 * alarm-sound setting, opens the main form and then subscribes to signature changes. When the
 * active-alarm or alarm-log signature moves, a single background thread loops an alarm wave file
 * until AlarmsSound is switched off or the engine is disposed. The Show methods create each
 * secondary form once and bring it forward. Static helpers check the licence file and settle the
 * 24/7 PC designation before an engine exists. The static Engine field points at the live instance
 * until Dispose clears it.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Resources;
using System.Threading;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using VALREVEX;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Registry;
using Microsoft.Win32;
using VALREVEX.Extensions;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
    #region DLL Imports
    public class Win32
    {
        /// <summary>
        /// Plays a wave file through winmm. The flag argument is passed straight through as
        /// PlaySound passes it.
        /// </summary>
        [DllImport("winmm.dll", CharSet = CharSet.Auto)]
        public static extern bool sndPlaySound(string lpszSoundname, UInt32 fuSound);
    }
    #endregion

    /// <summary>
    /// Provides functionality to the GUI front-end (client side) programs
    /// and H7Client.
    /// </summary>

    public class CH7Engine : IH7Engine, IDisposable
    {
        public IServer H7System; //server to which engine is connected
        private ISynchro m_BTSynchro; //master station/synchro
        private ResourceManager LocRM;
        public bool Initialized = false;
        private bool Disposed = false;
        /// <summary>
        /// Runtime switch that StartAlarmSound checks. PersistPlayAlarmsSound holds the saved
        /// setting that seeds it at startup.
        /// </summary>
        public bool PlayAlarmsSound = false;
        public bool PersistPlayAlarmsSound = false;
        /// <summary>
        /// Shared by every instance and starts at DateTime.MinValue.
        /// </summary>
        public static DateTime LogDate = DateTime.MinValue;
        // Thread for playing the alarm sound
        private Thread PlaySoundThread;
        /// <summary>
        /// Factory handed on to each MainForm the engine creates.
        /// </summary>
        private Func<IMonitor> m_CreateMonitor;

        //client form displays data to the user: FormClient is the derived class that must be used
        private MainForm ClntForm;
        public BTView NetViewForm;
        public ChatForm RemoteChatForm; // This form can exist only in Remote Administration. 
        public OptionsForm AdminForm = null;
        public PortConnectionsForm PortsForm = null;
        /// <summary>
        /// Set by the constructor and cleared by Dispose(true). Other code can use it to reach the
        /// current engine.
        /// </summary>
        public static CH7Engine Engine = null;

        public CH7Engine(IServer server, Func<IMonitor> create_monitor)
        {
            // Logs before anything else, so a failure in the constructor can be traced from its
            // first step.
            server.LogFile.DebugEntry("Creating CH7Engine");

            // Published before the later steps, so Engine refers to this instance even while
            // construction is still running.
            Engine = this;

            Thread.CurrentThread.Name = "Main";

            // Localized strings from this resource set build the message thrown when the database
            // import fails.
            LocRM = new ResourceManager("VALREVEX.H7EngStrings", typeof(CH7Engine).Assembly);

            H7System = server;
            m_CreateMonitor = create_monitor;

            #region VistaNET Startup Registry Check
            // Removes a named value from the current user's Run key, if it is there. Any error is
            // swallowed, and the key is closed in the finally block either way.
            RegistryKey key = null;
            try
            {
                string keyString = @"Software\Microsoft\Windows\CurrentVersion\Run";
                key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(keyString, true);
                if (key != null)
                {
                    if (key.GetValueNames().Contains("VistaNET"))
                    {
                        key.DeleteValue("VistaNET");
                    }
                }
            }
            catch { }
            finally
            {
                if (key != null)
                {
                    key.Close();
                }
            }

            #endregion

            if (H7System == null)
            {
                server.LogFile.DebugEntry("Service.Data.IServer is null");
                throw new Exception("Failed to attach to VistaNetService.\nPlease make sure VistaNetService is running.");
            }

            // LCID 1033 is English (United States). It is kept when reading LangID from the server
            // throws.
            int langID = 1033;

            try
            {
                langID = H7System.LangID;
            }
            catch (Exception e)
            {
                MessageBox.Show("Unhandled exception when getting language information.\r\nDefaulting to English\r\nAddition Information: " + e.Message);
                server.LogFile.DebugEntry("H7System.LangID");
                server.LogFile.LogError(e);
            }

            try
            {
                // Only a positive ID changes the culture. Zero or a negative value leaves the
                // thread culture as it was. An unknown ID makes CultureInfo throw, which is shown,
                // logged and then passed over.
                if (langID > 0)
                {
                    Thread.CurrentThread.CurrentCulture = new CultureInfo(langID);
                }
            }
            catch (Exception e)
            {
                MessageBox.Show("Exception when setting current culture.\r\n\r\nAddition Information: " + e.Message);
                server.LogFile.DebugEntry("CurrentThread.CurrentCulture " + langID);
                server.LogFile.LogError(e);
            }

            // Per-user database from an older layout under the roaming AppData folder.
            string oldPath = Path.Combine(GetAppData(), @"Fabrikam\VistaNET\H7Engine\H7Engine.db3");

            try
            {
                if (File.Exists(oldPath))
                {
                    // After a successful import the file is renamed to .old, so the next start
                    // finds nothing at the old path and does not import again.
                    H7System.Passport.ImportUserProfileDatabase(oldPath);

                    string newPath = oldPath + ".old";
                    // File.Move throws if the target exists, so an earlier .old copy is removed
                    // first.
                    if (File.Exists(newPath)) File.Delete(newPath);

                    File.Move(oldPath, newPath);
                }
            }
            catch (Exception e)
            {
                server.LogFile.DebugEntry("H7System.Passport.ImportUserProfileDatabase");
                // Any failure in the import or rename ends construction with a localized message
                // that ends with the file path.
                throw new Exception(LocRM.GetString("MsgSyncFailed") + "\r\n\r\n" + LocRM.GetString("MsgReplaceDatabase") + "\r\n" + LocRM.GetString("MsgAdditionInformation") + "\r\n" + e.Message + " when importing " + oldPath);
            }

            try
            {
                BTSynchro = H7System.Synchro;
            }
            catch (Exception e)
            {

                throw new Exception("Unhandled exception during H7System.Initialize() or this.BTSynchro = H7System.Synchro.\r\n\r\nAddition Information: " + e.Message);
            }

            try
            {
                // The saved setting seeds both the persisted flag and the runtime flag. Zeroed
                // signatures mean the first SignatureChanged event records a baseline instead of
                // sounding.
                PersistPlayAlarmsSound = Root.AlarmsSound;
                PlayAlarmsSound = PersistPlayAlarmsSound;
                m_AlarmActiveSignature = 0;
                m_AlarmLogSignature = 0;
            }
            catch (Exception e)
            {
                throw new Exception("Unhandled exception getting sound information from registry.\r\n\r\nAddition Information: " + e.Message);
            }

            // Initialized is set before the main form opens. The signature handler is attached
            // last, so alarm events are only handled once the form is up.
            Initialized = true;
            OpenClient_Click(null, null);

            if (H7System != null)
            {
                H7System.SignatureChanged += H7System_SignatureChanged;
            }
        }

        /// <summary>
        /// The finalizer runs Dispose(false), which only marks the object disposed and touches no
        /// forms or server.
        /// </summary>
        ~CH7Engine()
        {
            Dispose(false);
        }

        private string GetAppData()
        {
            return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData);
        }

        /// <summary>
        /// Falls back to the default folder when the ProgramFiles variable is not set.
        /// </summary>
        private static string GetProgramFiles()
        {
            string pf = Environment.GetEnvironmentVariable("ProgramFiles");
            if (pf != null) return pf;

            return @"C:\Program Files";
        }

        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }

        /// <summary>
        /// The Disposed flag makes any call after the first a no-op. With disposing false, the flag
        /// is set and nothing else happens.
        /// </summary>
        public void Dispose(bool disposing)
        {
            if (Disposed) return;
            Disposed = true;
            if (!disposing) return;

            Engine = null;

            if (PlaySoundThread != null)
            {
                try
                {
                    // Abort is the only way the sound loop ends. Any exception from it is ignored
                    // so the rest of the teardown still runs.
                    PlaySoundThread.Abort();
                }
                catch { }
                PlaySoundThread = null;
            }
            if (AdminForm != null)
            {
                AdminForm.Close();
                AdminForm = null;
            }
            if (ClntForm != null)
            {
                ClntForm.Close();
                ClntForm = null;
            }
            if (NetViewForm != null)
            {
                NetViewForm.Close();
                NetViewForm = null;
            }
            // The synchro is dropped and the server disposed only after the forms that were built
            // with them are closed.
            BTSynchro = null;
            if (H7System != null)
            {
                H7System.Dispose();
                H7System = null;
            }
        }

        /// <summary>
        /// Loops for the thread's whole life. It plays the file and then sleeps. The pause starts
        /// at 1200 ms and grows by 50 ms each round until it reaches 7000 ms, then stays there:
        /// 1200, 1250, … 6950, 7000, 7000.
        /// </summary>
        static void PlaySound()
        {
            int iInter = 1200;
            while (true)
            {
                try
                {
                    // The file is looked up next to the executable.
                    Win32.sndPlaySound(Application.StartupPath + @"\" + "Alarms.wav", 16u);
                }
                catch (DllNotFoundException)
                {
                    // No winmm (Mono): the loop keeps its timing without sound.
                }
                catch (EntryPointNotFoundException)
                {
                }
                Thread.Sleep(iInter);
                if (iInter < 7000)
                    iInter += 50;
            }
        }

        //---------------
        // Signal changed event handle for Alarm
        //---------------
        uint m_AlarmActiveSignature;
        /// <summary>
        /// Last seen signatures. Zero means no baseline has been recorded yet.
        /// </summary>
        uint m_AlarmLogSignature;

		/// <summary>
		/// Runs on each server SignatureChanged event. The first event only stores the baseline,
		/// for example active 5 and log 9, and plays nothing. A later event that changes either
		/// value, such as active 6, stores the new pair and starts the alarm sound.
		/// </summary>
		void H7System_SignatureChanged()
        {
			if (H7System == null) return;
            if (!Initialized) return;

			// Both signatures are read together, so one event is compared as a single pair.
			uint newActSignature = H7System.ActiveAlarmSignature;
			uint newLogSignature = H7System.AlarmLogSignature;

			if (m_AlarmActiveSignature == 0) m_AlarmActiveSignature = newActSignature;
			if (m_AlarmLogSignature == 0) m_AlarmLogSignature = newLogSignature;

            if ((m_AlarmActiveSignature != newActSignature) || (m_AlarmLogSignature != newLogSignature))
            {
                m_AlarmActiveSignature = newActSignature;
                m_AlarmLogSignature = newLogSignature;

                StartAlarmSound();
            }

        }

        // Play Alarm Sound
        public void StartAlarmSound()
        {
            // At most one sound thread runs, and only while PlayAlarmsSound is true. Once
            // AlarmsSound is set to false the thread field is cleared, and the next signature
            // change can start a fresh thread.
            if (PlayAlarmsSound && PlaySoundThread == null)
            {
                PlaySoundThread = new Thread(PlaySound);
                // As a background thread it does not keep the process alive after the forms close.
                PlaySoundThread.IsBackground = true;
                PlaySoundThread.Start();
            }
        }

		private enum IconState
		{
			Normal = 0,
			Chat = 1,
			Alarm = 2
		}

        //properties
        public ISynchro BTSynchro { get { return m_BTSynchro; } set { if (value != null) m_BTSynchro = value; else m_BTSynchro = null; } }
		/// <summary>
		/// The setter casts to MainForm, so any other IClientForm implementation throws
		/// InvalidCastException here.
		/// </summary>
		public IClientForm ClientForm { get { return ClntForm; } set { ClntForm = (MainForm)value; } }

        //methods

        public void ShowPortConnections()
        {
            try
            {
                if (PortsForm == null)
                {
                    // The form is created once and kept in PortsForm. Later calls only show it and
                    // bring it forward.
                    PortsForm = new PortConnectionsForm(H7System);
                    // Lets pending window messages run before the new form is shown.
                    Application.DoEvents();
                }
                PortsForm.Show();
                if (PortsForm.WindowState == FormWindowState.Minimized)
                    PortsForm.WindowState = FormWindowState.Normal;
                PortsForm.BringToFront();
            }
            catch (Exception e)
            {
                // Errors are logged, not shown, so the caller carries on.
                H7System.LogFile.LogError(e);
            }
        }

        public void ShowActiveServices()
        {
            try
            {
                if (NetViewForm == null)
                {
                    // Created once. Later calls reuse the same BTView.
                    NetViewForm = new BTView(H7System);
                }
                NetViewForm.Show();

                // Check if the window if minimized.  If so restore the window.
                if (NetViewForm.WindowState == FormWindowState.Minimized)
                    NetViewForm.WindowState = FormWindowState.Normal;
                NetViewForm.BringToFront();
            }
            catch (Exception e)
            {
                H7System.LogFile.LogError(e);
            }
        }

        /// <summary>
        /// The chat window is created on first use and reused until it is closed.
        /// </summary>
        public ChatForm ShowChat()
        {
            try
            {
                if (RemoteChatForm == null)
                {
                    // Built on the synchro. The form is returned even if showing it fails, and it
                    // can be null if its construction threw.
                    RemoteChatForm = new ChatForm(BTSynchro);
                }
                RemoteChatForm.Show();
                if (RemoteChatForm.WindowState == FormWindowState.Minimized)
                    RemoteChatForm.WindowState = FormWindowState.Normal;
                RemoteChatForm.BringToFront();
            }
            catch (Exception e)
            {
                H7System.LogFile.LogError(e);
            }
            return RemoteChatForm;
        }

        public void ShowOptions()
        {
            // Opens the options dialog on its Startup tab.
            ShowOptions(OptionsForm.OptionsTabs.Startup);
        }

        public void ShowOptions(OptionsForm.OptionsTabs tab)
        {
            try
            {
                // AdminForm is non-null only while the modal dialog is open, so a second call just
                // brings the open dialog forward.
                if (AdminForm != null)
                {
                    AdminForm.BringToFront();
                    return;
                }

                AdminForm = new OptionsForm(H7System, this);
                // Errors and session changes from the options form are passed on to the main form
                // when one exists.
                AdminForm.OnError += Form_OnError;
                AdminForm.OnSessionChanged += AdminForm_OnSessionChanged;
                Application.DoEvents();

                AdminForm.SelectOptionsTab(tab);

                // ShowDialog blocks until the dialog closes. Only then is AdminForm cleared.
                AdminForm.ShowDialog();
                AdminForm = null;
            }
            catch (Exception e)
            {
                H7System.LogFile.LogError(e);
            }
        }

        private void Form_OnError(Exception ex)
        {
            if (ClntForm != null)
            {
                ClntForm.OnError(ex);
            }
        }

        private void AdminForm_OnSessionChanged(bool IsActive)
        {
            if (ClntForm != null)
            {
                ClntForm.OnSessionChanged(IsActive);
            }
        }

        /// <summary>
        /// Setting false stops the running sound thread by aborting it. Setting true only allows a
        /// thread to start on the next signature change.
        /// </summary>
        public bool AlarmsSound
        {
            get
            {
                return PlayAlarmsSound;
            }
            set
            {
                PlayAlarmsSound = value;
                if (!value)
                {
                    if (PlaySoundThread != null) PlaySoundThread.Abort();
                    PlaySoundThread = null;
                }
            }

        }
        /// <summary>
        /// Updates the persisted flag and the runtime flag, then writes the value back through
        /// Root. The constructor reads that same value as the sound setting held in the registry.
        /// </summary>
        public bool PersistAlarmsSound
        {
            get
            {
                return PersistPlayAlarmsSound;
            }
            set
            {
                PersistPlayAlarmsSound = value;
                AlarmsSound = value;
                Root.AlarmsSound = value;
            }
        }


        /// <summary>
        /// Called by the constructor with null arguments. It closes any options form, then shows
        /// the main form, recreating it if there is none or the old one was disposed.
        /// </summary>
        private void OpenClient_Click(object sender, EventArgs e)
        {
            try
            {
                //get rid of any currently-open windows
                if (AdminForm != null)
                {
                    AdminForm.Close();
                    AdminForm.OnError -= Form_OnError;
                    AdminForm = null;
                }

                // A disposed main form cannot be shown again, so a new MainForm is created in its
                // place.
                if ((ClntForm == null) || (ClientForm.Disposed))
                {
                    ClntForm = new MainForm(H7System, this, m_CreateMonitor);
                }

                // Check if the window if minimized.  If so restore the window.
                ClntForm.Show();
                if (ClntForm.WindowState == FormWindowState.Minimized)
                    ClntForm.WindowState = FormWindowState.Normal;
                
                ClntForm.BringToFront();
            }
            catch (Exception ex)
            {
                H7System.LogFile.LogError(ex);
            }
        }

        /// <summary>
        /// Outcomes of CheckLicenseFile, tested in the order NotFound, Invalid (bad signature or no
        /// expiry node), Expired, Valid.
        /// </summary>
        private enum LicenceCheckResults
        {
            Valid,
            NotFound,
            Invalid,
            Expired
        };

        private static LicenceCheckResults CheckLicenseFile(string filename)
        {
            if (!File.Exists(filename)) return LicenceCheckResults.NotFound;

            System.Xml.XmlDocument f = new System.Xml.XmlDocument();
            // With no resolver, loading the XML does not fetch external resources.
            f.XmlResolver = null;
            // Keeps whitespace so the signature is verified against the document as stored.
            f.PreserveWhitespace = true;
            // A malformed file makes Load throw to the caller.
            f.Load(filename);
            if (!f.VerifySignature(Static.PassportPublicKey)) return LicenceCheckResults.Invalid;

            System.Xml.XmlNode nExpiry = f.SelectSingleNode(".//LicenseExpiryDate");
            if (nExpiry == null) return LicenceCheckResults.Invalid;

            // Parsed with the current culture. A date it cannot read throws FormatException to the
            // caller.
            DateTime expiry = DateTime.Parse(nExpiry.InnerText);
            // Compared with local time, so an expiry earlier than now gives Expired.
            if (expiry < DateTime.Now) return LicenceCheckResults.Expired;

            return LicenceCheckResults.Valid;
        }

        /// <summary>
        /// For each port reporting a VSA assignment, the port is written back with VSA off and its
        /// other values kept, and the change is logged. Ports are refreshed and the user told once,
        /// only if at least one port changed. Any exception is logged and swallowed.
        /// </summary>
        public static void RemoveVSAIfRequired(IServer H7)
        {
            try
            {
                bool removed = false;
                IDictionary<uint, IPort> ports = H7.Ports;
                foreach (KeyValuePair<uint, IPort> pair in ports)
                {
                    uint nPort = 0;
                    bool bEnabled = false;
                    bool bVSAEnabled = false;
                    string sErrTxt = null;
                    byte nResource = 0;
                    bool bCanReceive = false;
                    bool bIsExclusive = false;
                    ModemConnectStatus nStatus = 0;
                    PortErrorType nError = 0;

                    // All port values come back through the ref arguments. The defaults above only
                    // apply until this call fills them.
                    pair.Value.GetProperties(ref nPort, ref nResource, ref bEnabled, ref bVSAEnabled, ref bCanReceive, ref bIsExclusive, ref nStatus, ref nError, ref sErrTxt);

                    if (bVSAEnabled)
                    {
                        bVSAEnabled = false;
                        // The port number is narrowed to a byte for this call.
                        H7.SetLocalPort((byte)nPort, bEnabled, bVSAEnabled, sErrTxt);

                        // Built after the flag is cleared, so the log always records VSA as false.
                        string args = "Connection: " + sErrTxt + ", Enabled: " + (bEnabled ? "true" : "false") + ", VSA: " + (bVSAEnabled ? "true" : "false");

                        H7.LogActivity(ActionType.OptionChanged, "Remove VSA assignment", args);
                        removed = true;
                    }
                }

                if (removed)
                {
                    H7.RefreshPorts();

                    MessageBox.Show("VSA assignments have been removed.\n\nNOTE: Only 24/7 VistaNET PCs can have VSA assignments.", "Removal of VSA Assignments");
                }
            }
            catch (Exception e)
            {
                H7.LogFile.LogError(e);
            }
        }


        /// <summary>
        /// Returns true at once when the designation was already made. Otherwise it loops on the
        /// ask dialog. A Yes makes this a 24/7 PC (ThisIs247PC true, ResourceAutoClose false). Any
        /// other answer makes it a non-24/7 PC, with VSA assignments removed.
        /// </summary>
        public static bool CheckAndSet247PC(IServer H7)
        {
            bool autoclose = H7.ResourceAutoClose;
            bool ready = false;
            DialogResult dlgResult = DialogResult.No;
            DialogResult result = DialogResult.No;
            bool has247PCBeenSet = H7.ThisIs247PCHasBeenSet;


            // The two dialogs are created once and reused on every pass of the loop.
            if (!has247PCBeenSet)
            {
                Ask247PC ask = new Ask247PC(H7);
                SessionDlg sd = new SessionDlg(H7);

                bool continueAsking = true;
                do
                {
                    result = ask.ShowDialog();

                    if (result == DialogResult.Yes)
                    {
                        // Set to 24/7, so show the session dialog
                        if (autoclose)
                        {
                            string msg = "This computer appears to have been used as a non-24/7 VistaNET PC. Are you sure you want to set it as a 24/7 VistaNET PC?";
                            string txt = "NOTE: Only VistaNET administrators can set this computer as a 24/7 VistaNET PC.";
                            string title = "Mismatched 24/7 VistaNET PC Designation";

                            dlgResult = MessageBox.Show(msg + "\r\n\r\n" + txt, title, MessageBoxButtons.YesNo);
						    if (dlgResult == DialogResult.Yes)
						    {
							    // A remote session ID is required. An ID of 0 ends the loop with
							    // ready still false.
							    int id = sd.GetSessionID(SessionType.Remote);
							    if (id != 0)
							    {
                                    H7.ThisIs247PC = (result == DialogResult.Yes);


								    H7.ResourceAutoClose = (result != DialogResult.Yes);
                                    ready = true;
                                    continueAsking = false;
                                }
                                else
                                {
                                    continueAsking = false;
                                }
                            }
                        }
                        else
                        {
                            // The PC was not in auto-close mode, so no confirmation is needed, but
                            // a remote session is still required.
                            int id1 = sd.GetSessionID(SessionType.Remote);
                            if (id1 != 0)
                            {
                                H7.ThisIs247PC = (result == DialogResult.Yes);


                                H7.ResourceAutoClose = (result != DialogResult.Yes);
                                ready = true;
                                continueAsking = false;
                            }
                            else
                            {
                                continueAsking = false;
                            }
                        }
                    }
                    else
                    {
                        // Moving from auto-close to non-24/7 needs no confirmation or session, and
                        // always returns true.
                        if (autoclose)
                        {
                            RemoveVSAIfRequired(H7);
                            H7.ThisIs247PC = (result == DialogResult.Yes);
                            H7.ResourceAutoClose = (result != DialogResult.Yes);

                            ready = true;
                            continueAsking = false;
                        }
                        else
                        {
                            string msg = "This computer appears to have been used as a 24/7 VistaNET PC. Are you sure you want to set it as a non-24/7 VistaNET PC?";
                            string title = "Mismatched 24/7 VistaNET PC Designation";

                            dlgResult = MessageBox.Show(msg, title, MessageBoxButtons.YesNo);
                            if (dlgResult == DialogResult.Yes)
                            {
                                // Leaving 24/7 mode needs a Program session. An ID of 0 ends the
                                // loop with ready false.
                                int id1 = sd.GetSessionID(SessionType.Program);
                                if (id1 != 0)
                                {
                                    RemoveVSAIfRequired(H7);
                                    H7.ThisIs247PC = (result == DialogResult.Yes);
                                    H7.ResourceAutoClose = (result != DialogResult.Yes);

                                    ready = true;
                                    continueAsking = false;
                                }
                                else
                                {
                                    continueAsking = false;
                                }
                            }
                        }

                    }
                } while (continueAsking);
            }
            else ready = true;

            return ready;
        }

        /// <summary>
        /// Returns true only when the installed licence file checks as Valid. Otherwise it prompts
        /// for a file until a valid one is copied in or the dialog is dismissed. It then shows one
        /// of two resource messages and returns false in both cases.
        /// </summary>
        public static bool CheckLicense()
        {
            string licences = Static.GetLicensePath();
            LicenceCheckResults licenceCheck = CheckLicenseFile(licences);
			if (licenceCheck == LicenceCheckResults.Valid) return true;

			bool pass = false;
			string message = "";
			switch (licenceCheck)
			{
                case LicenceCheckResults.NotFound:
					message = "Licence file not found. Please select your valid licence file (*.lic)";
					break;
                case LicenceCheckResults.Invalid:
					message = "Licence file is invalid or corrupt. Please select your valid licence file (*.lic)";
					break;
                case LicenceCheckResults.Expired:
					message = "Licence file has expired. If you have a new licence, please select it; otherwise, contact technical support.";
					break;
			};

            while (!pass)
            {
                LocalSync f = new LocalSync();
                f.ShowInTaskbar = true;
                f.SetPrompt(message);
                f.ShowDialog();
                // Any result other than OK ends the loop and leaves licenceCheck unchanged.
                if (f.DialogResult == DialogResult.OK)
                {
                    try
                    {
                        // If the check throws, licenceCheck keeps its earlier result, and that
                        // case's message is shown on the next prompt.
                        licenceCheck = CheckLicenseFile(f.Filename);
                    }
                    catch
                    {
                    }
                    switch (licenceCheck)
                    {
                        case LicenceCheckResults.Valid:
                            // Copies the chosen file in before the loop ends. The closing message
                            // then reports a local passport as created.
                            Static.CopyLicense(f.Filename);
                            pass = true;
                            break;
                        case LicenceCheckResults.Invalid:
                            message = "That file is corrupt or not a valid licence. Please select another licence or close this window to exit.";
                            break;
                        case LicenceCheckResults.NotFound:
                            message = "Could not find that file. Please select another licence or close this window to exit.";
                            break;
                        case LicenceCheckResults.Expired:
                            message = "That licence is expired. Please select a new licence. If you do not have one, please contact technical support.";
                            break;
                        default:
                            break;
                    }
                }
                else
                {
                    pass = true;
                }
            }

            // A static method has no LocRM, so a new manager is built for the same resource set.
            var rm = new ResourceManager("VALREVEX.H7EngStrings", typeof(CH7Engine).Assembly);
            string mText = licenceCheck == LicenceCheckResults.Valid ? "MsgLocalPassportCreated" : "MsgSyncWithMaster";
            MessageBox.Show(rm.GetString(mText), System.Diagnostics.Process.GetCurrentProcess().ProcessName);
            return false;
        }

        public void ShowLicenceWarning()
        {
            // Forwards only when both the server and its Passport exist.
            if (H7System != null && H7System.Passport != null)
            {
                H7System.Passport.ShowLicenceExpiryWarning();
            }
        }
    }
}
