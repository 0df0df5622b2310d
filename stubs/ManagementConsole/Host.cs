// Stand-in for the management console's host (see SnapIn.cs): loads a snap-in from its assembly,
// runs its initialization wizard, shows its scope tree, the selected node's views and the active
// view's actions in one WinForms window, and passes a picked action to the view.
// Start: mono Microsoft.ManagementConsole.exe [snap-in assembly] (default: VistaNETMMC.dll beside it).
using System;
using System.IO;
using System.Reflection;
using System.Windows.Forms;

namespace Microsoft.ManagementConsole.Host
{
    public static class SnapInHost
    {
        /// <summary>
        /// Creates the snap-in class of an assembly (the class carrying SnapInSettings).
        /// </summary>
        public static SnapIn Load(string assemblyPath)
        {
            Assembly assembly = Assembly.LoadFrom(assemblyPath);
            foreach (Type type in assembly.GetTypes())
            {
                if (typeof(SnapIn).IsAssignableFrom(type) && !type.IsAbstract &&
                    type.GetCustomAttributes(typeof(SnapInSettingsAttribute), false).Length > 0)
                    return (SnapIn)Activator.CreateInstance(type);
            }
            throw new InvalidOperationException("No snap-in found in " + assemblyPath);
        }

        /// <summary>
        /// Runs the snap-in's initialization wizard; false means the console does not add it.
        /// </summary>
        public static bool Initialize(SnapIn snapIn)
        {
            return snapIn.ShowInitializationWizard();
        }

        public static void Shutdown(SnapIn snapIn)
        {
            snapIn.Shutdown();
        }
    }

    /// <summary>
    /// The console window: scope tree on the left, the selected node's views as tabs in the
    /// middle, the active view's actions on the right.
    /// </summary>
    public class ConsoleWindow : Form
    {
        private readonly SnapIn m_SnapIn;
        private readonly TreeView m_ScopeTree = new TreeView();
        private readonly TabControl m_Views = new TabControl();
        private readonly FlowLayoutPanel m_ActionsPane = new FlowLayoutPanel();
        private View m_ActiveView;
        private bool m_Filling;

        public ConsoleWindow(SnapIn snapIn)
        {
            m_SnapIn = snapIn;
            Text = "Console Root";
            Width = 1000;
            Height = 700;

            ImageList images = new ImageList();
            for (int i = 0; i < snapIn.SmallImages.Count; i++)
                images.Images.Add(snapIn.SmallImages[i]);
            m_ScopeTree.ImageList = images;
            m_ScopeTree.Dock = DockStyle.Left;
            m_ScopeTree.Width = 300;
            m_ScopeTree.HideSelection = false;
            m_ScopeTree.AfterSelect += (s, e) => ShowViews(e.Node as ScopeNode);

            m_Views.Dock = DockStyle.Fill;
            m_Views.SelectedIndexChanged += (s, e) => { if (!m_Filling) ShowView(m_Views.SelectedIndex); };

            m_ActionsPane.Dock = DockStyle.Right;
            m_ActionsPane.Width = 200;
            m_ActionsPane.FlowDirection = FlowDirection.TopDown;
            m_ActionsPane.WrapContents = false;
            m_ActionsPane.AutoScroll = true;

            Controls.Add(m_Views);
            Controls.Add(m_ActionsPane);
            Controls.Add(m_ScopeTree);

            if (snapIn.RootNode != null)
            {
                m_ScopeTree.Nodes.Add(snapIn.RootNode);
                snapIn.RootNode.Expand();
            }
        }

        public TreeView ScopeTree
        {
            get { return m_ScopeTree; }
        }

        public TabControl Views
        {
            get { return m_Views; }
        }

        public View ActiveView
        {
            get { return m_ActiveView; }
        }

        /// <summary>
        /// Selects a scope node, which shows its default view.
        /// </summary>
        public void Select(ScopeNode node)
        {
            if (m_ScopeTree.SelectedNode == node)
                ShowViews(node);
            else
                m_ScopeTree.SelectedNode = node;
        }

        /// <summary>
        /// Passes an action of the actions pane to the active view.
        /// </summary>
        public void DoAction(Action action)
        {
            if (m_ActiveView != null)
                m_ActiveView.DoAction(action);
        }

        private void ShowViews(ScopeNode node)
        {
            CloseActiveView();
            m_Filling = true;
            m_Views.TabPages.Clear();
            m_Filling = false;
            if (node == null)
                return;
            foreach (ViewDescription description in node.ViewDescriptions)
                m_Views.TabPages.Add(new TabPage(description.DisplayName) { Tag = description });
            if (m_Views.TabPages.Count == 0)
                return;
            int index = node.ViewDescriptions.DefaultIndex;
            if (index < 0 || index >= m_Views.TabPages.Count)
                index = 0;
            m_Filling = true;
            m_Views.SelectedIndex = index;
            m_Filling = false;
            ShowView(index);
        }

        /// <summary>
        /// Creates the view (and its control) of the selected node's view description at index.
        /// </summary>
        public void ShowView(int index)
        {
            CloseActiveView();
            if (index < 0 || index >= m_Views.TabPages.Count)
                return;
            TabPage page = m_Views.TabPages[index];
            ViewDescription description = (ViewDescription)page.Tag;
            if (description.ViewType == null)
                return;

            View view = (View)Activator.CreateInstance(description.ViewType, true);
            view.SnapIn = m_SnapIn;
            view.ScopeNode = m_ScopeTree.SelectedNode as ScopeNode;
            FormViewDescription formDescription = description as FormViewDescription;
            FormView formView = view as FormView;
            if (formView != null && formDescription != null && formDescription.ControlType != null)
            {
                Control control = (Control)Activator.CreateInstance(formDescription.ControlType);
                formView.Control = control;
                page.Controls.Add(control);
            }
            m_ActiveView = view;
            view.Initialize();
            view.Show();
            FillActionsPane(view);
        }

        private void FillActionsPane(View view)
        {
            m_ActionsPane.Controls.Clear();
            foreach (ActionsPaneItem item in view.ModeActionsPaneItems)
                AddActionItem(item);
            foreach (ActionsPaneItem item in view.ActionsPaneItems)
                AddActionItem(item);
        }

        private void AddActionItem(ActionsPaneItem item)
        {
            Action action = item as Action;
            if (action == null)
            {
                m_ActionsPane.Controls.Add(new Label { Height = 8, Width = 180 });
                return;
            }
            Button button = new Button { Text = action.DisplayName, Width = 180 };
            new ToolTip().SetToolTip(button, action.Description);
            button.Click += (s, e) => DoAction(action);
            m_ActionsPane.Controls.Add(button);
        }

        private void CloseActiveView()
        {
            m_ActionsPane.Controls.Clear();
            if (m_ActiveView == null)
                return;
            View view = m_ActiveView;
            m_ActiveView = null;
            view.Hide();
            view.Shutdown();
            FormView formView = view as FormView;
            if (formView != null && formView.Control != null)
            {
                formView.Control.Parent = null;
                formView.Control.Dispose();
            }
        }

        protected override void OnFormClosed(FormClosedEventArgs e)
        {
            CloseActiveView();
            base.OnFormClosed(e);
        }
    }

    public static class Program
    {
        /// <summary>
        /// Loads the snap-in, runs its initialization wizard and shows it; exit code 1 when the
        /// snap-in cannot be loaded or its wizard fails.
        /// </summary>
        [STAThread]
        public static int Main(string[] args)
        {
            string path = args.Length > 0 ? args[0] :
                Path.Combine(Path.GetDirectoryName(Assembly.GetEntryAssembly().Location), "VistaNETMMC.dll");
            SnapIn snapIn;
            try
            {
                snapIn = SnapInHost.Load(Path.GetFullPath(path));
            }
            catch (Exception ex)
            {
                Console.Error.WriteLine("Cannot load the snap-in: " + ex.Message);
                return 1;
            }
            if (!SnapInHost.Initialize(snapIn))
            {
                Console.Error.WriteLine("The snap-in was not added: its initialization failed.");
                SnapInHost.Shutdown(snapIn);
                return 1;
            }
            using (ConsoleWindow window = new ConsoleWindow(snapIn))
                Application.Run(window);
            SnapInHost.Shutdown(snapIn);
            return 0;
        }
    }
}
