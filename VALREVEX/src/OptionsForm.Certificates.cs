using System;
using System.IO;
using System.Security.Cryptography.X509Certificates;
using System.Windows.Forms;

using VALREVEX.Service.Enums;

namespace VALREVEX
{
    /// <summary>
    /// Certificates tab: the CA, server and DH files of the synchronization and CSSU
    /// communications. A chosen file is validated and staged in m_TempPath (its name kept in the
    /// registry); the scheduler registers a task that copies the staged files beside the service
    /// and restarts it (CreateScriptToRestart), and unchecking it removes that task again.
    /// </summary>
    public partial class OptionsForm
    {
        void LoadCertificatesTab()
        {
            try
            {
                chkCa.Checked = Convert.ToBoolean(Extensions.Extensions.ReadFromRegistry(CertsRegKey, CaRegChecked, false));
                chkServer.Checked = Convert.ToBoolean(Extensions.Extensions.ReadFromRegistry(CertsRegKey, ServerRegChecked, false));
                chkDh.Checked = Convert.ToBoolean(Extensions.Extensions.ReadFromRegistry(CertsRegKey, DhRegChecked, false));
                lblCaFileName.Text = Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, CaRegValue, ""));
                lblServerFileName.Text = Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, ServerRegValue, ""));
                lblDhFileName.Text = Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, DhRegValue, ""));
                m_RestartService = Convert.ToBoolean(Extensions.Extensions.ReadFromRegistry(CertsRegKey, RestartService, false));
                m_RestartServiceAt = Convert.ToDateTime(Extensions.Extensions.ReadFromRegistry(CertsRegKey, RestartServiceAt, DateTime.Now));

                PopulateCertificateDialog();
                chkScheduler.Checked = m_RestartService;
                UpdateSchedulerEnabled();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        bool AnyCertificateStaged
        {
            get
            {
                return Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, CaRegValue, "")).Length > 0
                    || Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, ServerRegValue, "")).Length > 0
                    || Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, DhRegValue, "")).Length > 0;
            }
        }

        /// <summary>The restart can be scheduled once a file is staged, and unscheduled while pending.</summary>
        void UpdateSchedulerEnabled()
        {
            chkScheduler.Enabled = m_RestartService || AnyCertificateStaged;
        }

        /// <summary>While a restart is pending the choices are locked.</summary>
        void LockCertificateChoices()
        {
            chkCa.Enabled = !m_RestartService;
            chkServer.Enabled = !m_RestartService;
            chkDh.Enabled = !m_RestartService;
            btnCaBrowse.Enabled = chkCa.Enabled && chkCa.Checked;
            btnServerBrowse.Enabled = chkServer.Enabled && chkServer.Checked;
            btnDhBrowse.Enabled = chkDh.Enabled && chkDh.Checked;
            lblScheduleDate.Text = m_ScheduleDate.ScheduleDateTime.ToString("yyyy-MM-dd HH:mm");
        }

        void CertificateCheck_Click(CheckBox chk, Button browse, Label fileLabel, string regChecked, string regValue)
        {
            try
            {
                if (chk.Checked && WinAdminIsRequiredWarning())
                {
                    chk.Checked = false;
                    return;
                }

                browse.Enabled = chk.Checked;
                Extensions.Extensions.SaveToRegistry(CertsRegKey, regChecked, chk.Checked);
                if (!chk.Checked)
                {
                    // The file staged for this certificate is dropped.
                    string staged = Convert.ToString(Extensions.Extensions.ReadFromRegistry(CertsRegKey, regValue, ""));
                    if (staged.Length > 0 && File.Exists(Path.Combine(m_TempPath, staged)))
                    {
                        File.Delete(Path.Combine(m_TempPath, staged));
                    }
                    Extensions.Extensions.SaveToRegistry(CertsRegKey, regValue, "");
                    fileLabel.Text = "";
                }
                UpdateSchedulerEnabled();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        /// <summary>
        /// Browses for the file replacing expectedName; a valid one is staged in m_TempPath.
        /// </summary>
        void SelectCertificate(string expectedName, Label fileLabel, string regValue, bool isDh)
        {
            try
            {
                string path = GetCertificateFile(expectedName);
                if (path.Length == 0)
                {
                    return;
                }
                if (!(isDh ? ValidateDhParameters(path) : ValidateCertificate(path)))
                {
                    return;
                }

                string name = Path.GetFileName(path);
                Directory.CreateDirectory(m_TempPath);
                CopyCertificateFileTo(path, Path.Combine(m_TempPath, name));
                Extensions.Extensions.SaveToRegistry(CertsRegKey, regValue, name);
                fileLabel.Text = path;
                m_H7System.LogActivity(ActionType.OperatorAlert, "Select certificate", "Staged " + path + " to replace " + expectedName);
                UpdateSchedulerEnabled();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        /// <summary>The DH file holds PEM "DH PARAMETERS", not a certificate.</summary>
        bool ValidateDhParameters(string path)
        {
            string text = File.ReadAllText(path);
            if (text.Contains("-----BEGIN DH PARAMETERS-----") && text.Contains("-----END DH PARAMETERS-----"))
            {
                return true;
            }
            string msg = "Error when validating DH parameters: " + Path.GetFileName(path) + "\r\n\r\nThe file holds no PEM DH parameters.";
            MessageBox.Show(msg);
            m_H7System.LogActivity(ActionType.OperatorAlert, "Validate certificate", msg);
            return false;
        }

        void ShowCertificateDetails(string name)
        {
            try
            {
                string path = Path.Combine(m_CertPath, name);
                if (!File.Exists(path))
                {
                    MessageBox.Show(name + " was not found in " + m_CertPath + ".", "Certificate Details");
                    return;
                }
                var cert = new X509Certificate2(path);
                TextDisplayBox.ShowTextDialog(name + " (expires " + cert.NotAfter.ToShortDateString() + ")", cert.ToString(true));
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        void SaveACopy(string name)
        {
            try
            {
                SaveACopyOfCertificate(Path.Combine(m_CertPath, name), name);
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void chkCa_Click(object sender, EventArgs e)
        {
            CertificateCheck_Click(chkCa, btnCaBrowse, lblCaFileName, CaRegChecked, CaRegValue);
        }

        private void chkServer_Click(object sender, EventArgs e)
        {
            CertificateCheck_Click(chkServer, btnServerBrowse, lblServerFileName, ServerRegChecked, ServerRegValue);
        }

        private void chkDh_Click(object sender, EventArgs e)
        {
            CertificateCheck_Click(chkDh, btnDhBrowse, lblDhFileName, DhRegChecked, DhRegValue);
        }

        private void btnCaSelect_Click(object sender, EventArgs e)
        {
            SelectCertificate("ca.pem", lblCaFileName, CaRegValue, false);
        }

        private void btnServerSelect_Click(object sender, EventArgs e)
        {
            SelectCertificate("server.pem", lblServerFileName, ServerRegValue, false);
        }

        private void btnDhSelect_Click(object sender, EventArgs e)
        {
            SelectCertificate("dh1024.pem", lblDhFileName, DhRegValue, true);
        }

        private void btnCaDetails_Click(object sender, EventArgs e)
        {
            ShowCertificateDetails("ca.pem");
        }

        private void btnServerDetails_Click(object sender, EventArgs e)
        {
            ShowCertificateDetails("server.pem");
        }

        private void btnCaSaveACopy_Click(object sender, EventArgs e)
        {
            SaveACopy("ca.pem");
        }

        private void btnServerSaveACopy_Click(object sender, EventArgs e)
        {
            SaveACopy("server.pem");
        }

        private void btnDhSaveACopy_Click(object sender, EventArgs e)
        {
            SaveACopy("dh1024.pem");
        }

        private void chkScheduler_Click(object sender, EventArgs e)
        {
            try
            {
                if (chkScheduler.Checked)
                {
                    if (WinAdminIsRequiredWarning())
                    {
                        chkScheduler.Checked = false;
                        return;
                    }
                    if (m_ScheduleDate.ScheduleDateTime < DateTime.Now)
                    {
                        m_ScheduleDate.ScheduleDateTime = DateTime.Now;
                    }
                    m_RestartService = true;
                    m_RestartServiceAt = m_ScheduleDate.ScheduleDateTime;
                    CreateScriptToRestart();
                    Extensions.Extensions.SaveToRegistry(CertsRegKey, RestartService, true);
                    Extensions.Extensions.SaveToRegistry(CertsRegKey, RestartServiceAt, m_RestartServiceAt);
                    m_H7System.LogActivity(ActionType.OperatorAlert, "Schedule restart", "VistaNET Service restart scheduled at " + m_RestartServiceAt.ToString());
                    LockCertificateChoices();
                }
                else
                {
                    RemoveScheduledTask();
                    ResetCertificateSettings();
                    CleanUpTempDir();
                    lblCaFileName.Text = "";
                    lblServerFileName.Text = "";
                    lblDhFileName.Text = "";
                }
                UpdateSchedulerEnabled();
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }

        private void btnSetSchedule_Click(object sender, EventArgs e)
        {
            try
            {
                if (m_ScheduleDate.ScheduleDateTime < DateTime.Now)
                {
                    m_ScheduleDate.ScheduleDateTime = DateTime.Now;
                }
                if (m_ScheduleDate.ShowDialog(this) != DialogResult.OK)
                {
                    return;
                }
                lblScheduleDate.Text = m_ScheduleDate.ScheduleDateTime.ToString("yyyy-MM-dd HH:mm");

                // A pending restart moves to the new time: the task is registered again.
                if (m_RestartService)
                {
                    m_RestartServiceAt = m_ScheduleDate.ScheduleDateTime;
                    CreateScriptToRestart();
                    Extensions.Extensions.SaveToRegistry(CertsRegKey, RestartServiceAt, m_RestartServiceAt);
                    m_H7System.LogActivity(ActionType.OperatorAlert, "Schedule restart", "VistaNET Service restart moved to " + m_RestartServiceAt.ToString());
                }
            }
            catch (Exception exc)
            {
                OnException(exc);
            }
        }
    }
}
