using System;
using System.Diagnostics;
using System.IO;

namespace VALREVEX.Tests
{
  /// <summary>
  /// Starts one of the suite's programs from the build folder under Mono, as the README's start commands do.
  /// </summary>
  public static class ProgramRunner
  {
    public static readonly string OutDir = Path.GetDirectoryName(typeof(ProgramRunner).Assembly.Location);
    public static readonly string RepoDir = Path.GetDirectoryName(OutDir);

    public static int Run(string exe, string args, int timeoutSeconds)
    {
      var info = new ProcessStartInfo("mono", string.Format("\"{0}\" {1}", Path.Combine(OutDir, exe), args))
      {
        UseShellExecute = false
      };
      info.EnvironmentVariables["MONO_IOMAP"] = "all";
      info.EnvironmentVariables["PATH"] = Path.Combine(RepoDir, "stubs", "cmd") + Path.PathSeparator + Environment.GetEnvironmentVariable("PATH");
      using (var process = Process.Start(info))
      {
        if (!process.WaitForExit(timeoutSeconds * 1000))
        {
          process.Kill();
          throw new TimeoutException(exe + " " + args + " did not end in " + timeoutSeconds + " s");
        }
        return process.ExitCode;
      }
    }
  }
}
