using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;

namespace VALREVEX.Tests.Client
{
  /// <summary>
  /// Runs the client's code on the test thread and answers the windows it opens (modal loops pump
  /// the timer): each handler gets every newly visible form once and returns true when it took it.
  /// </summary>
  public sealed class FormDriver : IDisposable
  {
    readonly System.Windows.Forms.Timer m_Timer = new System.Windows.Forms.Timer { Interval = 100 };
    readonly HashSet<Form> m_Done = new HashSet<Form>();
    readonly List<Func<Form, bool>> m_Handlers = new List<Func<Form, bool>>();

    /// <summary>Message box texts and other forms' titles, in the order they were answered.</summary>
    public readonly List<string> Seen = new List<string>();

    public FormDriver()
    {
      m_Timer.Tick += (s, e) =>
      {
        foreach (Form form in Application.OpenForms.Cast<Form>().ToArray())
        {
          if (!form.Visible || m_Done.Contains(form)) continue;
          foreach (var handler in m_Handlers)
            if (handler(form)) { m_Done.Add(form); break; }
        }
      };
      m_Timer.Start();
    }

    /// <summary>Answers forms of type T with the action (the form is recorded by its title).</summary>
    public FormDriver On<T>(Action<T> answer) where T : Form
    {
      m_Handlers.Add(f =>
      {
        var t = f as T;
        if (t == null) return false;
        Seen.Add(t.Text);
        answer(t);
        return true;
      });
      return this;
    }

    /// <summary>Answers message boxes with the result (the text is recorded).</summary>
    public FormDriver OnMessageBox(DialogResult result = DialogResult.OK)
    {
      m_Handlers.Add(f =>
      {
        if (!IsMessageBox(f)) return false;
        Seen.Add(MessageText(f));
        f.DialogResult = result;
        return true;
      });
      return this;
    }

    public static bool IsMessageBox(Form f)
    {
      return f.GetType().FullName == "System.Windows.Forms.MessageBox+MessageBoxForm";
    }

    public static string MessageText(Form f)
    {
      var field = f.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
      return field != null ? (string)field.GetValue(f) : f.Text;
    }

    public static T Find<T>(Control parent, string name) where T : Control
    {
      return (T)parent.Controls.Find(name, true).Single();
    }

    public static object Field(object target, string name)
    {
      return target.GetType().GetField(name, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public | BindingFlags.Static).GetValue(target);
    }

    /// <summary>Pumps messages until the condition holds; false after the timeout.</summary>
    public static bool Pump(Func<bool> until, int timeoutMs = 20000)
    {
      var end = DateTime.Now.AddMilliseconds(timeoutMs);
      while (DateTime.Now < end)
      {
        Application.DoEvents();
        if (until()) return true;
        Thread.Sleep(20);
      }
      return until();
    }

    public void Dispose()
    {
      m_Timer.Stop();
      m_Timer.Dispose();
    }
  }

  /// <summary>
  /// The client behind the licence check, as CEntry builds it after CheckLicense: the log, COM.Server
  /// on the service stand-in and the engine (which opens MainForm).
  /// </summary>
  public sealed class ClientBehindLicence : IDisposable
  {
    public readonly TextLogProvider Log;
    public readonly IServer Server;
    public readonly CH7Engine Engine;

    public ClientBehindLicence()
    {
      Log = new TextLogProvider(null);
      Server = new global::VALREVEX.Service.Data.COM.Server(Log);
      Engine = new CH7Engine(Server, () => new global::VALREVEX.Service.Data.COM.Monitor());
      Xunit.Assert.True(FormDriver.Pump(() => Tree.Nodes.Count > 0), "the network tree was not filled");
    }

    /// <summary>
    /// Runs the test on a thread of its own, as the client's main thread (the engine names it
    /// "Main", which a thread allows once).
    /// </summary>
    public static void Run(Action<ClientBehindLicence> test)
    {
      Exception error = null;
      var thread = new Thread(() =>
      {
        try
        {
          using (var client = new ClientBehindLicence())
            test(client);
        }
        catch (Exception e)
        {
          error = e;
        }
      });
      thread.SetApartmentState(ApartmentState.STA);
      thread.Start();
      thread.Join();
      if (error != null)
        throw new TargetInvocationException(error.Message, error);
    }

    public MainForm Main { get { return (MainForm)Engine.ClientForm; } }

    public TreeView Tree { get { return Main.Tree; } }

    public IEnumerable<TreeNode> AllTreeNodes()
    {
      var stack = new Stack<TreeNode>(Tree.Nodes.Cast<TreeNode>());
      while (stack.Count > 0)
      {
        var node = stack.Pop();
        yield return node;
        foreach (TreeNode child in node.Nodes) stack.Push(child);
      }
    }

    public TreeNode TreeNodeOf(string name)
    {
      return AllTreeNodes().FirstOrDefault(n => ((IPhysicalEntity)n.Tag).Name == name);
    }

    /// <summary>Opens a configuration session on the stand-in (as the login dialog would).</summary>
    public int Login(string user = "admin", string password = "admin")
    {
      return Server.CreateConfigSession(Environment.MachineName, user, password, 3600).Item1;
    }

    public void Dispose()
    {
      try
      {
        if (Server.SessionID != 0) Server.KillConfigSession();
      }
      catch { }
      Engine.Dispose();
      // MainForm ends the message loop when it closes (Application.Exit): drain it here.
      Application.DoEvents();
      Log.Dispose();
    }
  }
}
