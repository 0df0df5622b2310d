using System;
using System.ComponentModel;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Controls.Ribbon;
using TrafficAnalyser.Registry;
using System.Linq;
using AvalonDock;
using TrafficAnalyser.Helpers;

namespace TrafficAnalyser
{
    /// <summary>
    /// Interaction logic for MainWindow.xaml
    /// </summary>
    public partial class MainWindow : RibbonWindow
    {
        #region Member Variables
        readonly Controller m_Controller;
        #endregion

        #region Ctor
        /// <summary>
        /// Construction errors are shown in a message box instead of stopping the window from being
        /// created.
        /// </summary>
        public MainWindow()
        {
            try
            {
                InitializeComponent();
                m_Controller = new Controller(this);
            }
            catch (Exception e)
            {
                MessageBox.Show("MainWindow: " + e.Message);
            }
        }
        #endregion

        #region Events Handling
        /// <summary>
        /// Handles a checked changed event defined in the DockManager.
        /// This event is fired whenever a user checks or unchecks a header in a data grid.
        /// </summary>
        private void DockManager_ColumnCheckedChanged(object sender, ColumnVisibilityChangedEventArgs e)
        {
            // Keeps the ribbon's column checkboxes in step when a column is toggled from a grid
            // header. Ribbon_ColumnVisibilityChanged syncs in the other direction.
            MainRibbon.UpdateColumnCheckedState(e.GridColumn, e.IsVisible);
        }

        /// <summary>
        /// Handles a documentSelectionChanged event defined in the DockManager.
        /// This event is fired whenever a user selects a different report from the currently updated tab.
        /// </summary>
        private void DockManager_DocumentSelectionChanged(object sender, DocumentSelectionChangedEventArgs e)
        {
            // The filter tab is rebuilt for the selected report's columns and type.
            MainRibbon.UpdateViewFilterTab(e.Columns, e.ReportName, e.ReportType);
        }

        private void DockManager_DocumentClosed(object sender, EventArgs e)
        {
            UpdateTabsVisibility();
        }

        private void Ribbon_ColumnVisibilityChanged(object sender, ColumnVisibilityChangedEventArgs e)
        {
            dockingManager.UpdateColumnVisibility(e.GridColumn, e.IsVisible, e.ReportClassName);
        }

        private void Ribbon_Export(object sender, ExportEventArgs e)
        {
            Controller.Export(e, dockingManager);
        }

        private void Ribbon_FilterTermChanged(object sender, InputTextChangedEventArgs e)
        {
            dockingManager.UpdateFilteredData(e.InputText);
        }

        private void Ribbon_LoadInventory(object sender, RoutedEventArgs e)
        {
            // if loaded successfully, activate Reports tab
            if (m_Controller.LoadInventory())
            {
                // The Reports tab is shown only after a successful load; a failed or cancelled
                // load leaves the ribbon unchanged.
                MainRibbon.SetTabVisibility(ReportsRibbon.MainRibbonTabs.Reports, true);
                MainRibbon.SetTabSelection(ReportsRibbon.MainRibbonTabs.Reports, true);
            }
        }

        private void Ribbon_NodeAliasVisibilityChanged(object sender, AliasVisibilityEventArgs e)
        {
            dockingManager.UpdateNodeAliasVisibility(e.IsChecked);
        }

        private void Ribbon_Print(object sender, PrintEventArgs e)
        {
            Controller.Print(e, dockingManager);
        }

        private void Ribbon_ReportButtonClicked(object sender, RoutedEventArgs e)
        {
            ReportViewDocument report = m_Controller.CreateReport(sender, e);

            if (report != null)
                dockingManager.AddDocument(report);

            // Runs even when no report was created, so tab visibility always matches the open
            // document count.
            UpdateTabsVisibility();
        }

        private void Ribbon_RingAliasVisibilityChanged(object sender, AliasVisibilityEventArgs e)
        {
            dockingManager.UpdateRingAliasVisibility(e.IsChecked);
        }
        #endregion

        private void RestorePosition()
        {
            try
            {
                double appTop = TrafficAnalyser.Registry.MainUI.Top;
                double appLeft = TrafficAnalyser.Registry.MainUI.Left;
                double appWidth = TrafficAnalyser.Registry.MainUI.Width;
                double appHeight = TrafficAnalyser.Registry.MainUI.Height;
                int appWindowStatus = TrafficAnalyser.Registry.MainUI.WindowState;

                // A maximized window keeps its XAML bounds and ignores the stored ones.
                if (appWindowStatus == (int)WindowState.Maximized)
                {
                    this.WindowState = WindowState.Maximized;
                }

                else
                {
                    this.WindowState = ((WindowState)appWindowStatus == WindowState.Minimized) ? WindowState.Normal : (WindowState)appWindowStatus;
                    // Stored values of 0 or less leave the XAML defaults in place.
                    this.Top = ((appTop > 0) ? appTop : this.Top);
                    this.Left = ((appLeft > 0) ? appLeft : this.Left);
                    this.Width = ((appWidth > 0) ? appWidth : this.Width);
                    this.Height = ((appHeight > 0) ? appHeight : this.Height);
                }
            }
            catch { }
        }

        private void MainUI_Closing(object sender, CancelEventArgs e)
        {
            // Saving happens on Closing, while the window's bounds and state can still be read.
            StorePosition();
        }

        private void MainUI_Loaded(object sender, RoutedEventArgs e)
        {
            RestorePosition();
        }

        private void StorePosition()
        {
            try
            {
                // Workaround for window not appearing in proper position:
                // a 0 or negative position is not saved.
                if (this.Top > 0.0)
                {
                    TrafficAnalyser.Registry.MainUI.Top = this.Top;
                }

                if (this.Left > 0.0)
                {
                    TrafficAnalyser.Registry.MainUI.Left = this.Left;
                }

                // Width, height and state are always saved, even when Top or Left is not.
                TrafficAnalyser.Registry.MainUI.Width = this.Width;
                TrafficAnalyser.Registry.MainUI.Height = this.Height;
                // Saved as an int; RestorePosition casts it back to WindowState.
                TrafficAnalyser.Registry.MainUI.WindowState = (int)this.WindowState;
            }
            catch { }
        }

        /// <summary>
        /// Determines whether the View and Print/Export tabs are visible (based on the total number of reports loaded i.e. if at least one report is generated, then both tabs are visible, otherwise they are hidden).
        /// </summary>
        private void UpdateTabsVisibility()
        {
            int reportsNumber = dockingManager.Documents.Count;

            MainRibbon.SetTabVisibility(ReportsRibbon.MainRibbonTabs.PrintExport, reportsNumber > 0);
            MainRibbon.SetTabVisibility(ReportsRibbon.MainRibbonTabs.View, reportsNumber > 0);
        }

        private void RibbonWindow_ImageFailed(object sender, ExceptionRoutedEventArgs e)
        {

        }

        private void MainRibbon_AboutButtonClicked(object sender, RoutedEventArgs e)
        {
            // Modal: the main window stays blocked until About closes.
            About about = new About();
            about.ShowDialog();
        }
    }
}
