using System;
using System.Collections.Generic;
using System.IO;
using Microsoft.ManagementConsole;
using VALREVEX;
using VALREVEX.Service.Data;
using VistaNET;
using System.ComponentModel;
using System.Collections;
using System.Configuration.Install;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
    /// <summary>
    /// RunInstaller(true) lets InstallUtil find this installer and register the snap-in with MMC.
    /// </summary>
    [RunInstaller(true)]
    public class InstallUtilSupport : SnapInInstaller
    {
    }

    /// <summary>
    /// The GUID is the identity MMC registers this snap-in under; changing it makes MMC treat it as
    /// a different snap-in, and saved consoles will no longer find it.
    /// </summary>
    [SnapInSettingsAttribute("{CFAA3895-4B02-4431-A168-A6416013C3DD}", DisplayName = "VistaNET", Description = "VistaNET SnapIn")]
    public class VNSnapIn : SnapIn
    {
        internal class FileInfoComparer : IComparer
        {
            int IComparer.Compare(Object x, Object y)
            {
                // Sorts by file name only, case-insensitively, so "a.txt" and "A.TXT" compare
                // equal. Both arguments must be FileInfo, or the cast throws.
                return (new CaseInsensitiveComparer()).Compare(((FileInfo)x).Name, ((FileInfo)y).Name);
            }
        }

        public VNSnapIn()
        {
            // Icons are loaded first so that their image-list indices exist before any node refers
            // to them.
            AddIconsToSnapIn();
            m_Server = null;
            m_System = null;
            m_Initialized = false;
            m_Host = "";
        }

        ~VNSnapIn()
        {
            this.SmallImages.Clear();
            this.LargeImages.Clear();
            m_Server = null;
            m_System = null;
            m_Initialized = false;
            m_Host = null;
        }

        protected override void OnShutdown(AsyncStatus status)
        {
            m_Server = null;
        }

        protected override bool OnShowInitializationWizard()
        {
            VNWizard wizard = new VNWizard();

            // The host is taken only when the wizard returns OK with a non-empty value. Otherwise
            // m_Host stays "", which means the local server.
            bool bResult = wizard.ShowDialog() == System.Windows.Forms.DialogResult.OK;
            //Get the ip and set the m_host
            string strHostIP = wizard.Host;
            if (bResult == true && strHostIP != null && strHostIP != "")
            {
                this.m_Host = wizard.Host;
            }
                
            // Initialize runs even when the wizard was cancelled, so the result needs both OK and
            // a successful connection.
            this.m_Initialized = Initialize();
            
            return bResult && m_Initialized;
        }

        /// <summary>
        /// This function will initialize the connection to a Vista server
        /// </summary>
        /// <returns>True if the system has been initialized</returns>
        public bool Initialize()
        {
            // Once initialized, later calls return at once, so a host change made after that has
            // no effect here.
            if (m_Initialized)
                return true;
            if (this.m_Host != null && this.m_Host != "")
            {
                Type remote = VNSystem.GetTypeFromProgID("HC16Server.HC16Comm", this.m_Host);
            }
            else
            {
                Type local = VNSystem.GetTypeFromProgID("HC16Server.HC16Comm");
            }

            // Any exception from VNSystem is swallowed, and m_System stays null, so the check
            // below returns false.
            try
            {
                m_System = new VNSystem(this.m_Host);
                m_Server = m_System.Server;
            }
            catch (Exception)
            {
            }

            if (m_Server == null || m_System == null)
                return false;            

            RootNode = m_System.Root;
            m_System.Refresh();

            IPassport passport = m_Server.Passport;
 
            String customer = passport.Customer();
            // RootNode can be null if this runs before the root exists; the name is then not set
            // here.
            if (RootNode != null)
            {
                RootNode.DisplayName = customer;
                if (this.m_Host != null && this.m_Host != "")
                {
                    // A remote connection is shown as "Customer[host]", so consoles for different
                    // hosts can be told apart.
                    RootNode.DisplayName += "[" + this.m_Host + "]";
                }
            }

            m_Initialized = true;
            return m_Initialized;
        }

        private void AddIconsToSnapIn()
        {
            // Add all of the images to the ImageList.
            this.SmallImages.Add(VistaNETMMC.VNResource._00_bmp);			// Square
            // An icon's index is its position in this list, so index n is bitmap nn. Inserting or
            // reordering entries shifts every later icon that nodes use.
            this.SmallImages.Add(VistaNETMMC.VNResource._01_bmp);			// Unknown
            this.SmallImages.Add(VistaNETMMC.VNResource._02_bmp);			// Unsupported module
            this.SmallImages.Add(VistaNETMMC.VNResource._03_bmp);			// Supported module
            this.SmallImages.Add(VistaNETMMC.VNResource._04_bmp);			// Supported not installed
            this.SmallImages.Add(VistaNETMMC.VNResource._05_bmp);			// H7kXX not aware
            this.SmallImages.Add(VistaNETMMC.VNResource._06_bmp);			// Smart panel module
            this.SmallImages.Add(VistaNETMMC.VNResource._07_bmp);			// Smart panel not installed
            this.SmallImages.Add(VistaNETMMC.VNResource._08_bmp);			// Vista
            this.SmallImages.Add(VistaNETMMC.VNResource._09_bmp);			// Vista exclusive
            this.SmallImages.Add(VistaNETMMC.VNResource._10_bmp);			// Vista X
            this.SmallImages.Add(VistaNETMMC.VNResource._11_bmp);			// Vista T
            this.SmallImages.Add(VistaNETMMC.VNResource._12_bmp);			// Smart panel
            this.SmallImages.Add(VistaNETMMC.VNResource._13_bmp);			// Smart panel X
            this.SmallImages.Add(VistaNETMMC.VNResource._14_bmp);			// Smart panel T
            this.SmallImages.Add(VistaNETMMC.VNResource._15_bmp);			// System
            this.SmallImages.Add(VistaNETMMC.VNResource._16_bmp);			// Server
            this.SmallImages.Add(VistaNETMMC.VNResource._17_bmp);			// Ring
            this.SmallImages.Add(VistaNETMMC.VNResource._18_bmp);			// System (Offline)
            this.SmallImages.Add(VistaNETMMC.VNResource._19_bmp);			// Ring (Offline)
            this.SmallImages.Add(VistaNETMMC.VNResource._20_bmp);			// ALC Mod
            this.SmallImages.Add(VistaNETMMC.VNResource._21_bmp);			// ALC O/S Mod
            this.SmallImages.Add(VistaNETMMC.VNResource._22_bmp);			// Network Mod
            this.SmallImages.Add(VistaNETMMC.VNResource._23_bmp);			// Network O/S Mod
            this.SmallImages.Add(VistaNETMMC.VNResource._24_bmp);			// Secure Mod
            this.SmallImages.Add(VistaNETMMC.VNResource._25_bmp);			// Secure O/S Mod
            this.SmallImages.Add(VistaNETMMC.VNResource._26_bmp);			// Module Base
            this.SmallImages.Add(VistaNETMMC.VNResource._27_bmp);			// Module int
            this.SmallImages.Add(VistaNETMMC.VNResource._28_bmp);			// Module exp
            this.SmallImages.Add(VistaNETMMC.VNResource._29_bmp);			// Module port
            this.SmallImages.Add(VistaNETMMC.VNResource._30_bmp);			// Module eip
            this.SmallImages.Add(VistaNETMMC.VNResource._31_bmp);			// Module not installed
            this.SmallImages.Add(VistaNETMMC.VNResource._32_bmp);			// SU int
            this.SmallImages.Add(VistaNETMMC.VNResource._33_bmp);			// SU Exp
            this.SmallImages.Add(VistaNETMMC.VNResource._34_bmp);			// SU Alarm
            this.SmallImages.Add(VistaNETMMC.VNResource._35_bmp);			// SU int not installed
            this.SmallImages.Add(VistaNETMMC.VNResource._36_bmp);			// SU Exp not installed
            this.SmallImages.Add(VistaNETMMC.VNResource._37_bmp);			// SU Alarm not installed
            this.SmallImages.Add(VistaNETMMC.VNResource._38_bmp);			// G node
            this.SmallImages.Add(VistaNETMMC.VNResource._39_bmp);			// PC
            this.SmallImages.Add(VistaNETMMC.VNResource._40_bmp);			// PC Exclusive
            this.SmallImages.Add(VistaNETMMC.VNResource._41_bmp);			// Node
        }
        /// <summary>
        /// The unit window the nodes open their units in: one for the snap-in, made on first use.
        /// </summary>
        public UnitControlForm UnitWindow
        {
            get
            {
                if (m_UnitWindow == null || m_UnitWindow.IsDisposed)
                    m_UnitWindow = new UnitControlForm(m_Server);
                return m_UnitWindow;
            }
        }

        public IServer m_Server;
        public VNSystem m_System;
        UnitControlForm m_UnitWindow;
        
        bool m_Initialized;
        string m_Host;
    }
}
