// Stand-in for the VistaNetService Windows service executable (see README): the service manager is
// absent here, so /service and /unregserver write and remove the service's registration entry,
// which VALREVEX.Extensions.ServiceCheck.ServiceRegInfo reads.
using System;
using System.Reflection;
using Microsoft.Win32;

namespace VistaNetService
{
  public static class Program
  {
    const string ServiceKey = @"SYSTEM\CurrentControlSet\Services\VistaNetService";

    public static int Main(string[] args)
    {
      var arg = args.Length > 0 ? args[0].ToLowerInvariant() : "";
      if (arg == "/service")
      {
        using (var key = Registry.LocalMachine.CreateSubKey(ServiceKey))
        {
          key.SetValue("ImagePath", "\"" + Assembly.GetEntryAssembly().Location + "\"");
          key.SetValue("Start", 2);
        }
        return 0;
      }
      if (arg == "/unregserver")
      {
        Registry.LocalMachine.DeleteSubKeyTree(ServiceKey, false);
        return 0;
      }
      Console.Error.WriteLine("usage: VistaNetService /service | /unregserver");
      return 2;
    }
  }
}
