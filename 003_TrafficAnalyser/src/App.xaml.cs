namespace TrafficAnalyser {
    
    /// <summary>
    /// App
    /// </summary>
    public partial class App : System.Windows.Application {
        
        /// <summary>
        /// Startup window comes from App.xaml's StartupUri, so the MainUI assembly must load.
        /// </summary>
        public App() {
        }
    }
}
