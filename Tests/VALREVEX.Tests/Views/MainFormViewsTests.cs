using System;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using Xunit;

namespace VALREVEX.Tests.Views
{
    /// <summary>
    /// The views and the debug window as MainForm shows them, on the service stand-in (MainForm
    /// created with the stand-in server, as CH7Engine does after the licence check).
    /// </summary>
    [Collection("Client UI")]
    public class MainFormViewsTests : IDisposable
    {
        readonly IServer m_Server;
        readonly MainForm m_Main;

        public MainFormViewsTests()
        {
            m_Server = new global::VALREVEX.Service.Data.COM.Server(new TextLogProvider(null));
            for (int i = 0; i < 200 && m_Server.Root == null; i++)
                Thread.Sleep(50);
            m_Main = new MainForm(m_Server, null, null);
            m_Main.Show();
            Application.DoEvents();
        }

        public void Dispose()
        {
            // Not Close(): closing the main window ends the application (Application.Exit).
            m_Main.Dispose();
            m_Server.Dispose();
        }

        static T Find<T>(Control parent, string name) where T : Control
        {
            return (T)parent.Controls.Find(name, true).Single();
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
        public void SelectingAUnitInTheTree_ShowsItsRingOnTheMap()
        {
            Assert.True(m_Main.SelectUnit("R2N1-L"));
            Application.DoEvents();

            var names = m_Main.MainControl.Map.Icons.OfType<NodeMapIcon>().Select(i => i.Node.Name).ToList();
            Assert.Contains("R2N1", names);
            Assert.Contains("R2N3", names);
            Assert.All(names, n => Assert.StartsWith("R2N", n));
            Assert.Equal("R2N1", m_Main.MainControl.Map.SelectedNode.Name);
        }

        [Fact]
        public void DebugWindow_ShowsTheControlTreeTheServiceXmlAndLoggedMessages()
        {
            Form debug = (Form)m_Main.ShowDebugWindow();
            try
            {
                Assert.True(debug.Visible);
                Assert.Contains(Find<TreeView>(debug, "treeControls").Nodes.Cast<TreeNode>(), n => n.Tag == m_Main);

                TabControl tabs = Find<TabControl>(debug, "tabControlMain");
                tabs.SelectedTab = Find<TabPage>(debug, "tabPageService");
                Application.DoEvents();
                Find<Button>(debug, "buttonServiceRefresh").PerformClick();
                TreeView service = Find<TreeView>(debug, "treeService");
                Assert.Equal("VistaNetService", service.Nodes[0].Text.Split(' ')[0]);
                service.SelectedNode = service.Nodes[0];
                Assert.Contains(Find<ListView>(debug, "listServiceProps").Items.Cast<ListViewItem>(),
                    i => i.Text == "Connections" && int.Parse(i.SubItems[1].Text) > 0);

                GUIDebug.AddMessage(() => new object[] { "snap-in test message" }, GUIDebug.Levels.Info);
                Assert.True(WaitFor(() => Find<ListBox>(debug, "listProc").Items.Contains("Info")));
            }
            finally
            {
                debug.Close();
            }
        }
    }
}
