using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

using VALREVEX.Service.Data;

namespace VALREVEX
{
    /// <summary>
    /// Finds accounts to link to VistaNET users. The accounts come from LocalAccounts (this
    /// machine), checked ones are returned in SelectedUsers; with AllowGroupSelection the VistaNET
    /// group for them is picked here too (SelectedGroupName).
    /// </summary>
    public class SelectUserWizard : Form
    {
        /// <summary>An account picked in the wizard.</summary>
        public class WizUser
        {
            public string Displayname;
            public string AccountName;
            public string Domain;
            public string Sid;
            public string Email;
            /// <summary>"NT" for accounts of a machine, "AD" for Active Directory accounts.</summary>
            public string LogonType;

            /// <summary>
            /// The VistaNET user name of a linked account: L/&lt;logon type&gt;/&lt;domain&gt;\&lt;account&gt;.
            /// </summary>
            public string LinkedName
            {
                get { return "L/" + LogonType + "/" + Domain + "\\" + AccountName; }
            }
        }

        public enum AddUserResult
        {
            Success,
            AlreadyExists,
            GroupNotFound,
            ServiceError,
        }

        IServer m_H7System;
        bool m_AllowGroupSelection;
        Label labelIntro;
        Label labelSearch;
        TextBox textSearch;
        Button buttonSearch;
        ListView listAccounts;
        ColumnHeader columnAccount;
        ColumnHeader columnFullName;
        ColumnHeader columnDomain;
        Label labelGroup;
        ComboBox comboGroup;
        Button buttonOK;
        Button buttonCancel;

        public SelectUserWizard(IServer server)
        {
            m_H7System = server;
            SelectedUsers = new List<WizUser>();
            InitializeComponent();
            IntroTitle = "Add Users";
            AllowGroupSelection = true;
        }

        public string IntroTitle
        {
            get { return labelIntro.Text; }
            set { labelIntro.Text = value; Text = value; }
        }

        public bool AllowGroupSelection
        {
            get { return m_AllowGroupSelection; }
            set
            {
                m_AllowGroupSelection = value;
                comboGroup.Visible = labelGroup.Visible = value;
            }
        }

        public List<WizUser> SelectedUsers { get; private set; }

        public string SelectedGroupName
        {
            get { return comboGroup.SelectedItem as string; }
            set { comboGroup.SelectedItem = value; }
        }

        /// <summary>
        /// Adds a picked account to the service as a linked user of the named group. On failure
        /// user is null and the result says why.
        /// </summary>
        public static AddUserResult AddUserToSystem(out IUser user, IServer server, int sessionId, WizUser wizUser, string groupName)
        {
            user = null;
            try
            {
                IUserGroup group = server.Passport.UserGroups.FirstOrDefault(g => g.Name == groupName);
                if (group == null)
                {
                    return AddUserResult.GroupNotFound;
                }

                string name = wizUser.LinkedName;
                if (server.Passport.Users.Any(u => string.Equals(u.Name, name, StringComparison.OrdinalIgnoreCase)))
                {
                    return AddUserResult.AlreadyExists;
                }

                server.Passport.AddUser(name, wizUser.Displayname, wizUser.Email ?? "", group.ID, 0, sessionId);
                user = server.Passport.Users.FirstOrDefault(u => string.Equals(u.Name, name, StringComparison.OrdinalIgnoreCase));
                return user != null ? AddUserResult.Success : AddUserResult.ServiceError;
            }
            catch (Exception ex)
            {
                Static.ExDebugInfo(ex, server);
                return AddUserResult.ServiceError;
            }
        }

        void SelectUserWizard_Shown(object sender, EventArgs e)
        {
            SelectedUsers.Clear();
            string group = SelectedGroupName;
            comboGroup.Items.Clear();
            try
            {
                foreach (var g in m_H7System.Passport.UserGroups)
                {
                    comboGroup.Items.Add(g.Name);
                }
            }
            catch (Exception ex)
            {
                Static.ExDebugInfo(ex, m_H7System);
            }
            if (group != null && comboGroup.Items.Contains(group))
            {
                comboGroup.SelectedItem = group;
            }
            else if (comboGroup.Items.Count > 0)
            {
                comboGroup.SelectedIndex = 0;
            }
            buttonSearch_Click(null, null);
        }

        void buttonSearch_Click(object sender, EventArgs e)
        {
            listAccounts.Items.Clear();
            try
            {
                foreach (var a in LocalAccounts.Find(textSearch.Text))
                {
                    var item = listAccounts.Items.Add(a.Name);
                    item.SubItems.Add(a.FullName);
                    item.SubItems.Add(a.Domain);
                    item.Tag = a;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("Could not search the accounts: " + ex.Message, IntroTitle);
            }
            UpdateOK();
        }

        void listAccounts_ItemChecked(object sender, ItemCheckedEventArgs e)
        {
            UpdateOK();
        }

        void UpdateOK()
        {
            buttonOK.Enabled = listAccounts.CheckedItems.Count > 0 && (!AllowGroupSelection || comboGroup.SelectedIndex >= 0);
        }

        void buttonOK_Click(object sender, EventArgs e)
        {
            SelectedUsers.Clear();
            foreach (ListViewItem item in listAccounts.CheckedItems)
            {
                var a = (LocalAccounts.Account)item.Tag;
                SelectedUsers.Add(new WizUser
                {
                    Displayname = a.FullName.Length > 0 ? a.FullName : a.Name,
                    AccountName = a.Name,
                    Domain = a.Domain,
                    Sid = a.Sid,
                    Email = "",
                    LogonType = "NT",
                });
            }
        }

        void InitializeComponent()
        {
            this.labelIntro = new Label();
            this.labelSearch = new Label();
            this.textSearch = new TextBox();
            this.buttonSearch = new Button();
            this.listAccounts = new ListView();
            this.columnAccount = new ColumnHeader();
            this.columnFullName = new ColumnHeader();
            this.columnDomain = new ColumnHeader();
            this.labelGroup = new Label();
            this.comboGroup = new ComboBox();
            this.buttonOK = new Button();
            this.buttonCancel = new Button();
            this.SuspendLayout();
            // labelIntro
            this.labelIntro.Font = new Font("Tahoma", 9F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.labelIntro.Location = new Point(12, 9);
            this.labelIntro.Size = new Size(436, 20);
            this.labelIntro.Name = "labelIntro";
            // labelSearch
            this.labelSearch.Location = new Point(12, 38);
            this.labelSearch.Size = new Size(100, 20);
            this.labelSearch.Name = "labelSearch";
            this.labelSearch.Text = "Account name:";
            // textSearch
            this.textSearch.Location = new Point(118, 35);
            this.textSearch.Size = new Size(249, 21);
            this.textSearch.Name = "textSearch";
            // buttonSearch
            this.buttonSearch.Location = new Point(373, 34);
            this.buttonSearch.Size = new Size(75, 24);
            this.buttonSearch.Name = "buttonSearch";
            this.buttonSearch.Text = "Search";
            this.buttonSearch.Click += new EventHandler(this.buttonSearch_Click);
            // listAccounts
            this.listAccounts.CheckBoxes = true;
            this.listAccounts.Columns.AddRange(new ColumnHeader[] { this.columnAccount, this.columnFullName, this.columnDomain });
            this.listAccounts.FullRowSelect = true;
            this.listAccounts.Location = new Point(12, 66);
            this.listAccounts.Size = new Size(436, 200);
            this.listAccounts.Name = "listAccounts";
            this.listAccounts.UseCompatibleStateImageBehavior = false;
            this.listAccounts.View = View.Details;
            this.listAccounts.ItemChecked += new ItemCheckedEventHandler(this.listAccounts_ItemChecked);
            this.columnAccount.Text = "Account";
            this.columnAccount.Width = 120;
            this.columnFullName.Text = "Full Name";
            this.columnFullName.Width = 180;
            this.columnDomain.Text = "Domain";
            this.columnDomain.Width = 110;
            // labelGroup
            this.labelGroup.Location = new Point(12, 278);
            this.labelGroup.Size = new Size(100, 20);
            this.labelGroup.Name = "labelGroup";
            this.labelGroup.Text = "VistaNET group:";
            // comboGroup
            this.comboGroup.DropDownStyle = ComboBoxStyle.DropDownList;
            this.comboGroup.Location = new Point(118, 275);
            this.comboGroup.Size = new Size(249, 21);
            this.comboGroup.Name = "comboGroup";
            this.comboGroup.SelectedIndexChanged += new EventHandler((s, e) => UpdateOK());
            // buttonOK
            this.buttonOK.DialogResult = DialogResult.OK;
            this.buttonOK.Enabled = false;
            this.buttonOK.Location = new Point(292, 310);
            this.buttonOK.Size = new Size(75, 24);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Text = "OK";
            this.buttonOK.Click += new EventHandler(this.buttonOK_Click);
            // buttonCancel
            this.buttonCancel.DialogResult = DialogResult.Cancel;
            this.buttonCancel.Location = new Point(373, 310);
            this.buttonCancel.Size = new Size(75, 24);
            this.buttonCancel.Name = "buttonCancel";
            this.buttonCancel.Text = "Cancel";
            // SelectUserWizard
            this.AcceptButton = this.buttonOK;
            this.CancelButton = this.buttonCancel;
            this.ClientSize = new Size(460, 344);
            this.Controls.Add(this.labelIntro);
            this.Controls.Add(this.labelSearch);
            this.Controls.Add(this.textSearch);
            this.Controls.Add(this.buttonSearch);
            this.Controls.Add(this.listAccounts);
            this.Controls.Add(this.labelGroup);
            this.Controls.Add(this.comboGroup);
            this.Controls.Add(this.buttonOK);
            this.Controls.Add(this.buttonCancel);
            this.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "SelectUserWizard";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Shown += new EventHandler(this.SelectUserWizard_Shown);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
