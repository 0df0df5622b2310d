namespace TrafficAnalyser {
    
    /// <summary>
    /// App
    /// </summary>
    public partial class App : System.Windows.Application {
        
        /// <summary>
        /// Startup window comes from App.xaml's StartupUri, MainWindow.xaml in this (TrafficAnalyser) assembly.
        /// </summary>
        public App() {
        }
    }
}
