/*
 * Runs the registration dialog for the first command-line argument and turns its outcome into the
 * process exit code.
 */
using System;
using System.Security.Principal;
using System.ServiceProcess;
using System.Windows.Forms;
using VALREVEX.Extensions.ServiceCheck;

namespace VistaNetServiceCheck
{
	static class Program
	{
		/// <summary>
		/// The main entry point for the application.
		/// </summary>
		[STAThread]
		static int Main(string[] args)
		{
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);

			CheckProgress res = null;
			
			try
			{
				// With no argument the action is an empty string, so DoAction returns an ERROR
				// without showing the form.
				res = VistaNetServiceCheck.VnsCheckForm.DoAction( args.Length >= 1 ? args[0] : "" );
			}
			catch ( Exception ex ) 
			{
				MessageBox.Show(
					"Unexpected error in service registration: " + ex.Message,
					"VistaNetService registration", 
					MessageBoxButtons.OK, 
					MessageBoxIcon.Warning );
			}

			// Warnings, OK results and a caught exception (res stays null) all exit with 0.
			if ( res != null && res.Res == CheckResult.ERROR ) 
			{
				return 1;
			}

			return 0;

		}
	}
}
