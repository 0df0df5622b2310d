/*
 * Entry point that handles command-line options, builds a COM server binding and monitor factory,
 * runs a service check and a license check, then runs the message loop inside nested log, server
 * and engine scopes. The "--license" option copies a license and exits, and "--select-unit"
 * forwards its event to a running instance if one exists. Any exception that escapes is shown in a
 * message box and the process returns 1. COM exceptions get a message chosen by error code, with
 * details appended.
 */
using System;
using System.Runtime.InteropServices;
using System.IO;
using VALREVEX.Extensions;
using System.Diagnostics;
using System.Configuration;
using System.Windows.Forms;
using System.Reflection;
using VALREVEX.Service.Data;
using System.Linq;
using VALREVEX.Service.Data.COM;

namespace VALREVEX
{
  public class CEntry
  {
    [STAThread]
    static int Main(string[] args)
    {
      try
	  {
	    // Stays null unless "--select-unit" is given and no prior instance exists, in which case
	    // this process delivers the event to its own client form.
	    string customEvent = null;
	    if (args.Length > 0)
	    {
	      // Only the first two arguments are examined. Any other first argument throws, and the
	      // general catch shows the message and returns 1.
	      if (args.Length >= 2 && args[0] == "--license")
	      {
	        if (!Static.IsAdministrator())
	          throw new Exception("Failed to get administrative acccess.");
	        // Returns 0 without creating the server or starting the UI.
	        Static.CopyLicense(args[1]);
	        return 0;  // Done...
	      }
          else if (args.Length >= 2 && args[0] == "--select-unit")
	      {
	        customEvent = string.Format("select-unit:{0}", args[1]);

	        // When earlier instances run, the event goes only to the first one returned and this
	        // process exits with 0.
	        var priorProcesses = Static.GetPriorInstances();
	        if (priorProcesses.Length > 0)
	        {
	          Static.SendCopyData(priorProcesses[0], customEvent);
	          return 0;  // Done...
	        }
	      }
	      else
	        throw new Exception(
	          string.Format(
	            "Invalid or unknown command line option.\r\n\r\n" +
	            "Command Line Options:\r\n" +
	            "{0}",
	            string.Join(" ", args)));
	    }

	    // A missing "Service" setting means "COM". Any other value enables visual styles but then
	    // throws below, so only COM mode starts.
	    var serviceType = ConfigurationManager.AppSettings["Service"] ?? "COM";
	    if (serviceType != "COM")
	        Application.EnableVisualStyles();

	    // Factories defer creation so the server is built only once the log exists, and the engine
	    // creates monitors itself.
	    Func<ILogProvider, IServer> serverProvider;
	    Func<IMonitor> monitorFactory;
	    if (serviceType == "COM")
	    {
		serverProvider = (log) =>
		    new Service.Data.COM.Server(log);
		monitorFactory = () =>
		    new Service.Data.COM.Monitor();
	    }
	    else
                throw new Exception("Unsupported or invalid service communication mode");

	    // Any failure of the service check is swallowed so startup continues.
	    try
	    {
		var parentDirectory = Path.GetDirectoryName(Assembly.GetEntryAssembly().Location);
		global::VALREVEX.Extensions.ServiceCheck.SCRun.Run(parentDirectory);
	    }
	    catch (Exception)
	    {
	    }

	    // A failed license check exits with 0, not an error code.
	    if (!CH7Engine.CheckLicense())
	      return 0;

	    var logFilePath = ConfigurationManager.AppSettings["LogFile"];

	    // Declare object to manage logging in his context, using specified log file.
	    using (var log = new TextLogProvider(logFilePath))
	    {
		// Execute runtime body.
		try
		{
		    // Create object to manage a binding with the external service.
		    using (var server = serverProvider(log))
		    {
		        using (var engine = new CH7Engine(server, monitorFactory)) // Construct application context
		        {
		            // If the engine has no client form, the event is dropped.
		            if (customEvent != null && engine.ClientForm != null)
		              engine.ClientForm.UserMessage(customEvent);

		            //check if it supports 24/7PC:
		            if (!CH7Engine.CheckAndSet247PC(server))
		              return 0; //exit if we don't have 24 /7 PC support

		            // Blocks until the loop exits; the using blocks then dispose engine, server
		            // and log in reverse order.
		            Application.Run(); // Begin application loop
		        }
		    }
		}
		// Note: Do NOT allow non-fatal exceptions to continue without catching them in which case
		//       the application will hang waiting for the exit-loop.
		catch (Exception error)
		{
		    log.LogError(error);
		    // Rethrowing after logging lets the outer catches show the error and return 1.
		    throw;
		}
	    }
	}
	catch (COMException exception)
	  {
	    // ErrorCode is a signed int, so codes with the high bit set are negative and only match
	    // the unsigned literals after this cast.
	    var reason = (uint)exception.ErrorCode;
	    var message =
	      reason == 0x80080005u
	        ? "VistaNetService did not execute properly. Please try the following:\n\n" +
	          "1. Ensure VistaNetService.exe is stopped, and run VistaNET again.\n" +
	          "2. Reboot your computer, and try again\n" +
	          "3. Completely uninstall VistaNET, reboot your computer, and re-install VistaNET\n\n" +
	          "If none of the above solutions work, please contact technical support."
            : reason == 0x80040154u
              ? "The VistaNET Service could not start. This usually indicates an incorrect or damaged installation. Please uninstall and then re-install VistaNET. If the problem is not fixed, please contact technical support."
	        : "An error occurred in VistaNetService. Please try the following:\n\n" +
	          "1. Ensure VistaNetService.exe is stopped, and run VistaNET again.\n" +
	          "2. Reboot your computer, and try again\n" +
	          "3. Completely uninstall VistaNET, reboot your computer, and re-install VistaNET\n\n" +
	          "If none of the above solutions work, please contact technical support.";
	    // "X8" prints the code as eight uppercase hex digits, e.g. an ErrorCode of -1 prints
	    // FFFFFFFF.
	    message +=
	      "\n\nError details:\n\n" +
	      "HRESULT: 0x" + exception.ErrorCode.ToString("X8") + "\n" +
	      "Message: " + exception.Message;
	    MessageBox.Show(message);
	    return 1;
	  }
	  catch (Exception ex)
	  {
	    // Uses the process name as the message box title.
	    MessageBox.Show(ex.Message, Process.GetCurrentProcess().ProcessName);
	    return 1;
	  }

      // Reached after the message loop ends normally.
      return 0;
    }
  }
}
