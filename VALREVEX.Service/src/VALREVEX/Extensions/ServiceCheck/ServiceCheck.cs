using System;
using System.Diagnostics;
using System.IO;
using Microsoft.Win32;

namespace VALREVEX.Extensions.ServiceCheck
{
  /// <summary>
  /// Level of a service check step, in rising order of severity.
  /// </summary>
  public enum CheckResult
  {
    OK,
    INFO,
    WARNING,
    ERROR
  }

  /// <summary>
  /// One message of the service check, with its level.
  /// </summary>
  public class CheckProgress
  {
    public CheckProgress(string text, CheckResult res)
    {
      Text = text;
      Res = res;
    }

    public string Text { get; private set; }
    public CheckResult Res { get; private set; }
  }

  /// <summary>
  /// The registration of the VistaNetService Windows service, compared with a service executable.
  /// </summary>
  public class ServiceRegInfo
  {
    public const string ServiceName = "VistaNetService";
    public const string ServiceKey = @"SYSTEM\CurrentControlSet\Services\" + ServiceName;

    public ServiceRegInfo(string exePath)
    {
      using (var key = Registry.LocalMachine.OpenSubKey(ServiceKey))
      {
        if (key == null)
          return;
        var imagePath = (key.GetValue("ImagePath") as string ?? "").Trim();
        // The image path holds the quoted exe followed by the service's own arguments.
        if (imagePath.StartsWith("\""))
          imagePath = imagePath.Substring(1, Math.Max(0, imagePath.IndexOf('"', 1) - 1));
        IsThisPathRegged = string.Equals(Normalize(imagePath), Normalize(exePath), StringComparison.OrdinalIgnoreCase);
        if (!IsThisPathRegged)
          ErrorMessage = new CheckProgress("Service is registered for another executable: " + imagePath, CheckResult.WARNING);
        // Start type 2: started automatically by the service manager.
        IsReggedProperly = IsThisPathRegged && Equals(key.GetValue("Start"), 2);
      }
    }

    static string Normalize(string path)
    {
      return Path.GetFullPath(path.Replace('\\', Path.DirectorySeparatorChar));
    }

    public bool IsReggedProperly { get; private set; }
    public bool IsThisPathRegged { get; private set; }
    public CheckProgress ErrorMessage { get; private set; }
  }

  /// <summary>
  /// Runs the service check program beside the client when the service is not registered properly.
  /// </summary>
  public static class SCRun
  {
    public static void Run(string parentDirectory)
    {
      var serviceExe = Path.Combine(parentDirectory, ServiceRegInfo.ServiceName + ".exe");
      if (new ServiceRegInfo(serviceExe).IsReggedProperly)
        return;
      using (var check = Process.Start(Path.Combine(parentDirectory, "VistaNetServiceCheck.exe"), "reg"))
        check.WaitForExit();
    }
  }
}
