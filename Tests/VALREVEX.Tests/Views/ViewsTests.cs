using System;
using System.Drawing;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using Xunit;

namespace VALREVEX.Tests.Views
{
    /// <summary>
    /// The views of the main area on the service stand-in, created with
    /// the stand-in server as CEntry hands it on after the licence check. WPF panels do not run
    /// under Mono: their tests check what the view reads from the server and hands the panel.
    /// </summary>
    [Collection("Client UI")]
    public class ViewsTests : IDisposable
    {
        readonly IServer m_Server;

        public ViewsTests()
        {
            m_Server = new global::VALREVEX.Service.Data.COM.Server(new TextLogProvider(null));
            for (int i = 0; i < 200 && m_Server.Root == null; i++)
                Thread.Sleep(50);
        }

        public void Dispose()
        {
            m_Server.Dispose();
        }

        T View<T>(IPhysicalEntity entity) where T : Control, IViewControl, new()
        {
            T view = new T();
            view.Entity = entity;
            view.H7System = m_Server;
            return view;
        }

        IRing Ring(int number)
        {
            return m_Server.Root.Descendants().OfType<IRing>().Single(r => r.Name == "Ring " + number);
        }

        INetwork Sonet()
        {
            return m_Server.NetworkByType(PathType.SonetSdh);
        }

        INode Node(string name)
        {
            return m_Server.Root.Descendants().OfType<INode>().Single(n => n.Name == name);
        }

        [Fact]
        public void Map_ShowsTheRingsOfTheNetworkAndTheNodesOfARing()
        {
            using (SystemMap network = View<SystemMap>(Sonet()))
            using (SystemMap ring = View<SystemMap>(Ring(2)))
            {
                Assert.Equal(new byte[] { 1, 2 }, network.Icons.OfType<T1GroupIcon>().Select(i => i.RingNum).OrderBy(n => n));
                Assert.Equal(Ring(2).Nodes().Select(n => n.Name), ring.Icons.OfType<NodeMapIcon>().Select(i => i.Node.Name));
                Assert.Contains("R2N3", ring.Icons.OfType<NodeMapIcon>().Select(i => i.Node.Name));
            }
        }

        [Fact]
        public void Map_ADraggedNodeIconSavesItsPositionAndTheMapRestoresIt()
        {
            INode node = Node("R2N3");
            Point old = new Point(node.X, node.Y);
            try
            {
                using (SystemMap map = View<SystemMap>(Ring(2)))
                {
                    NodeMapIcon icon = map.Icons.OfType<NodeMapIcon>().Single(i => i.Node.Name == "R2N3");
                    map.BeginDrag(icon, new Point(5, 5));
                    map.DragTo(new Point(345, 265));
                    map.EndDrag();
                }
                Assert.Equal(new Point(340, 260), new Point(node.X, node.Y));

                using (SystemMap map = View<SystemMap>(Ring(2)))
                    Assert.Equal(new Point(340, 260), map.Icons.OfType<NodeMapIcon>().Single(i => i.Node.Name == "R2N3").Location);
            }
            finally
            {
                node.SetPosition(old.X, old.Y);
            }
        }

        [Fact]
        public void Map_OpenUnitWindowOfANode_ReachesTheUnitWindow()
        {
            using (MainControl main = new MainControl())
            {
                main.Entity = Ring(1);
                main.H7System = m_Server;
                main.Map.SelectedNode = Node("R1N2");

                main.Map.OpenUnitWindow(main.Map.SelectedNode);

                Assert.True(main.UnitWindow.Visible);
                Assert.Equal("R1N2-L", main.UnitWindow.UnitView.Unit.Name);
                main.UnitWindow.Close();
            }
        }

        [Fact]
        public void Map_GoToLeftAndRightFibre_SelectTheNeighbourNodes()
        {
            using (SystemMap map = View<SystemMap>(Ring(2)))
            {
                INode node = Node("R2N2");
                map.SelectedNode = node;
                INode right = map.RightFibreNode(node);
                INode left = map.LeftFibreNode(node);

                map.GoToRightFibre();
                Assert.Equal("R2N3", map.SelectedNode.Name);
                Assert.Same(right, map.SelectedNode);
                map.SelectedNode = node;
                map.GoToLeftFibre();
                Assert.Equal("R2N1", map.SelectedNode.Name);
                Assert.Same(left, map.SelectedNode);
            }
        }

        [Fact]
        public void Alarms_CurrentAlarmsAreTheActiveOnesAndTheHistoryHoldsTheClearedOnes()
        {
            using (AlarmsView alarms = View<AlarmsView>(null))
            {
                Assert.Equal(new ulong[] { 1, 3 }, alarms.GetAlarms().Select(a => a.AlarmLogID).Where(id => id <= 3).OrderBy(id => id));

                alarms.HistoryDays = 3650;
                alarms.Mode = AlarmsView.AlarmsMode.History;
                Assert.Contains(alarms.GetAlarms(), a => a.AlarmLogID == 2 && !a.IsSet);
            }
        }

        [Fact]
        public void Alarms_OfARing_AreThoseOfItsNodes()
        {
            using (AlarmsView alarms = View<AlarmsView>(Ring(2)))
            {
                var units = alarms.GetAlarms().Select(a => a.UnitPhysicalName).ToList();
                Assert.Contains("R2N3-T1MX", units);
                Assert.All(units, u => Assert.StartsWith("R2", u));
            }
        }

        [Fact]
        public void Alarms_OfANetwork_AreThoseOfItsRings()
        {
            using (AlarmsView sonet = View<AlarmsView>(Sonet()))
            using (AlarmsView tl1 = View<AlarmsView>(m_Server.NetworkByType(PathType.TL1)))
            {
                Assert.Contains("R2N3-T1MX", sonet.GetAlarms().Select(a => a.UnitPhysicalName));
                Assert.Empty(tl1.GetAlarms());
            }
        }

        [Fact]
        public void Inventory_ListsTheUnitsOfTheEntity()
        {
            using (InventoryView all = View<InventoryView>(Sonet()))
            using (InventoryView node = View<InventoryView>(Node("R2N1")))
            {
                Assert.Equal(Sonet().Descendants().OfType<IUnit>().Count(), all.List.Items.Count);
                Assert.Equal(Node("R2N1").GetUnits().Select(u => u.Name).OrderBy(t => t), node.List.Items.Cast<ListViewItem>().Select(i => i.Text).OrderBy(t => t));
                Assert.Contains("R2N1-SERV", node.List.Items.Cast<ListViewItem>().Select(i => i.Text));
            }
        }

        [Fact]
        public void Log_ConfigurationHistoryHoldsTheConfigurationActivities()
        {
            using (ConfigHistory log = View<ConfigHistory>(null))
            {
                log.Days = 3650;
                var activities = log.GetActivities();
                Assert.Contains(activities, a => a.Action == ActionType.Discovery);
                Array table = log.GetConfigurationHistory();
                Assert.Equal(10, table.GetLength(0));
                Assert.Equal(activities.Count(a => a.Action == ActionType.Configuration), table.GetLength(1));
            }
        }

        [Fact]
        public void Log_ANodesConfigurationHistoryShowsAConfigurationOfItsUnit()
        {
            IUnit unit = (IUnit)m_Server.GetEntityByID(1003);
            int group = unit.GroupIndexByName("Ports");
            int dp = unit.DatapointIndexByName(group, "PortSpeed");
            int session = m_Server.CreateConfigSession("", "operator", "operator", 600).Item1;
            m_Server.SetDatapointValue((ulong)unit.PhysicalID, (uint)group, (uint)dp, 2, session, "100");
            m_Server.ConfigureDone(false);
            m_Server.KillConfigSession();

            using (ConfigHistory log = View<ConfigHistory>(Node("R1N1")))
            {
                Array table = log.GetConfigurationHistory();
                Assert.Contains(Enumerable.Range(0, table.GetLength(1)), i => (string)table.GetValue(1, i) == "operator"
                    && (string)table.GetValue(3, i) == "1.1.4" && (string)table.GetValue(4, i) == "R1N1-GBE16"
                    && (string)table.GetValue(5, i) == "PortSpeed [2]" && (string)table.GetValue(8, i) == "100");
            }
        }

        [Fact]
        public void ShowTiesInfo_ListsTheCbwTiesOfTheNode()
        {
            using (SystemMap map = View<SystemMap>(Ring(1)))
            {
                INode node = Node("R1N1");
                var ties = map.GetCbwTies(node, node.DefaultNodeTieID);

                CbwTieItem tie = Assert.Single(ties);
                Assert.Equal(Sides.Left, tie.SideNear);
                Assert.Equal(1, tie.CbwPortNear);
                Assert.Equal(Sides.Right, tie.SideTie);
                Assert.Equal(1, tie.CbwPortTie);
            }
        }
    }
}
