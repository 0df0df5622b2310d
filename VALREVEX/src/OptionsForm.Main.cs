using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;

using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
    /// <summary>
    /// The Options dialog: constructor, tab selection, events, the session helper and closing.
    /// Each tab's handlers are in OptionsForm.&lt;Tab&gt;.cs.
    /// </summary>
    public partial class OptionsForm
    {
        /// <summary>The tabs, in the order of TabControl1's pages.</summary>
        public enum OptionsTabs
        {
            Startup,
            System,
            Users,
            Groups,
            Certificates,
            Snmp,
        }

        public delegate void ErrorEventHandler(Exception ex);
        public delegate void SessionChangedEventHandler(bool IsActive);

        /// <summary>An error the form could not handle itself (CH7Engine passes it to the main window).</summary>
        public event ErrorEventHandler OnError;

        /// <summary>A configuration session was opened or lost while the dialog asked for one.</summary>
        public event SessionChangedEventHandler OnSessionChanged;

        /// <summary>Raised by the handlers for every exception they catch; reports it through OnError.</summary>
        event ErrorEventHandler OnException;

        // Registry key and values of the certificate replacement (Certificates tab).
        const string CertsRegKey = @"HKEY_CURRENT_USER\Software\ExampleVendor\VistaNET\Certificates";
        const string CaRegChecked = "CaChecked";
        const string ServerRegChecked = "ServerChecked";
        const string DhRegChecked = "DhChecked";
        const string CaRegValue = "CaFile";
        const string ServerRegValue = "ServerFile";
        const string DhRegValue = "DhFile";
        const string RestartService = "RestartService";
        const string RestartServiceAt = "RestartServiceAt";

        // Client settings of the System tab that the service does not keep.
        const string OptionsRegKey = @"HKEY_CURRENT_USER\Software\ExampleVendor\VistaNET\Options";

        IServer m_H7System;
        CH7Engine m_Engine;
        SessionDlg m_SessionDlg;
        List<IUserGroup> m_Groups = new List<IUserGroup>();
        Dictionary<uint, string> m_TypeNames;
        int m_PageCounter;
        int m_CurrentPrintIndex;
        bool m_GroupFirstLoad = true;
        string m_TempPath;
        string m_CertPath;
        bool m_RestartService;
        DateTime m_RestartServiceAt = DateTime.Now;
        ScheduleDateDialog m_ScheduleDate;
        // Set while the tabs are filled, so that the change handlers do not write back.
        bool m_Loading;

        public OptionsForm(IServer server, CH7Engine engine)
        {
            if (server == null)
            {
                throw new ArgumentNullException("server");
            }

            m_H7System = server;
            m_Engine = engine;

            InitializeComponent();

            OnException += OptionsForm_OnException;

            m_SessionDlg = new SessionDlg(server);
            m_ScheduleDate = new ScheduleDateDialog();
            m_TypeNames = new Dictionary<uint, string>();
            try
            {
                foreach (var t in server.UnitTypes)
                {
                    m_TypeNames[t.Key] = t.Value;
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }

            // The new certificates are staged in the temporary folder until the scheduled restart
            // copies them beside the service (where CertificateExpiryDate reads them).
            m_TempPath = Path.Combine(Path.GetTempPath(), "VistaNETCerts");
            m_CertPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd('\\', '/');

            m_Loading = true;
            try
            {
                LoadStartupTab();
                LoadSystemTab();
                LoadUsersTab();
                LoadGroupsTab();
                LoadCertificatesTab();
                LoadSnmpTab();
            }
            finally
            {
                m_Loading = false;
            }
        }

        public void SelectOptionsTab(OptionsTabs tab)
        {
            switch (tab)
            {
                case OptionsTabs.System: TabControl1.SelectedTab = SysTabPage; break;
                case OptionsTabs.Users: TabControl1.SelectedTab = UsersTabPage; break;
                case OptionsTabs.Groups: TabControl1.SelectedTab = GroupsTabPage; break;
                case OptionsTabs.Certificates: TabControl1.SelectedTab = CertificatesTabPage; break;
                case OptionsTabs.Snmp: TabControl1.SelectedTab = SnmpTab; break;
                default: TabControl1.SelectedTab = StartTabPage; break;
            }
        }

        void OptionsForm_OnException(Exception exc)
        {
            try
            {
                m_H7System.LogFile.LogError(exc);
            }
            catch
            {
            }

            if (OnError != null)
            {
                OnError(exc);
            }
            else
            {
                MessageBox.Show(exc.Message, Text);
            }
        }

        /// <summary>
        /// A configuration session of administrator rank: the open one when it ranks so, otherwise
        /// SessionDlg's login (licence expiry warning, PIN check, login dialog). 0 when there is none.
        /// Raises OnSessionChanged when this opened or lost one.
        /// </summary>
        int GetAdminSession()
        {
            int before = m_H7System.SessionID;
            int id = m_SessionDlg.GetSessionID(SessionType.Admin, false);
            if (id == 0)
            {
                id = m_SessionDlg.GetSessionID(SessionType.Admin);
            }
            if ((before != 0) != (id != 0) && OnSessionChanged != null)
            {
                OnSessionChanged(id != 0);
            }
            return id;
        }

        void OptionsForm_Closing(object sender, System.ComponentModel.CancelEventArgs e)
        {
            // Unsaved group permissions are offered for saving; Cancel keeps the dialog open.
            if (btnSave.Enabled && comboGroups.SelectedIndex >= 0)
            {
                var r = MessageBox.Show("Save the changes to the permissions of group \"" + comboGroups.Text + "\"?", Text, MessageBoxButtons.YesNoCancel);
                if (r == DialogResult.Cancel)
                {
                    e.Cancel = true;
                }
                else if (r == DialogResult.Yes)
                {
                    SaveGroup(comboGroups.SelectedIndex);
                }
            }
        }

        void OptionsForm_FormClosing(object sender, FormClosingEventArgs e)
        {
            if (e.Cancel)
            {
                return;
            }

            // The System tab has no Apply button: its settings are saved when the dialog closes.
            SaveSystemTab();
        }

        /// <summary>
        /// Picks the date and time of the scheduled service restart (Certificates tab).
        /// </summary>
        class ScheduleDateDialog : Form
        {
            DateTimePicker picker;
            Button buttonOK;
            Button buttonCancel;

            public ScheduleDateDialog()
            {
                picker = new DateTimePicker();
                buttonOK = new Button();
                buttonCancel = new Button();
                picker.Format = DateTimePickerFormat.Custom;
                picker.CustomFormat = "yyyy-MM-dd HH:mm";
                picker.Location = new Point(12, 12);
                picker.Size = new Size(236, 21);
                buttonOK.DialogResult = DialogResult.OK;
                buttonOK.Location = new Point(92, 44);
                buttonOK.Size = new Size(75, 24);
                buttonOK.Text = "OK";
                buttonCancel.DialogResult = DialogResult.Cancel;
                buttonCancel.Location = new Point(173, 44);
                buttonCancel.Size = new Size(75, 24);
                buttonCancel.Text = "Cancel";
                AcceptButton = buttonOK;
                CancelButton = buttonCancel;
                ClientSize = new Size(260, 78);
                Controls.Add(picker);
                Controls.Add(buttonOK);
                Controls.Add(buttonCancel);
                Font = new Font("Tahoma", 9F);
                FormBorderStyle = FormBorderStyle.FixedDialog;
                MaximizeBox = false;
                MinimizeBox = false;
                ShowInTaskbar = false;
                StartPosition = FormStartPosition.CenterParent;
                Text = "Schedule Service Restart";
            }

            public DateTime ScheduleDateTime
            {
                get { return picker.Value; }
                set { picker.Value = value; }
            }
        }
    }
}

// OptionsForm.cs imports this namespace; nothing in it is used.
namespace G3Config
{
}
