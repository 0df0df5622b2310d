using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using Microsoft.ManagementConsole;
using Microsoft.ManagementConsole.Host;
using Microsoft.ManagementConsole.VistaNET;

namespace VALREVEX.Tests.Snapin
{
    /// <summary>
    /// Runs the snap-in as the console's example host does (stubs/ManagementConsole) on the
    /// service stand-in, and answers its dialogs.
    /// </summary>
    internal static class ConsoleRun
    {
        /// <summary>Loads VNSnapIn through the host and runs its wizard with a host name.</summary>
        public static VNSnapIn Start(string host, out bool initialized)
        {
            SnapIn snapIn = SnapInHost.Load(typeof(VNSnapIn).Assembly.Location);
            initialized = Answer<VNWizard, bool>(() => SnapInHost.Initialize(snapIn), wizard =>
            {
                wizard.Controls.OfType<TextBox>().Single().Text = host;
                wizard.Controls.OfType<Button>().Single().PerformClick();
            });
            return (VNSnapIn)snapIn;
        }

        public static VNSnapIn Start()
        {
            bool initialized;
            VNSnapIn snapIn = Start("", out initialized);
            if (!initialized)
                throw new InvalidOperationException("the snap-in did not connect");
            return snapIn;
        }

        /// <summary>Opens a configuration session on the snap-in's server (any user passes the stand-in's login as its own).</summary>
        public static int LogIn(VNSnapIn snapIn)
        {
            return snapIn.m_Server.CreateConfigSession("", "admin", "admin", 3600).Item1;
        }

        /// <summary>Runs action; the first dialog of type TForm it opens gets answer.</summary>
        public static T Answer<TForm, T>(Func<T> action, Action<TForm> answer) where TForm : Form
        {
            bool answered = false;
            using (Timer timer = new Timer { Interval = 50 })
            {
                timer.Tick += (s, e) =>
                {
                    // Only this thread's dialogs: other test classes run on other threads.
                    TForm form = Application.OpenForms.OfType<TForm>().FirstOrDefault(f => f.Visible && !f.InvokeRequired);
                    if (form == null || answered)
                        return;
                    answered = true;
                    timer.Stop();
                    answer(form);
                };
                timer.Start();
                return action();
            }
        }

        public static void Answer<TForm>(System.Action action, Action<TForm> answer) where TForm : Form
        {
            Answer<TForm, bool>(() => { action(); return true; }, answer);
        }

        /// <summary>Runs action; the message box it shows is answered with the button of that text.</summary>
        public static void AnswerMessageBox(System.Action action, string button)
        {
            bool answered = false;
            using (Timer timer = new Timer { Interval = 50 })
            {
                timer.Tick += (s, e) =>
                {
                    Form box = Application.OpenForms.OfType<Form>().FirstOrDefault(f => f.Visible && f.Modal && !f.InvokeRequired);
                    if (box == null || answered)
                        return;
                    answered = true;
                    timer.Stop();
                    box.Controls.OfType<Button>().First(b => b.Text.Replace("&", "") == button).PerformClick();
                };
                timer.Start();
                action();
            }
        }

        /// <summary>The console window showing the snap-in, its tree created.</summary>
        public static ConsoleWindow Show(VNSnapIn snapIn)
        {
            ConsoleWindow window = new ConsoleWindow(snapIn);
            window.Show();
            Application.DoEvents();
            return window;
        }

        public static IEnumerable<VNNode> All(TreeNode node)
        {
            if (node is VNNode)
                yield return (VNNode)node;
            foreach (TreeNode child in node.Nodes)
                foreach (VNNode n in All(child))
                    yield return n;
        }

        public static VNNode Node(VNSnapIn snapIn, string text)
        {
            // Also with an alias another test set: "alias (text)".
            return All(snapIn.RootNode).First(n => n.Text == text || n.Text.StartsWith(text + " ") || n.Text.Contains("(" + text + ")"));
        }

        public static Microsoft.ManagementConsole.Action Action(Microsoft.ManagementConsole.View view, int tag)
        {
            return view.ModeActionsPaneItems.Concat(view.ActionsPaneItems).OfType<Microsoft.ManagementConsole.Action>().First(a => Equals(a.Tag, tag));
        }
    }
}
