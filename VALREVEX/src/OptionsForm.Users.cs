using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
    /// <summary>
    /// Users tab: the service's users, their display name, e-mail, group and account details.
    /// Accounts not linked to a Windows account are obsolete since linked logins are required
    /// (SessionDlg); they are listed only with "Show obsolete accounts".
    /// </summary>
    public partial class OptionsForm
    {
        // The account whose details bgLoadUserInfo should look up once it is free.
        string[] m_PendingUserInfo;

        void LoadUsersTab()
        {
            try
            {
                comboSelectUserGroup.Items.Clear();
                foreach (var g in m_H7System.Passport.UserGroups)
                {
                    comboSelectUserGroup.Items.Add(g.Name);
                }
                LoadUsers(null);
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        IUser SelectedUser
        {
            get { return listViewUsers.SelectedItems.Count > 0 ? listViewUsers.SelectedItems[0].Tag as IUser : null; }
        }

        void LoadUsers(uint? selectID)
        {
            listViewUsers.Items.Clear();
            listViewUsers_SelectedIndexChanged(null, null);
            foreach (var u in m_H7System.Passport.Users.OrderBy(u => u.FullName, StringComparer.CurrentCultureIgnoreCase))
            {
                bool linked = u.IsLinkedAccount();
                if (!linked && !checkShowOldUsers.Checked)
                {
                    continue;
                }
                var item = listViewUsers.Items.Add(u.FullName.Length > 0 ? u.FullName : u.Name);
                item.Tag = u;
                if (!linked)
                {
                    item.ForeColor = Color.Gray;
                }
                if (selectID.HasValue && selectID.Value == u.ID)
                {
                    item.Selected = true;
                }
            }
        }

        /// <summary>
        /// Splits a linked user name L/&lt;logon type&gt;/&lt;domain&gt;\&lt;account&gt;; false for other names.
        /// </summary>
        static bool SplitLinkedName(string name, out string domain, out string account)
        {
            domain = account = "";
            string[] parts = name.Split(new char[] { '/' }, 3);
            if (parts.Length < 3 || parts[0] != "L")
            {
                return false;
            }
            int slash = parts[2].IndexOf('\\');
            domain = slash >= 0 ? parts[2].Substring(0, slash) : "";
            account = parts[2].Substring(slash + 1);
            return true;
        }

        private void listViewUsers_SelectedIndexChanged(object sender, EventArgs e)
        {
            bool loading = m_Loading;
            m_Loading = true;
            try
            {
                listViewUserProperties.Items.Clear();
                textUserSID.Text = "";
                IUser u = SelectedUser;
                if (u == null)
                {
                    textDisplayName.Text = "";
                    textEmail.Text = "";
                    labelDomain.Text = "...";
                    comboSelectUserGroup.SelectedIndex = -1;
                    buttonDeleteUser.Enabled = false;
                    buttonChangeUser.Enabled = false;
                    return;
                }

                textDisplayName.Text = u.FullName;
                textEmail.Text = u.Email;
                var g = m_H7System.Passport.UserGroups.FirstOrDefault(x => x.ID == u.GroupID);
                comboSelectUserGroup.SelectedIndex = g != null ? comboSelectUserGroup.Items.IndexOf(g.Name) : -1;
                buttonDeleteUser.Enabled = true;
                buttonChangeUser.Enabled = false;

                string domain, account;
                if (SplitLinkedName(u.Name, out domain, out account))
                {
                    labelDomain.Text = domain;
                    m_PendingUserInfo = new string[] { domain, account };
                    if (!bgLoadUserInfo.IsBusy)
                    {
                        bgLoadUserInfo.RunWorkerAsync(m_PendingUserInfo);
                        m_PendingUserInfo = null;
                    }
                }
                else
                {
                    labelDomain.Text = "(VistaNET account " + u.Name + ")";
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
            finally
            {
                m_Loading = loading;
            }
        }

        private void bgLoadUserInfo_DoWork(object sender, DoWorkEventArgs e)
        {
            var request = (string[])e.Argument;
            e.Result = Tuple.Create(request, LocalAccounts.Lookup(request[0], request[1]));
        }

        static string AttributeName(string key)
        {
            try
            {
                return ADStrings.ResourceManager.GetString(key) ?? key;
            }
            catch
            {
                return key;
            }
        }

        private void bgLoadUserInfo_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            try
            {
                if (e.Error != null)
                {
                    OnException(e.Error);
                    return;
                }

                var result = (Tuple<string[], LocalAccounts.Account>)e.Result;
                string domain, account;
                IUser u = SelectedUser;
                // A result for a user no longer selected is dropped.
                if (u == null || !SplitLinkedName(u.Name, out domain, out account) || domain != result.Item1[0] || account != result.Item1[1])
                {
                    return;
                }

                listViewUserProperties.Items.Clear();
                var a = result.Item2;
                if (a == null)
                {
                    listViewUserProperties.Items.Add(AttributeName("samaccountname")).SubItems.Add(account + " (not found on " + domain + ")");
                    return;
                }
                textUserSID.Text = a.Sid;
                var values = new Dictionary<string, string>
                {
                    { "samaccountname", a.Name },
                    { "displayname", a.FullName },
                    { "cn", a.FullName },
                    { "homedirectory", a.HomeDirectory },
                };
                foreach (var v in values)
                {
                    listViewUserProperties.Items.Add(AttributeName(v.Key)).SubItems.Add(v.Value);
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
            finally
            {
                if (m_PendingUserInfo != null && !bgLoadUserInfo.IsBusy)
                {
                    bgLoadUserInfo.RunWorkerAsync(m_PendingUserInfo);
                    m_PendingUserInfo = null;
                }
            }
        }

        void UserEdited()
        {
            if (!m_Loading && SelectedUser != null)
            {
                buttonChangeUser.Enabled = true;
            }
        }

        private void textDisplayName_TextChanged(object sender, EventArgs e)
        {
            UserEdited();
        }

        private void textEmail_TextChanged(object sender, EventArgs e)
        {
            UserEdited();
        }

        private void comboSelectUserGroup_SelectionChangeCommitted(object sender, EventArgs e)
        {
            UserEdited();
        }

        private void checkShowOldUsers_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                IUser u = SelectedUser;
                LoadUsers(u != null ? u.ID : (uint?)null);
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void UsersTabPage_Click(object sender, EventArgs e)
        {
            // A click beside the list drops the selection.
            listViewUsers.SelectedItems.Clear();
        }

        private void AddUserButton_Click(object sender, EventArgs e)
        {
            try
            {
                using (var wizard = new SelectUserWizard(m_H7System))
                {
                    wizard.IntroTitle = "Add User(s)";
                    wizard.AllowGroupSelection = true;
                    if (wizard.ShowDialog() != DialogResult.OK || wizard.SelectedUsers.Count == 0)
                    {
                        return;
                    }

                    int sessionID = GetAdminSession();
                    if (sessionID == 0)
                    {
                        return;
                    }

                    var errors = new List<string>();
                    uint? last = null;
                    foreach (SelectUserWizard.WizUser wu in wizard.SelectedUsers)
                    {
                        IUser added;
                        SelectUserWizard.AddUserResult r = SelectUserWizard.AddUserToSystem(out added, m_H7System, sessionID, wu, wizard.SelectedGroupName);
                        if (added == null)
                        {
                            errors.Add(wu.Displayname + " (" + r.ToString() + ")");
                        }
                        else
                        {
                            m_H7System.LogActivity(ActionType.UserConfig, "User added", added.Name + " to group " + wizard.SelectedGroupName);
                            last = added.ID;
                        }
                    }
                    LoadUsers(last);

                    if (errors.Count > 0)
                    {
                        MessageBox.Show("Users could not be added:" + Environment.NewLine + string.Join(Environment.NewLine, errors), Text);
                    }
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void ChangeUserButton_Click(object sender, EventArgs e)
        {
            try
            {
                IUser u = SelectedUser;
                string groupName = comboSelectUserGroup.SelectedItem as string;
                IUserGroup g = m_H7System.Passport.UserGroups.FirstOrDefault(x => x.Name == groupName);
                if (u == null || g == null)
                {
                    return;
                }
                int sessionID = GetAdminSession();
                if (sessionID == 0)
                {
                    return;
                }
                u.SetUserInfo(u.Name, textDisplayName.Text.Trim(), textEmail.Text.Trim(), g.ID, u.Psw, sessionID);
                m_H7System.LogActivity(ActionType.UserConfig, "User changed", u.Name + ": " + textDisplayName.Text.Trim() + ", " + textEmail.Text.Trim() + ", group " + g.Name);
                LoadUsers(u.ID);
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void DeleteUserButton_Click(object sender, EventArgs e)
        {
            try
            {
                IUser u = SelectedUser;
                if (u == null)
                {
                    return;
                }
                int sessionID = GetAdminSession();
                if (sessionID == 0)
                {
                    return;
                }
                m_H7System.Passport.DeleteUser(u.ID, sessionID);
                m_H7System.LogActivity(ActionType.UserConfig, "User deleted", u.Name);
                LoadUsers(null);
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }
    }
}
