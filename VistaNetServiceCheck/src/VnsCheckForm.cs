/*
 * Shows a small always-on-top dialog that registers or unregisters the VistaNetService Windows
 * service by running VistaNetService.exe from the entry assembly's directory. DoAction checks the
 * action and shows the form modally. Its Shown handler starts an icon-animating timer and a
 * BackgroundWorker, which checks admin rights, stops the running service, runs the executable and
 * polls ServiceRegInfo until the state matches. Progress and the final CheckProgress reach the UI
 * thread, which stores the result in Result. Success closes the form after a short wait, while
 * errors and warnings show an OK button.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using System.Linq;
using VALREVEX.Extensions.ServiceCheck;
using System.Security.Principal;
using System.ServiceProcess;


namespace VistaNetServiceCheck
{
	public class VnsCheckForm : Form
	{

		/// <summary>
		/// ShowError and ShowWarning clear this, so the completion handler shows the OK button
		/// instead of closing; it is set again after the post-success wait.
		/// </summary>
		bool close_on_finish = true;

		/// <summary>
		/// Any action other than reg or unreg returns ERROR without showing the form. Otherwise it
		/// returns what the worker stored in Result, or a WARNING if nothing was stored. Exceptions
		/// become a WARNING that is also shown in a message box.
		/// </summary>
		public static CheckProgress DoAction(string action) 
		{
			try 
			{
				if (action != argReg && action != argUnreg)
					return new CheckProgress("Invalid argument", CheckResult.ERROR );

				VnsCheckForm f = new VnsCheckForm(action);
				f.StartPosition = FormStartPosition.CenterScreen;
				f.ShowDialog();
				
				if ( f.Result != null )
					return f.Result;

				return new CheckProgress("Unknown result", CheckResult.WARNING );
			}
			catch (Exception ex) 
			{
				var res = new CheckProgress( 
					"Error in service registration: " + Environment.NewLine + Environment.NewLine +
					ex.Message, CheckResult.WARNING );

				MessageBox.Show( res.Text );

				return res;
			}
		}


		const string argReg = "reg";
		const string argUnreg = "unreg";
		/// <summary>
		/// DoAction rejects argWait; it is only passed to the worker after a successful run.
		/// </summary>
		const string argWait = "wait";

		/// <summary>
		/// Indexes into imageList1: frames 0 to 2 animate, then come the error, warning and OK
		/// icons.
		/// </summary>
		const int icon0 = 0;
		const int icon1 = 1;
		const int icon2 = 2;
		const int iconError = 3;
		const int iconWarning = 4;
		const int iconOK = 5;

		string m_action;

		private PictureBox pictureBox1;
		private ImageList imageList1;
		private System.Windows.Forms.Timer timer1;
		private BackgroundWorker bgwCheck;
		private Button buttonClose;
		private TextBox textBox1;
		private IContainer components = null;


		/// <summary>
		/// Matches the service name case-insensitively among all installed services; returns null
		/// if the service is absent or the enumeration throws.
		/// </summary>
		private ServiceController GetVnsController() 
		{
			ServiceController ctrl;

			try 
			{
				ctrl = ServiceController.GetServices()
					.FirstOrDefault( ss => ss.ServiceName.ToLowerInvariant() == "VistaNetService".ToLowerInvariant() );
			}
			catch 
			{
				ctrl = null;
			}

			return ctrl;
		}



		private VnsCheckForm( string action ) 
		{
			InitializeComponent();
			
			m_action = action;

			// The button stays hidden until the work ends with an error or warning, since the form
			// has no control box.
			buttonClose.Enabled = buttonClose.Visible = false;
		}

		public CheckProgress Result = null;

		/// <summary>
		/// Starting the worker here means the form is visible before the work begins; a startup
		/// exception leaves a WARNING result and the OK button.
		/// </summary>
		private void VnsCheckForm_Shown(object sender, EventArgs e)
		{
			try
			{
				timer1.Interval = 750;
				timer1.Enabled = true;

				DrawIcon();

				bgwCheck.RunWorkerAsync( m_action );

				this.Activate();

			}
			catch (Exception ex)
			{
				ShowWarning( ex.Message );
				buttonClose.Enabled = buttonClose.Visible = true;

				Result = new CheckProgress("Error: " + ex.Message, CheckResult.WARNING);
			}		
		}

		/// <summary>
		/// ShowError and ShowWarning stop the animation and keep the form open, setting their icon
		/// only after an image-count check.
		/// </summary>
		private void ShowError( string Msg ) 
		{
			close_on_finish = false;
			timer1.Enabled = false;

			if ( imageList1.Images.Count >= 3 )
				pictureBox1.Image = imageList1.Images[iconError];

			AppendText( Msg );

			Activate();
		}

		private void ShowWarning( string Msg ) 
		{
			close_on_finish = false;
			timer1.Enabled = false;

			if (imageList1.Images.Count >= 4)
				pictureBox1.Image = imageList1.Images[iconWarning];

			AppendText( Msg );

			Activate();
		}

		/// <summary>
		/// Leaves close_on_finish unchanged, so the form may still close by itself.
		/// </summary>
		private void ShowSuccess( string Msg ) 
		{
			timer1.Enabled = false;

			if (imageList1.Images.Count >= 5)
				pictureBox1.Image = imageList1.Images[iconOK];

			AppendText( Msg );

			Activate();
		}

		private void AppendText( string Msg ) 
		{
			textBox1.AppendText( (Msg ?? "") + Environment.NewLine );
		}

		private int ticks = 0;

		/// <summary>
		/// Cycles frames 0, 1, 2, 2 by tick count, so frame 2 lasts two ticks; for example ticks=5
		/// gives 5 % 4 = 1, showing icon1.
		/// </summary>
		private void DrawIcon() 
		{
			try
			{
				if (imageList1.Images.Count >= 3)
				{
					var iticks = new int[] { icon0, icon1, icon2, icon2 };
					pictureBox1.Image = imageList1.Images[iticks[ticks % iticks.Length]];
				}
				else if ( imageList1.Images.Count > 0 )
					pictureBox1.Image = imageList1.Images[ 0 ];
			}
			catch { }
		}
		
		private void timer1_Tick(object sender, EventArgs e)
		{
			try
			{
				DrawIcon();
				ticks++;
			}
			catch { }
		}

		private void buttonClose_Click(object sender, EventArgs e)
		{
			Close();
		}

		/// <summary>
		/// Adapted from http://stackoverflow.com/questions/13206651/how-to-execute-cmd-commands-via-c-sharp
		/// </summary>
		/// <param name="exePath"></param>
		/// <param name="args"></param>
		/// <returns></returns>
		private int RunAndWait( string exePath, string args )
		{			
			// Runs the executable through cmd /C with its path quoted, then waits up to 20
			// seconds.
			var extProc = new ProcessStartInfo( "cmd", string.Format("/C \"{0}\" {1}", exePath, args ) );

			var exe = Process.Start( extProc );

			// timeout after this duration
			exe.WaitForExit(20 * 1000); 

			return 
				exe.ExitCode;
		}


		/// <summary>
		/// Runs on the worker thread, so UI text goes only through ReportProgress. It ends by
		/// setting e.Result to a CheckProgress, or to the wait string for the post-success pause.
		/// </summary>
		private void bgwCheck_DoWork(object sender, DoWorkEventArgs e)
		{
			try 
			{
				var is_admin = new WindowsPrincipal( WindowsIdentity.GetCurrent() ).IsInRole( WindowsBuiltInRole.Administrator );

				var arg = e.Argument.ToString();

				var is_reg = arg == argReg;
				var is_unreg = arg == argUnreg;
				var is_wait = arg == argWait;

				// The wait run only sleeps 1.5 seconds so the success message stays visible before
				// the form closes.
				if ( is_wait )
				{
					Thread.Sleep(1500);
					e.Result = argWait;
					return;
				}

				// Admin rights are checked before anything touches the service.
				if ( !is_reg && !is_unreg )
					{ e.Result = new CheckProgress("Unknown argument", CheckResult.WARNING ); return; }

				else if ( !is_admin )
					{ e.Result = new CheckProgress("Error: could not obtain administrative access.", CheckResult.ERROR ); return; }

				if ( is_reg ) bgwCheck.ReportProgress(0, new CheckProgress( "Ensuring service is registered...", CheckResult.INFO) );
				if ( is_unreg ) bgwCheck.ReportProgress(0, new CheckProgress( "Unregistering service...", CheckResult.INFO ) );


				var dir = Path.GetDirectoryName( Assembly.GetEntryAssembly().Location );
				var exeFilePath = Path.GetFullPath( dir + @"\VistaNetService.exe" );

				var exists_exeFilePath = File.Exists( exeFilePath );

				if ( !exists_exeFilePath )
					{ e.Result = new CheckProgress("Error: Could not find VistaNetService.exe", CheckResult.ERROR ); return; }


				ServiceRegInfo reg = null;

				try 
				{
					reg = new ServiceRegInfo( exeFilePath );
				} 
				catch { reg = null; }

				if (reg == null)
					{ e.Result = new CheckProgress("Error accessing windows services", CheckResult.ERROR); return; }

				else if (reg.ErrorMessage != null && reg.ErrorMessage.Res == CheckResult.ERROR)
					{ e.Result = reg.ErrorMessage; return; }
				

				var ctrl = GetVnsController();

				// The service is stopped before its registration changes. There are up to 8
				// attempts 5 seconds apart, about 40 seconds, and Stop is called only when no stop
				// is already pending. The controller is refreshed after each wait.
				if (ctrl != null && ctrl.Status != ServiceControllerStatus.Stopped) 
				{
					bgwCheck.ReportProgress(0, new CheckProgress( "Stopping service...", CheckResult.INFO) );

					for (int i = 0; i < 8; i++)
					{
						try 
						{
							if (ctrl.Status == ServiceControllerStatus.Stopped)
								break;

							if (ctrl.Status != ServiceControllerStatus.StopPending)
								ctrl.Stop();
						}
						catch { }

						Thread.Sleep(5000);

						ctrl = GetVnsController();
					}

					if ( ctrl.Status != ServiceControllerStatus.Stopped ) 
					{
						e.Result = new CheckProgress( "Unable to stop VistaNetService. Please stop it manually and try again.", CheckResult.ERROR );
						return;
					}

					bgwCheck.ReportProgress(0, new CheckProgress("Service stopped.", CheckResult.INFO));
				}

				// runWith stays null when the registration already matches the request, leaving
				// the OK result set above.
				string runWith = null;

				if (is_reg)
				{
					if (reg.IsReggedProperly)
					{
						// do nothing
						e.Result = new CheckProgress("Service is registered correctly.", CheckResult.OK);
					}
					else
					{
						bgwCheck.ReportProgress(0, new CheckProgress("Doing service registration...", CheckResult.INFO));

						runWith = @"/service";
					}
				}
				else if (is_unreg)
				{
					if (reg.IsThisPathRegged)
					{
						bgwCheck.ReportProgress(0, new CheckProgress("Doing service unregistration...", CheckResult.INFO));

						runWith = @"/unregserver";
					}
					else
					{
						// do nothing
						e.Result = new CheckProgress("Service is unregistered.", CheckResult.OK);
					}
				}


				if (runWith != null)
				{
					var success = false;

					ServiceRegInfo reg2 = null;
					int retval = 0;

					// Up to four runs, and a nonzero exit code aborts with ERROR. An exception
					// from the run is swallowed. The wait before rereading the registration grows
					// as 5, 10, 15 and 20 seconds.
					for (int retries = 0; retries < 4; retries++)
					{
						try
						{
							retval = RunAndWait(exeFilePath, runWith);

							if (retval != 0)
							{
								try
								{
									e.Result = new CheckProgress(
										string.Format("Error: could not run service {0}registration (code {1})", (is_unreg) ? "un" : "", retval), CheckResult.ERROR);
								}
								catch { }

								// error - abort

								return;
							}

						}
						catch (Exception ex) { }

						Thread.Sleep((retries + 1) * 5 * 1000);

						reg2 = new ServiceRegInfo(exeFilePath);

						// Success means registered properly for reg, or this path no longer
						// registered for unreg.
						if (is_reg && reg2.IsReggedProperly || is_unreg && !reg2.IsThisPathRegged )
						{
							e.Result = new CheckProgress("Success", CheckResult.OK);
							success = true;
							break;
						}
					}

					// All attempts ran without the registration reaching the requested state.
					if (!success)
					{
						e.Result = new CheckProgress("Warning: service may not have " + ((is_unreg) ? "un" : "") + "registered correctly.", CheckResult.WARNING);
					}

				}
			}
			catch ( Exception ex ) 
			{
				// Any unexpected exception becomes a WARNING result rather than an ERROR.
				e.Result = new CheckProgress("Warning: " + ex.Message, CheckResult.WARNING );
			}

		}

		/// <summary>
		/// Runs on the UI thread; INFO messages only append text, while ERROR or WARNING messages
		/// also stop the animation and keep the form open.
		/// </summary>
		private void bgwCheck_ProgressChanged(object sender, ProgressChangedEventArgs e)
		{
			try
			{
				var st = e.UserState;
				var cp = e.UserState as CheckProgress;

				if (cp != null)
				{
					if (cp.Res == CheckResult.ERROR)
						ShowError(cp.Text);
					else if (cp.Res == CheckResult.WARNING)
						ShowWarning(cp.Text);
					else
						AppendText(cp.Text);
				}
				else
				{
					AppendText(st != null ? st.ToString() : "...");
				}
			}
			catch { }
		}

		/// <summary>
		/// An OK or INFO result shows success and starts the worker again with wait. When that
		/// second run completes, s equals argWait, close_on_finish is set and the form closes.
		/// Errors and warnings leave close_on_finish false, so the OK button appears instead.
		/// </summary>
		private void bgwCheck_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
		{
			try
			{
				var r = e.Result;
				var cp = e.Result as CheckProgress;
				var s = e.Result as string;

				if ( cp != null )
				{
					Result = cp;

					if (cp.Res == CheckResult.ERROR)
						ShowError(cp.Text);
					else if (cp.Res == CheckResult.WARNING)
						ShowWarning(cp.Text);
					else
					{
						ShowSuccess(cp.Text);
						// Restarting is possible here because the worker is no longer busy once
						// its completion event fires.
						bgwCheck.RunWorkerAsync(argWait);
						return;
					}
				}
				else if (s == argWait)
				{
					close_on_finish = true;
				}

				if ( close_on_finish )
					Close();
				else
				{
					buttonClose.Enabled = buttonClose.Visible = true;
				}

			}
			catch (Exception ex)
			{
				ShowError("Unexpected error: " + ex.Message);

				buttonClose.Enabled = buttonClose.Visible = true;
			}
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		private void InitializeComponent()
		{
			this.components = new Container();
			ComponentResourceManager resources = new ComponentResourceManager(typeof(VnsCheckForm));
			this.pictureBox1 = new PictureBox();
			this.imageList1 = new ImageList(this.components);
			this.timer1 = new System.Windows.Forms.Timer(this.components);
			this.bgwCheck = new BackgroundWorker();
			this.buttonClose = new Button();
			this.textBox1 = new TextBox();
			((ISupportInitialize)(this.pictureBox1)).BeginInit();
			this.SuspendLayout();

			this.pictureBox1.Location = new Point(16, 15);
			this.pictureBox1.Margin = new Padding(4);
			this.pictureBox1.Name = "pictureBox1";
			this.pictureBox1.Size = new Size(47, 73);
			this.pictureBox1.TabIndex = 0;
			this.pictureBox1.TabStop = false;

			this.imageList1.ImageStream = ((ImageListStreamer)(resources.GetObject("imageList1.ImageStream")));
			this.imageList1.TransparentColor = Color.Transparent;
			this.imageList1.Images.SetKeyName(0, "icon0");
			this.imageList1.Images.SetKeyName(1, "icon1");
			this.imageList1.Images.SetKeyName(2, "icon2");
			this.imageList1.Images.SetKeyName(3, "iconError");
			this.imageList1.Images.SetKeyName(4, "iconWarn");
			this.imageList1.Images.SetKeyName(5, "iconOK");

			this.timer1.Tick += new EventHandler(this.timer1_Tick);

			this.bgwCheck.WorkerReportsProgress = true;
			this.bgwCheck.DoWork += new DoWorkEventHandler(this.bgwCheck_DoWork);
			this.bgwCheck.ProgressChanged += new ProgressChangedEventHandler(this.bgwCheck_ProgressChanged);
			this.bgwCheck.RunWorkerCompleted += new RunWorkerCompletedEventHandler(this.bgwCheck_RunWorkerCompleted);

			this.buttonClose.Location = new Point(328, 91);
			this.buttonClose.Name = "buttonClose";
			this.buttonClose.Size = new Size(101, 30);
			this.buttonClose.TabIndex = 2;
			this.buttonClose.Text = "OK";
			this.buttonClose.UseVisualStyleBackColor = true;
			this.buttonClose.Click += new EventHandler(this.buttonClose_Click);

			this.textBox1.Location = new Point(70, 12);
			this.textBox1.Multiline = true;
			this.textBox1.Name = "textBox1";
			this.textBox1.ReadOnly = true;
			this.textBox1.ScrollBars = ScrollBars.Vertical;
			this.textBox1.Size = new Size(359, 73);
			this.textBox1.TabIndex = 3;

			this.AutoScaleDimensions = new SizeF(8F, 16F);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new Size(441, 133);
			this.ControlBox = false;
			this.Controls.Add(this.textBox1);
			this.Controls.Add(this.buttonClose);
			this.Controls.Add(this.pictureBox1);
			this.Font = new Font("Verdana", 9.75F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.FormBorderStyle = FormBorderStyle.FixedSingle;
			this.Margin = new Padding(4);
			this.Name = "VnsCheckForm";
			this.Text = "VistaNET Setup";
			this.TopMost = true;
			this.Shown += new EventHandler(this.VnsCheckForm_Shown);
			((ISupportInitialize)(this.pictureBox1)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
