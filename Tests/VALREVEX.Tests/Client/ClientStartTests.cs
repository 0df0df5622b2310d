using System;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Security.Cryptography;
using System.Security.Cryptography.Xml;
using System.Threading;
using System.Windows.Forms;
using System.Xml;
using Xunit;

namespace VALREVEX.Tests.Client
{
  [CollectionDefinition("ClientLicence", DisableParallelization = true)]
  public class ClientLicenceCollection { }

  /// <summary>
  /// The start of the client (CEntry.Main, as the exe runs it) up to the licence check, which stops it here.
  /// </summary>
  [Collection("ClientLicence")]
  public class ClientStartTests : IDisposable
  {
    [DllImport("libc", SetLastError = true)]
    static extern int seteuid(uint euid);

    readonly string m_Licence = Static.GetLicensePath();
    readonly string m_Saved;
    readonly string m_Path = Environment.GetEnvironmentVariable("PATH");

    public ClientStartTests()
    {
      // As the README starts the client: the service check it runs registers the service through stubs/cmd.
      Environment.SetEnvironmentVariable("PATH", Path.Combine(ProgramRunner.RepoDir, "stubs", "cmd") + Path.PathSeparator + m_Path);
      // Any licence already installed is put aside for the test.
      if (File.Exists(m_Licence))
      {
        m_Saved = m_Licence + ".test-saved";
        File.Copy(m_Licence, m_Saved, true);
        File.Delete(m_Licence);
      }
    }

    public void Dispose()
    {
      Environment.SetEnvironmentVariable("PATH", m_Path);
      if (File.Exists(m_Licence)) File.Delete(m_Licence);
      if (m_Saved != null) File.Move(m_Saved, m_Licence);
    }

    static int RunMain(params string[] args)
    {
      var main = typeof(CEntry).GetMethod("Main", BindingFlags.NonPublic | BindingFlags.Static);
      return (int)main.Invoke(null, new object[] { args });
    }

    /// <summary>
    /// Runs the test on a new UI thread: under Mono, a MainForm that another test closes on a thread without
    /// a message loop posts WM_QUIT to the runner's thread, which ends the modal loops of dialogs shown there.
    /// </summary>
    static void OnOwnThread(Action body)
    {
      OptionsUi.OnUiThread(body);
    }

    static string Temp(string text)
    {
      string file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + ".lic");
      File.WriteAllText(file, text);
      return file;
    }

    [Fact]
    public void LicenseOptionCopiesTheFileForAnAdministratorAndFailsWithExitOneForOthers()
    {
      // On a thread of its own: see OnOwnThread.
      OnOwnThread(() =>
      {
        string file = Temp("<Licence />");
        try
        {
          // The test runs as root, which Mono counts as administrator.
          Assert.True(Static.IsAdministrator());
          Assert.Equal(0, RunMain("--license", file));
          Assert.Equal("<Licence />", File.ReadAllText(m_Licence));
          File.Delete(m_Licence);

          using (var driver = new FormDriver().OnMessageBox())
          {
            using (var form = new Form()) { var handle = form.Handle; }  // the display is opened as root
            int code;
            Assert.Equal(0, seteuid(65534));  // nobody
            try
            {
              code = RunMain("--license", file);
            }
            finally
            {
              seteuid(0);
            }
            Assert.Equal(1, code);
            Assert.Equal(new[] { "Failed to get administrative acccess." }, driver.Seen);
          }
          Assert.False(File.Exists(m_Licence));
        }
        finally
        {
          File.Delete(file);
        }
      });
    }

    [Fact]
    public void AnUnknownOptionShowsTheOptionsAndEndsWithExitOne()
    {
      // On a thread of its own: see OnOwnThread.
      OnOwnThread(() =>
      {
        using (var driver = new FormDriver().OnMessageBox())
        {
          Assert.Equal(1, RunMain("--bogus", "x"));
          Assert.Single(driver.Seen);
          Assert.StartsWith("Invalid or unknown command line option.", driver.Seen[0]);
          Assert.EndsWith("--bogus x", driver.Seen[0]);
        }
      });
    }

    [Fact]
    public void PlainStartAsksForTheLicenceAndCancelEndsWithExitZero()
    {
      // On a thread of its own: see OnOwnThread.
      OnOwnThread(() =>
      {
        string prompt = null;
        using (var driver = new FormDriver()
          .On<LocalSync>(f => { prompt = FormDriver.Find<Label>(f, "PromptLabel").Text; f.DialogResult = DialogResult.Cancel; })
          .OnMessageBox())
        {
          Assert.Equal(0, RunMain());
          Assert.Equal("Licence file not found. Please select your valid licence file (*.lic)", prompt);
          Assert.Equal(new[] { "VistaNET Licence", new System.Resources.ResourceManager("VALREVEX.H7EngStrings", typeof(CH7Engine).Assembly).GetString("MsgSyncWithMaster") }, driver.Seen);
        }
        Assert.False(File.Exists(m_Licence));
      });
    }

    /// <summary>A licence signed with any key but the program's is refused and not installed.</summary>
    [Fact]
    public void ALicenceSignedWithAnotherKeyIsRefused()
    {
      // On a thread of its own: see OnOwnThread.
      OnOwnThread(() =>
      {
        var doc = new XmlDocument { PreserveWhitespace = true };
        doc.LoadXml("<Licence><Customer>Test</Customer><LicenseExpiryDate>" + DateTime.Now.AddYears(1).ToString() + "</LicenseExpiryDate></Licence>");
        using (var key = new RSACryptoServiceProvider(2048))
        {
          var signed = new SignedXml(doc) { SigningKey = key };
          var reference = new Reference("");
          reference.AddTransform(new XmlDsigEnvelopedSignatureTransform());
          signed.AddReference(reference);
          signed.ComputeSignature();
          doc.DocumentElement.AppendChild(doc.ImportNode(signed.GetXml(), true));
        }
        string file = Temp(doc.OuterXml);
        var prompts = new System.Collections.Generic.List<string>();
        try
        {
          using (var driver = new FormDriver()
            .On<LocalSync>(f =>
            {
              prompts.Add(FormDriver.Find<Label>(f, "PromptLabel").Text);
              if (prompts.Count == 1) { f.Filename = file; f.DialogResult = DialogResult.OK; }
              else f.DialogResult = DialogResult.Cancel;
            })
            .OnMessageBox())
          {
            Assert.False(CH7Engine.CheckLicense());
          }
          Assert.Equal(2, prompts.Count);
          Assert.Equal("That file is corrupt or not a valid licence. Please select another licence or close this window to exit.", prompts[1]);
          Assert.False(File.Exists(m_Licence));
        }
        finally
        {
          File.Delete(file);
        }
      });
    }
  }

  /// <summary>
  /// The exe started as the README says: the service check runs and the start stops at the licence prompt.
  /// </summary>
  [Collection("ServiceRegistration")]
  public class ClientProcessTests
  {
    [DllImport("libX11.so.6")] static extern IntPtr XOpenDisplay(string name);
    [DllImport("libX11.so.6")] static extern int XCloseDisplay(IntPtr display);
    [DllImport("libX11.so.6")] static extern IntPtr XDefaultRootWindow(IntPtr display);
    [DllImport("libX11.so.6")] static extern int XQueryTree(IntPtr display, IntPtr window, out IntPtr root, out IntPtr parent, out IntPtr children, out uint count);
    [DllImport("libX11.so.6")] static extern int XFetchName(IntPtr display, IntPtr window, out IntPtr name);
    [DllImport("libX11.so.6")] static extern int XFree(IntPtr data);

    /// <summary>Whether a window with that title is on the display (the other process's windows).</summary>
    static bool WindowShown(string title)
    {
      IntPtr display = XOpenDisplay(null);
      if (display == IntPtr.Zero) return false;
      try
      {
        return Find(display, XDefaultRootWindow(display), title);
      }
      finally
      {
        XCloseDisplay(display);
      }
    }

    static bool Find(IntPtr display, IntPtr window, string title)
    {
      IntPtr name;
      if (XFetchName(display, window, out name) != 0 && name != IntPtr.Zero)
      {
        string text = Marshal.PtrToStringAnsi(name);
        XFree(name);
        if (text == title) return true;
      }
      IntPtr root, parent, children;
      uint count;
      if (XQueryTree(display, window, out root, out parent, out children, out count) == 0) return false;
      try
      {
        for (int i = 0; i < count; i++)
          if (Find(display, Marshal.ReadIntPtr(children, i * IntPtr.Size), title)) return true;
      }
      finally
      {
        if (children != IntPtr.Zero) XFree(children);
      }
      return false;
    }

    [Theory]
    [InlineData("")]
    [InlineData("--select-unit R1N1-L")]
    public void TheStartRunsTheServiceCheckAndStopsAtTheLicencePrompt(string args)
    {
      Assert.False(File.Exists(Static.GetLicensePath()), "a licence is installed");
      var info = new ProcessStartInfo("mono", string.Format("\"{0}\" {1}", Path.Combine(ProgramRunner.OutDir, "VALREVEX.exe"), args)) { UseShellExecute = false };
      info.EnvironmentVariables["MONO_IOMAP"] = "all";
      info.EnvironmentVariables["PATH"] = Path.Combine(ProgramRunner.RepoDir, "stubs", "cmd") + Path.PathSeparator + Environment.GetEnvironmentVariable("PATH");
      using (var process = Process.Start(info))
      {
        try
        {
          bool shown = false;
          for (int i = 0; i < 600 && !shown && !process.HasExited; i++)
          {
            Thread.Sleep(100);
            shown = WindowShown("VistaNET Licence");
          }
          Assert.True(shown, "the licence prompt did not show");
          Assert.True(new global::VALREVEX.Extensions.ServiceCheck.ServiceRegInfo(Path.Combine(ProgramRunner.OutDir, "VistaNetService.exe")).IsReggedProperly);
        }
        finally
        {
          if (!process.HasExited) process.Kill();
        }
      }
    }
  }
}
