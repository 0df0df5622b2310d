using System;
using System.IO;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Extensions.ServiceCheck;
using Xunit;

namespace VALREVEX.Tests.ServiceCheck
{
    public class ServiceCheckTests
  {
    static readonly string ServiceExe = Path.Combine(ProgramRunner.OutDir, "VistaNetService.exe");

    [Fact]
    public void RegThenUnregChangesTheServiceRegistration()
    {
      bool wasRegged = Registration().IsReggedProperly;
      try
      {
      Assert.Equal(0, ProgramRunner.Run("VistaNetServiceCheck.exe", "reg", 120));
      Assert.True(Registration().IsReggedProperly);

      // A second reg finds the service registered and runs nothing.
      Assert.Equal(0, ProgramRunner.Run("VistaNetServiceCheck.exe", "reg", 120));

      Assert.Equal(0, ProgramRunner.Run("VistaNetServiceCheck.exe", "unreg", 120));
      var info = Registration();
      Assert.False(info.IsThisPathRegged);
      Assert.False(info.IsReggedProperly);
      }
      finally
      {
        // The registration is machine state the client's start (other tests) relies on: put it back.
        if (wasRegged)
          ProgramRunner.Run("VistaNetServiceCheck.exe", "reg", 120);
      }
    }

    /// <summary>
    /// Mono's registry keeps what a process has read, so each look is made in a new application domain.
    /// </summary>
    static (bool IsReggedProperly, bool IsThisPathRegged) Registration()
    {
      var domain = AppDomain.CreateDomain("registration", null, new AppDomainSetup { ApplicationBase = ProgramRunner.OutDir });
      try
      {
        domain.SetData("exe", ServiceExe);
        domain.DoCallBack(() =>
        {
          var info = new ServiceRegInfo((string)AppDomain.CurrentDomain.GetData("exe"));
          AppDomain.CurrentDomain.SetData("regged", info.IsReggedProperly);
          AppDomain.CurrentDomain.SetData("thisPath", info.IsThisPathRegged);
        });
        return ((bool)domain.GetData("regged"), (bool)domain.GetData("thisPath"));
      }
      finally
      {
        AppDomain.Unload(domain);
      }
    }

    [Fact]
    public void AnArgumentOtherThanRegOrUnregEndsWithExitCodeOne()
    {
      // The match is case-sensitive: "REG" is refused like any other word, before a window opens.
      Assert.Equal(1, ProgramRunner.Run("VistaNetServiceCheck.exe", "REG", 30));
    }

    [Fact]
    public void RegWithoutTheServiceExecutableShowsTheErrorAndExitsWithOne()
    {
      // The check program runs from a folder that holds no VistaNetService.exe.
      var folder = Path.Combine(Path.GetTempPath(), "vnscheck-" + Guid.NewGuid().ToString("N"));
      Directory.CreateDirectory(folder);
      var exe = Path.Combine(folder, "VistaNetServiceCheck.exe");
      File.Copy(Path.Combine(ProgramRunner.OutDir, "VistaNetServiceCheck.exe"), exe);
      var domain = AppDomain.CreateDomain("vnscheck", null, new AppDomainSetup { ApplicationBase = ProgramRunner.OutDir });
      try
      {
        domain.DoCallBack(ClickOkWhenShown);
        Assert.Equal(1, domain.ExecuteAssembly(exe, new[] { "reg" }));
        Assert.Contains("Could not find VistaNetService.exe", (string)domain.GetData("shown"));
      }
      finally
      {
        AppDomain.Unload(domain);
        Directory.Delete(folder, true);
      }
    }

    /// <summary>
    /// Plays the person at the screen: once the check window offers its OK button, reads the text and clicks it.
    /// </summary>
    static void ClickOkWhenShown()
    {
      new Thread(() =>
      {
        for (int i = 0; i < 600; i++)
        {
          Thread.Sleep(100);
          var form = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.GetType().Name == "VnsCheckForm");
          var button = form?.Controls.OfType<Button>().FirstOrDefault(b => b.Visible);
          if (button == null)
            continue;
          form.Invoke(new Action(() =>
          {
            AppDomain.CurrentDomain.SetData("shown", form.Controls.OfType<TextBox>().First().Text);
            button.PerformClick();
          }));
          return;
        }
      }) { IsBackground = true }.Start();
    }
  }
}
