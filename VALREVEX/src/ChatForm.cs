using System;
using System.Linq;
using System.Net;
using System.Windows.Forms;
using VALREVEX.Service.Data;

namespace VALREVEX
{
    /// <summary>
    /// Chat with the users of other VistaNET services through the synchro: messages go out with
    /// ISynchro.SendChatMessage and come in through its ChatMessage event. "All" sends to every
    /// service (0); a peer is addressed by its IPv4 address as an int.
    /// </summary>
    public class ChatForm : Form
    {
        private ISynchro m_Synchro;
        private ComboBox PeerComboBox;
        private Label PeerLabel;
        private TextBox HistoryTextBox;
        private TextBox MessageTextBox;
        private Button SendButton;

        public ChatForm(ISynchro synchro)
        {
            InitializeComponent();
            m_Synchro = synchro;
            PeerComboBox.Items.Add(AllPeers);
            PeerComboBox.SelectedIndex = 0;
            try
            {
                PeerComboBox.Items.AddRange(m_Synchro.RemotePeers.Cast<object>().ToArray());
            }
            catch (Exception e)
            {
                AddLine("Error: " + e.Message);
            }
            m_Synchro.ChatMessage += Synchro_ChatMessage;
        }

        public string History
        {
            get { return HistoryTextBox.Text; }
        }

        public void SelectPeer(string peer)
        {
            if (!PeerComboBox.Items.Contains(peer)) PeerComboBox.Items.Add(peer);
            PeerComboBox.SelectedItem = peer;
        }

        public const string AllPeers = "All";

        /// <summary>
        /// The ID the synchro addresses a peer by: 0 for all, else its IPv4 address as an int
        /// (network byte order); a peer name that is no IPv4 address cannot be addressed.
        /// </summary>
        public static int PeerToID(string peer)
        {
            if (peer == AllPeers) return 0;
            IPAddress address;
            if (!IPAddress.TryParse(peer.Split(':')[0], out address) || address.AddressFamily != System.Net.Sockets.AddressFamily.InterNetwork)
                throw new ArgumentException("Cannot address " + peer + ": not an IPv4 address.");
            return BitConverter.ToInt32(address.GetAddressBytes(), 0);
        }

        /// <summary>
        /// The listed peer with that ID, else the ID itself.
        /// </summary>
        private string PeerName(int id)
        {
            foreach (object item in PeerComboBox.Items)
            {
                IPAddress address;
                string peer = item.ToString();
                if (peer != AllPeers && IPAddress.TryParse(peer.Split(':')[0], out address)
                    && address.AddressFamily == System.Net.Sockets.AddressFamily.InterNetwork
                    && BitConverter.ToInt32(address.GetAddressBytes(), 0) == id)
                    return peer;
            }
            return id.ToString();
        }

        /// <summary>
        /// Sends the text to the selected peer and adds it to the history.
        /// </summary>
        public void Send(string text)
        {
            if (string.IsNullOrWhiteSpace(text) || PeerComboBox.Text == "") return;
            try
            {
                m_Synchro.SendChatMessage(PeerToID(PeerComboBox.Text), false, Environment.UserName, text);
                AddLine(Environment.UserName + " > " + PeerComboBox.Text + ": " + text);
                MessageTextBox.Clear();
            }
            catch (Exception e)
            {
                AddLine("Error: " + e.Message);
            }
        }

        private void Synchro_ChatMessage(int From, string Msg)
        {
            // Raised on the service's thread.
            if (IsDisposed) return;
            if (InvokeRequired)
            {
                BeginInvoke(new MethodInvoker(() => Receive(From, Msg)));
                return;
            }
            Receive(From, Msg);
        }

        /// <summary>
        /// Shows a received message.
        /// </summary>
        public void Receive(int From, string Msg)
        {
            if (IsDisposed) return;
            AddLine("[" + PeerName(From) + "] " + Msg);
            if (WindowState == FormWindowState.Minimized) WindowState = FormWindowState.Normal;
        }

        private void AddLine(string line)
        {
            HistoryTextBox.AppendText(line + Environment.NewLine);
        }

        protected override void OnFormClosed(FormClosedEventArgs e)
        {
            m_Synchro.ChatMessage -= Synchro_ChatMessage;
            if (CH7Engine.Engine != null && CH7Engine.Engine.RemoteChatForm == this)
                CH7Engine.Engine.RemoteChatForm = null;
            base.OnFormClosed(e);
        }

        private void InitializeComponent()
        {
            PeerLabel = new Label();
            PeerComboBox = new ComboBox();
            HistoryTextBox = new TextBox();
            MessageTextBox = new TextBox();
            SendButton = new Button();
            SuspendLayout();

            PeerLabel.Location = new System.Drawing.Point(12, 15);
            PeerLabel.Size = new System.Drawing.Size(40, 20);
            PeerLabel.Name = "PeerLabel";
            PeerLabel.Text = "To:";

            PeerComboBox.Anchor = AnchorStyles.Top | AnchorStyles.Left | AnchorStyles.Right;
            PeerComboBox.Location = new System.Drawing.Point(58, 12);
            PeerComboBox.Size = new System.Drawing.Size(314, 21);
            PeerComboBox.Name = "PeerComboBox";

            HistoryTextBox.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            HistoryTextBox.Location = new System.Drawing.Point(12, 42);
            HistoryTextBox.Size = new System.Drawing.Size(360, 180);
            HistoryTextBox.Multiline = true;
            HistoryTextBox.ReadOnly = true;
            HistoryTextBox.ScrollBars = ScrollBars.Vertical;
            HistoryTextBox.Name = "HistoryTextBox";

            MessageTextBox.Anchor = AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            MessageTextBox.Location = new System.Drawing.Point(12, 232);
            MessageTextBox.Size = new System.Drawing.Size(279, 20);
            MessageTextBox.Name = "MessageTextBox";

            SendButton.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            SendButton.Location = new System.Drawing.Point(297, 230);
            SendButton.Size = new System.Drawing.Size(75, 23);
            SendButton.Name = "SendButton";
            SendButton.Text = "&Send";
            SendButton.Click += (s, e) => Send(MessageTextBox.Text);

            AcceptButton = SendButton;
            ClientSize = new System.Drawing.Size(384, 264);
            Controls.Add(PeerLabel);
            Controls.Add(PeerComboBox);
            Controls.Add(HistoryTextBox);
            Controls.Add(MessageTextBox);
            Controls.Add(SendButton);
            Name = "ChatForm";
            Text = "Chat";
            ResumeLayout(false);
        }
    }
}
