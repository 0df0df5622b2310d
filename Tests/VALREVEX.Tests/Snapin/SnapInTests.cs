using System;
using System.IO;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using Microsoft.ManagementConsole;
using Microsoft.ManagementConsole.Host;
using Microsoft.ManagementConsole.VistaNET;
using Microsoft.ManagementConsole.VistaNET.Extensions;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using Xunit;

namespace VALREVEX.Tests.Snapin
{
    /// <summary>
    /// The console snap-in (009) run from the console stand-in's host on the service stand-in: one
    /// test per job of the snap-in.
    /// </summary>
    [Collection("Client UI")]
    public class SnapInTests
    {
        const int StopDiscovery = 32, LogIn = 36, ActiveServices = 37, SetAlias = -1, Rediscover = 42, OpenLeftUnitWindow = 44, OpenRightUnitWindow = 45, ResetSU = 46,
            SetMaxHops = 47, ClearYellow = 48, FindNode = 49;

        static Microsoft.ManagementConsole.View Select(ConsoleWindow window, VNNode node, string view)
        {
            window.Select(node);
            int index = window.Views.TabPages.Cast<TabPage>().ToList().FindIndex(p => p.Text == view);
            Assert.True(index >= 0, view + " view of " + node.Text);
            window.ShowView(index);
            return window.ActiveView;
        }

        static void Answer(TextInputBox box, string text)
        {
            box.Result = text;
            box.DialogResult = DialogResult.OK;
        }

        static bool WaitFor(Func<bool> condition)
        {
            for (int i = 0; i < 100 && !condition(); i++)
            {
                Application.DoEvents();
                Thread.Sleep(50);
            }
            return condition();
        }

        [Fact]
        public void Wizard_ConnectsToTheServiceAndNamesTheRootAfterTheCustomer()
        {
            bool initialized;
            VNSnapIn snapIn = ConsoleRun.Start("", out initialized);

            Assert.True(initialized);
            Assert.NotNull(snapIn.m_Server);
            Assert.Equal(snapIn.m_Server.Passport.Customer(), snapIn.RootNode.DisplayName);
        }

        [Fact]
        public void Wizard_WithAnUnknownHostName_FailsAndTheSnapInIsNotAdded()
        {
            bool initialized;
            VNSnapIn snapIn = ConsoleRun.Start("no-such-host.invalid", out initialized);

            Assert.False(initialized);
            Assert.Null(snapIn.m_Server);
            Assert.Null(snapIn.RootNode);
        }

        [Fact]
        public void ScopeTree_ShowsTheNetworkWithCaptionsAndIconsByState()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                Assert.Same(snapIn.RootNode, window.ScopeTree.Nodes[0]);
                VNNode ring = ConsoleRun.Node(snapIn, "Ring 1");
                Assert.Equal(new[] { "R1N1", "R1N2" }, ring.Nodes.Cast<TreeNode>().Select(n => n.Text));
                // R1N2 carries a major alarm, R1N1 none.
                Assert.Equal((int)TreeNodeImages.Circle, ConsoleRun.Node(snapIn, "R1N1").ImageIndex);
                Assert.Equal((int)TreeNodeImages.OrangeCircle, ConsoleRun.Node(snapIn, "R1N2").ImageIndex);
                // A unit with a left and a right side is one element with the double icon (left
                // normal, right with a major alarm).
                Assert.Equal((int)TreeNodeImages.Yellow2, ConsoleRun.Node(snapIn, "OC192 [R1.N2.U1]").ImageIndex);
                Assert.Equal("Local - CSSU at COM1", ConsoleRun.Node(snapIn, "Local").Text);
                Assert.Equal(42, window.ScopeTree.ImageList.Images.Count);
            }
        }

        [Fact]
        public void ScopeTree_WithPathsShown_GivesTheVisiblePortsTheirOwnNodes()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                // R1N1-GBE16-P1 (1503) stands at 1101, a visible port: a node of its own under its unit only when paths are shown.
                Func<VNNode> port = () => ConsoleRun.All(snapIn.RootNode).FirstOrDefault(n => n.Data != null && n.Data.LeftMost().PhysicalID == 1503);
                Assert.Null(port());

                ((VNNode)snapIn.RootNode).Refresh(true);

                Assert.NotNull(port());
                Assert.Equal(1003, ((VNNode)port().Parent).Data.LeftMost().PhysicalID);
            }
        }

        [Fact]
        public void Views_EachViewOpensForItsNode()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                var map = (SystemMap)((FormView)Select(window, ConsoleRun.Node(snapIn, "SONET network"), "Map")).Control;
                Assert.Equal(2, map.Icons.OfType<T1GroupIcon>().Count());
                var ringMap = (SystemMap)((FormView)Select(window, ConsoleRun.Node(snapIn, "Ring 2"), "Map")).Control;
                Assert.Equal(new[] { "R2N1", "R2N2", "R2N3" }, ringMap.Icons.OfType<NodeMapIcon>().Select(i => i.Node.Name));

                VNNode r1n2 = ConsoleRun.Node(snapIn, "R1N2");
                var node = (NodeControl)((FormView)Select(window, r1n2, "Node")).Control;
                Assert.StartsWith("R1N2", node.Header);
                var alarms = (AlarmsView)((FormView)Select(window, r1n2, "Alarms")).Control;
                Assert.Equal(new[] { "R1N2-R" }, alarms.GetAlarms().Select(a => a.UnitPhysicalName));
                var inventory = (InventoryView)((FormView)Select(window, r1n2, "Inventory")).Control;
                Assert.Equal(((INode)r1n2.Data.Left).GetUnits().Select(u => u.Name).OrderBy(n => n),
                    inventory.List.Items.Cast<ListViewItem>().Select(i => i.Text).OrderBy(n => n));
                var log = (ConfigHistory)((FormView)Select(window, r1n2, "Log")).Control;
                Assert.NotNull(log.GetActivities());

                var unit = (UnitDataContainer)((FormView)Select(window, ConsoleRun.Node(snapIn, "OC192 [R1.N2.U1]"), "Unit")).Control;
                Assert.Equal("R1N2-L", unit.Unit.Name);
                Assert.True(unit.ControlPanel.Items.Count > 0);
            }
        }

        [Fact]
        public void SetAlias_Action_SetsTheAliasOfTheNode()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                VNNode node = ConsoleRun.Node(snapIn, "R1N2");
                var view = Select(window, node, "Node");
                try
                {
                    ConsoleRun.Answer<TextInputBox>(() => window.DoAction(ConsoleRun.Action(view, SetAlias)), box => Answer(box, "North"));

                    Assert.Equal("North (R1N2)", node.Text);
                    Assert.True(WaitFor(() => snapIn.m_Server.GetEntityByID(101).Alias == "North"));
                }
                finally
                {
                    snapIn.m_Server.SetAlias(101, "");
                }
            }
        }

        [Fact]
        public void Rediscover_Action_QueuesADiscoveryOfTheRing()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            ConsoleRun.LogIn(snapIn);
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                int before = snapIn.m_Server.Discoveries().Count(d => d.Range == "Ring 1");
                var view = Select(window, ConsoleRun.Node(snapIn, "Ring 1"), "Map");

                window.DoAction(ConsoleRun.Action(view, Rediscover));

                Assert.Equal(before + 1, snapIn.m_Server.Discoveries().Count(d => d.Range == "Ring 1"));
                var queued = snapIn.m_Server.Discoveries().Last(d => d.Range == "Ring 1");
                window.DoAction(ConsoleRun.Action(view, StopDiscovery));
                Assert.Equal(DiscoveryState.Stopped, snapIn.m_Server.Discoveries().Single(d => d.ID == queued.ID).State);
            }
        }

        [Fact]
        public void UnitWindows_OpenTheLeftAndTheRightUnit()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                var view = Select(window, ConsoleRun.Node(snapIn, "OC192 [R1.N2.U1]"), "Unit");

                window.DoAction(ConsoleRun.Action(view, OpenLeftUnitWindow));
                Assert.True(snapIn.UnitWindow.Visible);
                Assert.Equal("R1N2-L", snapIn.UnitWindow.UnitView.Unit.Name);

                window.DoAction(ConsoleRun.Action(view, OpenRightUnitWindow));
                Assert.Equal("R1N2-R", snapIn.UnitWindow.UnitView.Unit.Name);
                snapIn.UnitWindow.Close();
            }
        }

        [Fact]
        public void SaveUCF_OfANode_WritesAFileForEachSideOfEachUnit()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            string dir = Path.Combine(Path.GetTempPath(), "vnucf-" + Guid.NewGuid().ToString("N"));
            try
            {
                VNNode node = ConsoleRun.Node(snapIn, "R1N2");
                Assert.True(node.SupportsSaveUCF);

                node.OnSaveUCF(snapIn.UnitWindow, node, dir);

                string[] files = Directory.GetFiles(Path.Combine(dir, "R1N2")).Select(Path.GetFileName).ToArray();
                // One file per unit of the node; the optic pair's element saves both its sides.
                Assert.Equal(((INode)node.Data.Left).GetUnits().Count(), files.Length);
                Assert.Contains("OC192 [R1_N2_U1].vux", files);
                Assert.Contains("OC192 [R1_N2_U2].vux", files);
                Assert.StartsWith("VUX 2", File.ReadAllLines(Path.Combine(dir, "R1N2", "OC192 [R1_N2_U1].vux"))[0]);
            }
            finally
            {
                if (Directory.Exists(dir))
                    Directory.Delete(dir, true);
            }
        }

        [Fact]
        public void ClearYellow_Action_ClearsTheYellowAlarmOfTheNode()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            ConsoleRun.LogIn(snapIn);
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                VNNode node = ConsoleRun.Node(snapIn, "R2N1");
                var view = Select(window, node, "Node");

                try
                {
                    window.DoAction(ConsoleRun.Action(view, ClearYellow));

                    Assert.True(WaitFor(() => (snapIn.m_Server.GetEntityByID(110).AlarmStatus & EntityAlarmStatus.yellow) == 0));
                }
                finally
                {
                    // The yellow bit set again in the stand-in's state, which the other tests share.
                    var type = typeof(global::VistaNetService.CHC16Comm).Assembly.GetType("VistaNetService.ServiceState");
                    object state = type.GetProperty("Instance").GetValue(null, null);
                    object data = ((System.Collections.IDictionary)type.GetField("Nodes").GetValue(state))["R2N1"];
                    object entity = data.GetType().GetField("Entity").GetValue(data);
                    var alarm = entity.GetType().GetField("AlarmStatus");
                    lock (type.GetField("Sync").GetValue(state))
                    {
                        alarm.SetValue(entity, (int)alarm.GetValue(entity) | 64);
                        type.GetMethod("StateChanged").Invoke(state, null);
                    }
                }
            }
        }

        [Fact]
        public void FindNode_Action_SelectsTheNodeWithThePhysicalID()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                var view = Select(window, snapIn.RootNode as VNNode, "Empty View");

                ConsoleRun.Answer<TextInputBox>(() => window.DoAction(ConsoleRun.Action(view, FindNode)), box => Answer(box, "101"));

                Assert.Equal("R1N2", window.ScopeTree.SelectedNode.Text);
            }
        }

        [Fact]
        public void ResetSU_Action_ResetsTheServiceUnitAfterTheConfirm()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            ConsoleRun.LogIn(snapIn);
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                var view = Select(window, ConsoleRun.Node(snapIn, "T1R1N1"), "Node");
                Func<int> resets = () => snapIn.m_Server.HistoricalActivities(0, ulong.MaxValue, DateTime.UtcNow.AddDays(-1), DateTime.UtcNow.AddDays(1))
                    .Count(a => a.Action == ActionType.UnitReset && a.Details == "T1R1N1");
                int before = resets();

                ConsoleRun.AnswerMessageBox(() => window.DoAction(ConsoleRun.Action(view, ResetSU)), "Cancel");
                Assert.Equal(before, resets());

                ConsoleRun.AnswerMessageBox(() => window.DoAction(ConsoleRun.Action(view, ResetSU)), "OK");
                Assert.Equal(before + 1, resets());
            }
        }

        [Fact]
        public void SetMaxHops_Action_SetsTheHopsOfTheRingsNodes()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            ConsoleRun.LogIn(snapIn);
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                var view = Select(window, (VNNode)ConsoleRun.Node(snapIn, "TL1 network").Nodes[0], "Map");

                ConsoleRun.Answer<TextInputBox>(() => window.DoAction(ConsoleRun.Action(view, SetMaxHops)), box => Answer(box, "5"));

                Assert.Equal("5", (string)System.Xml.Linq.XElement.Parse(snapIn.m_Server.DebugXML).Element("Nodes").Element("T1R1N1").Element("MaxHops"));
            }
        }

        [Fact]
        public void ActiveServices_Action_ListsThePeersOfTheSnapInsServerAndChatsWithOne()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            using (var log = new TextLogProvider(null))
            using (var peer = new global::VALREVEX.Service.Data.COM.Server(log))
            {
                var view = Select(window, ConsoleRun.Node(snapIn, "R1N2"), "Node");

                window.DoAction(ConsoleRun.Action(view, ActiveServices));

                BTView services = Application.OpenForms.OfType<BTView>().Single(f => !f.InvokeRequired);
                Assert.NotEmpty(services.Peers);
                Assert.Equal(snapIn.m_Server.Synchro.RemotePeers, services.Peers);

                // Chat with the selected peer (the service on this machine, 127.0.0.1) through the snap-in's server.
                string received = null;
                peer.Synchro.ChatMessage += (from, msg) => received = msg;
                var list = (ListView)services.Controls["PeersListView"];
                list.Items.Cast<ListViewItem>().Single(i => i.Text == "127.0.0.1").Selected = true;
                ((Button)services.Controls["ChatButton"]).PerformClick();
                ChatForm chat = Application.OpenForms.OfType<ChatForm>().Single(f => !f.InvokeRequired);
                chat.Send("hello from the console");
                Assert.True(WaitFor(() => received != null && received.EndsWith(": hello from the console")));
                Assert.Contains("> 127.0.0.1: hello from the console", chat.History);
                chat.Close();
                services.Close();
            }
        }

        [Fact]
        public void LogIn_Action_LogsInToAndOutOfASecureUnit()
        {
            VNSnapIn snapIn = ConsoleRun.Start();
            ConsoleRun.LogIn(snapIn);
            using (ConsoleWindow window = ConsoleRun.Show(snapIn))
            {
                VNNode unit = ConsoleRun.Node(snapIn, "Local");
                var view = Select(window, unit, "Unit");
                IPort port = snapIn.m_Server.Ports[1];

                ConsoleRun.Answer<CSSULoginDlg>(() => window.DoAction(ConsoleRun.Action(view, LogIn)), dlg =>
                {
                    Assert.Equal("LOCAL", dlg.CSSUAuthenticationSource);
                    dlg.CSSUUser = "admin";
                    dlg.CSSUPassword = "admin";
                    dlg.Controls.OfType<Button>().First(b => b.Text == "Log In").PerformClick();
                });
                bool loggedIn = false;
                Assert.True(unit.SupportsLogin(snapIn.m_Server, ref loggedIn));
                Assert.True(loggedIn);

                window.DoAction(ConsoleRun.Action(view, LogIn));
                loggedIn = false;
                unit.SupportsLogin(snapIn.m_Server, ref loggedIn);
                Assert.False(loggedIn);
            }
        }
    }
}
