using VALREVEX.Service.Data;

namespace VALREVEX
{
    /// <summary>
    /// Opens the Traffic Analyzer capture window (WPF) for the WinForms client, which references no WPF
    /// assembly itself (as the hosts in WinFormsHosts.cs do for the views).
    /// </summary>
    public static class TrafficAnalyzerCaptureHost
    {
        public static void Show(IServer server)
        {
            var window = new TrafficAnalyzerCapture();
            System.Windows.Forms.Integration.ElementHost.EnableModelessKeyboardInterop(window);
            window.H7System = server;
            window.Show();
        }
    }
}
