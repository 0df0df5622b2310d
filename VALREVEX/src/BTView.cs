using System;
using System.Linq;
using System.Net;
using System.Windows.Forms;
using VALREVEX.Service.Data;

namespace VALREVEX
{
    /// <summary>
    /// Active services: the VistaNET services the opener's server synchronizes with (its synchro's
    /// remote peers). A peer opens the chat window.
    /// </summary>
    public class BTView : Form
    {
        private ListView PeersListView;
        private ColumnHeader PeerColumn;
        private Button RefreshButton;
        private Button ChatButton;
        private Button CloseButton;

        private IServer m_H7System;

        public BTView(IServer H7)
        {
            InitializeComponent();
            m_H7System = H7;
            RefreshPeers();
        }

        /// <summary>
        /// Lists the synchro's remote peers; errors are logged and leave the list empty.
        /// </summary>
        public void RefreshPeers()
        {
            PeersListView.Items.Clear();
            try
            {
                ISynchro synchro = m_H7System != null ? m_H7System.Synchro : null;
                if (synchro == null) return;
                foreach (string peer in synchro.RemotePeers)
                {
                    PeersListView.Items.Add(new ListViewItem(peer) { Tag = peer });
                }
            }
            catch (Exception e)
            {
                m_H7System.LogFile.LogError(e);
            }
            ChatButton.Enabled = PeersListView.SelectedItems.Count > 0;
        }

        public string[] Peers
        {
            get { return PeersListView.Items.Cast<ListViewItem>().Select(i => i.Text).ToArray(); }
        }

        private ChatForm m_Chat;

        /// <summary>
        /// The client's chat window; without a client engine (the snap-in) one of this window's own
        /// on the opener's synchro, shown as the engine's ShowChat does.
        /// </summary>
        private void OpenChat()
        {
            if (PeersListView.SelectedItems.Count == 0) return;
            ChatForm chat;
            if (CH7Engine.Engine != null)
                chat = CH7Engine.Engine.ShowChat();
            else
            {
                if (m_Chat == null || m_Chat.IsDisposed) m_Chat = new ChatForm(m_H7System.Synchro);
                m_Chat.Show();
                if (m_Chat.WindowState == FormWindowState.Minimized) m_Chat.WindowState = FormWindowState.Normal;
                m_Chat.BringToFront();
                chat = m_Chat;
            }
            if (chat != null)
                chat.SelectPeer((string)PeersListView.SelectedItems[0].Tag);
        }

        private void InitializeComponent()
        {
            PeersListView = new ListView();
            PeerColumn = new ColumnHeader();
            RefreshButton = new Button();
            ChatButton = new Button();
            CloseButton = new Button();
            SuspendLayout();

            PeerColumn.Text = "Service";
            PeerColumn.Width = 300;

            PeersListView.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            PeersListView.Columns.Add(PeerColumn);
            PeersListView.FullRowSelect = true;
            PeersListView.HideSelection = false;
            PeersListView.MultiSelect = false;
            PeersListView.View = View.Details;
            PeersListView.Location = new System.Drawing.Point(12, 12);
            PeersListView.Size = new System.Drawing.Size(330, 200);
            PeersListView.Name = "PeersListView";
            PeersListView.SelectedIndexChanged += (s, e) => ChatButton.Enabled = PeersListView.SelectedItems.Count > 0;
            PeersListView.DoubleClick += (s, e) => OpenChat();

            RefreshButton.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            RefreshButton.Location = new System.Drawing.Point(105, 222);
            RefreshButton.Size = new System.Drawing.Size(75, 23);
            RefreshButton.Name = "RefreshButton";
            RefreshButton.Text = "&Refresh";
            RefreshButton.Click += (s, e) => RefreshPeers();

            ChatButton.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            ChatButton.Location = new System.Drawing.Point(186, 222);
            ChatButton.Size = new System.Drawing.Size(75, 23);
            ChatButton.Name = "ChatButton";
            ChatButton.Text = "&Chat...";
            ChatButton.Click += (s, e) => OpenChat();

            CloseButton.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            CloseButton.Location = new System.Drawing.Point(267, 222);
            CloseButton.Size = new System.Drawing.Size(75, 23);
            CloseButton.Name = "CloseButton";
            CloseButton.Text = "Close";
            CloseButton.Click += (s, e) => Close();

            ClientSize = new System.Drawing.Size(354, 257);
            Controls.Add(PeersListView);
            Controls.Add(RefreshButton);
            Controls.Add(ChatButton);
            Controls.Add(CloseButton);
            Name = "BTView";
            Text = "Active Services";
            FormClosed += BTView_FormClosed;
            ResumeLayout(false);
        }

        private void BTView_FormClosed(object sender, FormClosedEventArgs e)
        {
            // The engine opens a new window next time.
            if (CH7Engine.Engine != null && CH7Engine.Engine.NetViewForm == this)
                CH7Engine.Engine.NetViewForm = null;
        }
    }
}
