/*
 * A WPF ribbon that loads report analysers from a plug-in library, builds one menu button per
 * report, and turns user actions into bubbling routed events for a parent such as the main window.
 * That parent calls UpdateViewFilterTab whenever a report is shown, which rebuilds the column
 * checkboxes from that report's columns and its saved visibility. When a box is toggled,
 * ColumnVisibilityChanged is raised with the column and the current report class name.
 * UpdateColumnCheckedState pushes state back into the boxes without raising that event again, so
 * the parent and the ribbon do not echo changes to each other.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Controls.Ribbon;
using TrafficAnalyser.ReportBase;
using TrafficAnalyser.Helpers;

namespace TrafficAnalyser
{
    // Interaction logic for ReportsRibbon.xaml
    public partial class ReportsRibbon
    {
        // Used for events

        // columns
        public delegate void ColumnVisibilityChangedEventHandler(object sender, ColumnVisibilityChangedEventArgs e);
        /// <summary>
        /// Every event here bubbles, so an ancestor element can handle it as well as code that
        /// subscribes through the public event accessors below.
        /// </summary>
        private static readonly RoutedEvent ColumnVisibilityChangedEvent = EventManager.RegisterRoutedEvent(
              "ColumnVisibilityChanged", RoutingStrategy.Bubble, typeof(ColumnVisibilityChangedEventHandler), typeof(ReportsRibbon));

        // export
        public delegate void ExportEventHandler(object sender, ExportEventArgs e);
        private static readonly RoutedEvent ExportEvent = EventManager.RegisterRoutedEvent(
              "Export", RoutingStrategy.Bubble, typeof(ExportEventHandler), typeof(ReportsRibbon));

        // load inventory
        public delegate void LoadInventoryEventHandler(object sender, RoutedEventArgs e);
        private static readonly RoutedEvent LoadInventoryEvent = EventManager.RegisterRoutedEvent(
              "LoadInventory", RoutingStrategy.Bubble, typeof (LoadInventoryEventHandler), typeof (ReportsRibbon));

        // print
        public delegate void PrintEventHandler(object sender, PrintEventArgs e);
        private static readonly RoutedEvent PrintEvent = EventManager.RegisterRoutedEvent(
              "Print", RoutingStrategy.Bubble, typeof(PrintEventHandler), typeof(ReportsRibbon));

        // report load
        public delegate void ReportButtonClickedEventHandler(object sender, RoutedEventArgs e);
        private static readonly RoutedEvent ReportButtonClickedEvent = EventManager.RegisterRoutedEvent(
              "ReportButtonClicked", RoutingStrategy.Bubble, typeof(ReportButtonClickedEventHandler), typeof(ReportsRibbon));

        // Alias visibility event
        public delegate void RingAliasVisibilityChangedEventHandler(object sender, AliasVisibilityEventArgs e);
        private static readonly RoutedEvent RingAliasVisibilityChangedEvent = EventManager.RegisterRoutedEvent(
              "RingAliasVisibilityChanged", RoutingStrategy.Bubble, typeof(RingAliasVisibilityChangedEventHandler), typeof(ReportsRibbon));

        public delegate void NodeAliasVisibilityChangedEventHandler(object sender, AliasVisibilityEventArgs e);
        private static readonly RoutedEvent NodeAliasVisibilityChangedEvent = EventManager.RegisterRoutedEvent(
              "NodeAliasVisibilityChanged", RoutingStrategy.Bubble, typeof(NodeAliasVisibilityChangedEventHandler), typeof(ReportsRibbon));

        // Filter box text changed event
        public delegate void FilterTermChangedEventHandler(object sender, InputTextChangedEventArgs e);
        private static readonly RoutedEvent FilterTermChangedEvent = EventManager.RegisterRoutedEvent(
              "FilterTermChanged", RoutingStrategy.Bubble, typeof(FilterTermChangedEventHandler), typeof(ReportsRibbon));

        // About button event
        public delegate void AboutButtonClickedEventHandler(object sender, RoutedEventArgs e);
        private static readonly RoutedEvent AboutButtonClickedEvent = EventManager.RegisterRoutedEvent(
              "AboutButtonClicked", RoutingStrategy.Bubble, typeof(AboutButtonClickedEventHandler), typeof(ReportsRibbon));

        // Ribbon Tabs ordered in way it is defined in Ribbon xaml
        public enum MainRibbonTabs
        {
            /// <summary>
            /// Each value's integer is used directly as an index into the ribbon's Items, so the
            /// order here must match the tab order in the XAML.
            /// </summary>
            Home,
            Reports,
            View,
            PrintExport,
            Invalid
        }

        /// <summary>
        /// Holds the checkboxes for the current report's non-required columns, in column order.
        /// UpdateViewFilterTab clears and refills it, and UpdateColumnCheckedState searches it.
        /// </summary>
        private readonly List<RibbonCheckBox> m_ViewColumnsCheckboxes;
        /// <summary>
        /// Sent with every ColumnVisibilityChanged event and used as the registry key when a
        /// checkbox's starting state is read, so it must be set before the checkboxes are built.
        /// </summary>
        private string m_currentReportClassName;
        /// <summary>
        /// A single button kept across report switches. Clearing the column group removes it, and
        /// UpdateViewFilterTab adds it back when the new report has any optional columns.
        /// </summary>
        private RibbonButton rbShowAllColumns;

        public ReportsRibbon()
        {
            // used to avoid xaml mapping error at when debugging with the xaml not updated
            try
            {
                InitializeComponent();
            }
            catch (Exception ex)
            {
                MessageBox.Show("ReportsRibbon: " + ex.Message);
            }

            InitializeComponent();

            if (!DesignerProperties.GetIsInDesignMode(this))
            {
                // Skipped in the designer because it loads a library from disk and creates report
                // instances.
                PopulateReportsRibbon();
            }

            m_ViewColumnsCheckboxes = new List<RibbonCheckBox>();
			// The alias checkboxes start from the saved view settings rather than a fixed default.
			chkRingAlias.IsChecked = Registry.ReportView.ShowRingAlias;
			chkNodesAlias.IsChecked = Registry.ReportView.ShowNodeAlias;
            m_currentReportClassName = string.Empty;
            this.ContextMenu = null;

            // It borrows the group's large image so no separate image resource is needed.
            rbShowAllColumns = new RibbonButton
            {
                HorizontalAlignment = HorizontalAlignment.Center,
                Label = "Show All Columns",
                LargeImageSource = groupViewColumnDetails.LargeImageSource
            };
        }

        /// <summary>
        /// Handlers are stored on the ribbon element through AddHandler, so this event and the
        /// others below are routed events rather than plain CLR delegate lists.
        /// </summary>
        public event ColumnVisibilityChangedEventHandler ColumnVisibilityChanged
        {
            add { AddHandler(ColumnVisibilityChangedEvent, value); }
            remove { RemoveHandler(ColumnVisibilityChangedEvent, value); }
        }

        public event ExportEventHandler Export
        {
            add { AddHandler(ExportEvent, value); }
            remove { RemoveHandler(ExportEvent, value); }
        }

        public event FilterTermChangedEventHandler FilterTermChanged
        {
            add { AddHandler(FilterTermChangedEvent, value); }
            remove { RemoveHandler(FilterTermChangedEvent, value); }
        }

        public event LoadInventoryEventHandler LoadInventory
        {
            add { AddHandler(LoadInventoryEvent, value); }
            remove { RemoveHandler(LoadInventoryEvent, value); }
        }

        public event NodeAliasVisibilityChangedEventHandler NodeAliasVisibilityChanged
        {
            add { AddHandler(NodeAliasVisibilityChangedEvent, value); }
            remove { RemoveHandler(NodeAliasVisibilityChangedEvent, value); }
        }

        public event PrintEventHandler Print
        {
            add { AddHandler(PrintEvent, value); }
            remove { RemoveHandler(PrintEvent, value); }
        }

        public event ReportButtonClickedEventHandler ReportButtonClicked
        {
            add { AddHandler(ReportButtonClickedEvent, value); }
            remove { RemoveHandler(ReportButtonClickedEvent, value); }
        }

        // About button event
        public event AboutButtonClickedEventHandler AboutButtonClicked
        {
            add { AddHandler(AboutButtonClickedEvent, value); }
            remove { RemoveHandler(AboutButtonClickedEvent, value); }
        }

        public event RingAliasVisibilityChangedEventHandler RingAliasVisibilityChanged
        {
            add { AddHandler(RingAliasVisibilityChangedEvent, value); }
            remove { RemoveHandler(RingAliasVisibilityChangedEvent, value); }
        }

        /// <summary>
        /// Finds the tab by casting the enum value to an index; anything at that index that is not
        /// a RibbonTab is ignored.
        /// </summary>
        public void SetTabSelection(MainRibbonTabs tabType, bool selected)
        {
            var tab = Items[(int)tabType] as RibbonTab;
            if (tab != null)
            {
                tab.IsSelected = selected;
            }
        }

        /// <summary>
        /// When the tab is currently visible, the selection is first moved to the Reports tab, even
        /// if the call keeps the tab visible. A disabled tab is set to Hidden, not Collapsed, so it
        /// still takes up space in the tab row.
        /// </summary>
        public void SetTabVisibility(MainRibbonTabs tabType, bool enabled)
        {
            var tab = Items[(int)tabType] as RibbonTab;
            if (tab != null)
            {
                if (tab.Visibility == Visibility.Visible)
                {
                    SelectedIndex = (int)MainRibbonTabs.Reports;
                }

                tab.Visibility = enabled ? Visibility.Visible : Visibility.Hidden;
            }
        }

        /// <summary>
        /// Matches by reference, because Content holds the Column object itself and is typed as
        /// object. At most one box is changed, and nothing happens if the column is not shown as a
        /// checkbox.
        /// </summary>
        public void UpdateColumnCheckedState(Column column, bool isChecked)
        {
            foreach(var checkbox in m_ViewColumnsCheckboxes)
            {
                if(checkbox.Content == column)
                {
                    SetCheckboxCheckedState(checkbox, isChecked);
                    break;
                }
            }
        }

        /// <summary>
        /// Call this each time the shown report changes. Required columns get no checkbox because
        /// they cannot be hidden.
        /// </summary>
        public void UpdateViewFilterTab(IEnumerable<Column> columns, string reportClassName, ReportAnalyserBase.ReportTypes reportType)
        {
            txtFilterTerm.ClearText();
            m_currentReportClassName = reportClassName;

            groupViewColumnDetails.Items.Clear();
            m_ViewColumnsCheckboxes.Clear();

            if (columns != null)
            {
                foreach (var column in columns)
                {
                    if (column.IsRequired) continue;

                    // populate column visible filters
                    var checkbox = new RibbonCheckBox
                                            {
                                                Label = column.Header,
                                                Content = column,
                                                IsChecked = true
                                            };

                    groupViewColumnDetails.Items.Add(checkbox);

                    // set the checkbox from the registry
                    m_ViewColumnsCheckboxes.Add(checkbox);
                    // The saved state is applied before the Checked and Unchecked handlers are
                    // attached, so building the list raises no ColumnVisibilityChanged events.
                    checkbox.IsChecked = GetColumnVisibilityFromRegistry(m_currentReportClassName, column);
                    checkbox.Checked += CheckBoxChecked;
                    checkbox.Unchecked += CheckBoxUnchecked;
                }
            }

            if (m_ViewColumnsCheckboxes.Count > 0)
            {
                groupViewColumnDetails.Items.Add(rbShowAllColumns);
                // The handler is attached on every call where the report has optional columns, and
                // the same button instance is reused each time.
                rbShowAllColumns.Click += new RoutedEventHandler(BtnResetColumnsViewClick);
            }

            //Filter is applicable to only Node Data reports
            txtFilterTerm.Visibility = (reportType == ReportAnalyserBase.ReportTypes.NodeDetails) ? 
                                        Visibility.Visible : Visibility.Collapsed;

            //Node Alias checkbox is applicable to only Node Data reports
            chkNodesAlias.IsEnabled = (reportType == ReportAnalyserBase.ReportTypes.NodeDetails);
        }

        /// <summary>
        /// The handlers stay attached here, so each box that was unchecked raises Checked and
        /// therefore its own ColumnVisibilityChanged event. Boxes that are already checked raise
        /// nothing.
        /// </summary>
        private void BtnResetColumnsViewClick(object sender, RoutedEventArgs e)
        {
            foreach (var item in m_ViewColumnsCheckboxes)
            {
                item.IsChecked = true;
            }
        }

        private void CheckBoxChecked(object sender, RoutedEventArgs e)
        {
            // OriginalSource is the box that changed. If its Content is not a Column, the event is
            // still raised with a null column.
            var checkBox = e.OriginalSource as RibbonCheckBox;
            if (checkBox != null)
            {
                OnViewCheckBoxChecked(checkBox.Content as Column, true);
            }
        }

        private void CheckBoxUnchecked(object sender, RoutedEventArgs e)
        {
            var checkBox = e.OriginalSource as RibbonCheckBox;
            if (checkBox != null)
            {
                OnViewCheckBoxChecked(checkBox.Content as Column, false);
            }
        }

        private void ChkNodesAlias_Checked(object sender, RoutedEventArgs e)
        {
            OnNodeAliasVisibilityChanged(true);
        }

        private void ChkNodesAlias_Unchecked(object sender, RoutedEventArgs e)
        {
            OnNodeAliasVisibilityChanged(false);
        }

        private void ChkRingAlias_Checked(object sender, RoutedEventArgs e)
        {
            OnRingAliasVisibilityChanged(true);
        }

        private void ChkRingAlias_Unchecked(object sender, RoutedEventArgs e)
        {
            OnRingAliasVisibilityChanged(false);
        }

        private void ExitClick(object sender, RoutedEventArgs e)
        {
            // Closing the main window runs its Closing handler, which stores the window position.
            Window window = Window.GetWindow(this);
            // GetWindow returns null when the ribbon is not hosted in a window, in which case the
            // click does nothing.
            if (window != null)
                window.Close();
        }

        private void ExportToExcelAllClick(object sender, RoutedEventArgs e)
        {
            OnExport(true);
        }

        private void ExportToExcelSingleClick(object sender, RoutedEventArgs e)
        {
            OnExport(false);
        }

        private void FilterTextChanged(object sender, InputTextChangedEventArgs e)
        {
            // The incoming text is wrapped in new event args, so the outgoing event is
            // FilterTermChanged with the ribbon as the element raising it.
            var eventArgs = new InputTextChangedEventArgs(e.InputText)
            {
                RoutedEvent = FilterTermChangedEvent
            };
            RaiseEvent(eventArgs);
        }

        private bool GetColumnVisibilityFromRegistry(string reportName, Column column)
        {
            // A settings object is created for each lookup. It is keyed by report class name and
            // then by header text, so two columns with the same header in one report share one
            // saved setting.
            var viewSettings = new Registry.ReportSpecificView(reportName);
            return viewSettings.GetColumnVisibility(column.Header);
        }

        private void LoadInventory_Click(object sender, RoutedEventArgs e)
        {
            var eventArgs = new RoutedEventArgs
            {
                RoutedEvent = LoadInventoryEvent
            };
            RaiseEvent(eventArgs);
        }

        private void OnExport(bool exportAllTabs)
        {
            // The flag tells listeners whether to export every tab or only the current one.
            var export = new ExportEventArgs(exportAllTabs)
            {
                RoutedEvent = ExportEvent
            };
            RaiseEvent(export);
        }

        private void OnNodeAliasVisibilityChanged(bool isChecked)
        {
            var visibilityEvent = new AliasVisibilityEventArgs(isChecked)
            {
                RoutedEvent = NodeAliasVisibilityChangedEvent
            };
            RaiseEvent(visibilityEvent);
        }

        /// <summary>
        /// Works like OnExport: the flag chooses between printing all tabs and printing the current
        /// one.
        /// </summary>
        private void OnPrint(bool printAllTabs)
        {
            var printEventArgs = new PrintEventArgs(printAllTabs)
            {
                RoutedEvent = PrintEvent
            };
            RaiseEvent(printEventArgs);
        }

        private void OnRingAliasVisibilityChanged(bool isChecked)
        {
            var visibilityEvent = new AliasVisibilityEventArgs(isChecked)
            {
                RoutedEvent = RingAliasVisibilityChangedEvent
            };
            RaiseEvent(visibilityEvent);
        }

        private void OnViewCheckBoxChecked(Column column, bool isChecked)
        {
            // Carries the report class name so a listener can tell which report's column settings
            // the change applies to.
            var viewChangedEventArgs = new ColumnVisibilityChangedEventArgs(column, isChecked, m_currentReportClassName)
            {
                RoutedEvent = ColumnVisibilityChangedEvent
            };
            RaiseEvent(viewChangedEventArgs);
        }

        /// <summary>
        /// Load the report analysers
        /// </summary>
        private void PopulateReportsRibbon()
        {
            try
            {
                // The plug-in library is looked up in the application's base directory.
                var reportAssembly = Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ReportAnalyser.dll"));
                Type[] types = reportAssembly.GetTypes();

                // Every concrete subclass of ReportAnalyserBase is created with its parameterless
                // constructor. If any one of them cannot be created, the exception ends the whole
                // loop, and only buttons added before it remain.
                List<ReportAnalyserBase> reports = types.Where(t => (!t.IsAbstract && t.IsSubclassOf(typeof(ReportAnalyserBase)))).Select(t => Activator.CreateInstance(t)).OfType<ReportAnalyserBase>().ToList();

                // The second OrderBy is a stable sort and decides the final order: by
                // ReportHierarchy, with ties kept in title order. For example, (2, Alpha), (1,
                // Zeta) and (1, Beta) come out as Beta, Zeta, Alpha.
                var sortedReports = reports.OrderBy(r => r.GenericTitle).OrderBy(r => r.ReportHierarchy);

                foreach (var report in sortedReports)
                {
                    // The report instance goes into Tag so a ReportButtonClicked listener can get
                    // it from the clicked button.
                    var button = new RibbonButton
                          {
                              Name = report.Name,
                              Label = report.GenericTitle,
                              Tag = report,
                              ToolTipTitle = String.Format("{0}: {1}", report.Category, report.GenericTitle),
                              ToolTipDescription = report.Description
                          };

                    // Specific reports are shown but cannot be clicked, chosen by comparing the
                    // orientation's enum name and the exact title text. A change to either string
                    // stops the match.
                    if (report.Orientation.ToString() == "CircuitTrace")
                    {
                        if (report.GenericTitle == "By Bandwidth (Drop)" || report.GenericTitle == "By Bandwidth (Line)" || report.GenericTitle == "By Unit and Port")
                        {
                            button.IsEnabled = false;
                        }
                    }
                        
                    if (report.Orientation.ToString() == "ATR")
                    {
                        if (report.GenericTitle == "By Bandwidth (Line)")
                        {
                            button.IsEnabled = false;
                        }
                    }

                    button.Click += ReportButtonClick;

                    // The orientation picks the menu and its icon. A report whose orientation has
                    // no case gets a button that is never added to any menu.
                    switch (report.Orientation)
                    {
                        case ReportAnalyserBase.ReportOrientation.CircuitTrace:
                            button.SmallImageSource = mnCctTrace.SmallImageSource;
                            mnCctTrace.Items.Add(button);
                            break;
                        case ReportAnalyserBase.ReportOrientation.Utilization:
                            button.SmallImageSource = mnUtilization.SmallImageSource;
                            mnUtilization.Items.Add(button);
                            break;
                        case ReportAnalyserBase.ReportOrientation.ATR:
                            button.SmallImageSource = mnATR.SmallImageSource;
                            mnATR.Items.Add(button);
                            break;
                        case ReportAnalyserBase.ReportOrientation.Traffic:
                            button.SmallImageSource = mnTraffic.SmallImageSource;
                            mnTraffic.Items.Add(button);
                            break;
                        case ReportAnalyserBase.ReportOrientation.Physical:
                            button.SmallImageSource = mnPhysical.SmallImageSource;
                            mnPhysical.Items.Add(button);
                            break;
                        case ReportAnalyserBase.ReportOrientation.Performance:
                            button.SmallImageSource = mnPerformance.SmallImageSource;
                            mnPerformance.Items.Add(button);
                            break;
                    }
                }
            }
            catch(Exception e)
            {
                MessageBox.Show("Cannot populate menu. Error: " + e.Message, "Error");
            }
        }

        private void PrintAllClick(object sender, RoutedEventArgs e)
        {
            OnPrint(true);
        }

        private void PrintSingleClick(object sender, RoutedEventArgs e)
        {
            OnPrint(false);
        }

        /// <summary>
        /// Clicks that arrive before initialization completes are ignored. After that, the same
        /// event args are raised again under ReportButtonClicked so that listeners outside the
        /// ribbon can see the click.
        /// </summary>
        private void ReportButtonClick(object sender, RoutedEventArgs e)
        {
            if (!IsInitialized)
            {
                return;
            }

            e.RoutedEvent = ReportButtonClickedEvent;
            RaiseEvent(e);
        }

        /// <summary>
        /// Uses the same pattern as ReportButtonClick, raising the click again as
        /// AboutButtonClicked.
        /// </summary>
        private void ButtonAbout_Click(object sender, RoutedEventArgs e)
        {
            if (!IsInitialized)
            {
                return;
            }

            e.RoutedEvent = AboutButtonClickedEvent;
            RaiseEvent(e);
        }

        /// <summary>
        /// Tab selection can change while InitializeComponent is still adding tabs, so changes
        /// before initialization completes are ignored.
        /// </summary>
        private void RibbonTabSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            if (!IsInitialized)
            {
                return;
            }

            UpdateViewTab();
        }

        /// <summary>
        /// The matching handler is removed while IsChecked is set, so a state pushed in from
        /// outside does not raise ColumnVisibilityChanged back to the listener that caused it. Only
        /// the handler for the direction being set needs removing, because a change to true raises
        /// only Checked and a change to false raises only Unchecked.
        /// </summary>
        private void SetCheckboxCheckedState(RibbonCheckBox checkBox, bool isChecked)
        {
            if (isChecked)
            {
                checkBox.Checked -= CheckBoxChecked;
                checkBox.IsChecked = true;
                checkBox.Checked += CheckBoxChecked;
            }
            else
            {
                checkBox.Unchecked -= CheckBoxUnchecked;
                checkBox.IsChecked = false;
                checkBox.Unchecked += CheckBoxUnchecked;
            }
        }

        private void UpdateViewTab()
        {
            try
            {
                // Reading SelectedIndex is the only step here, and any exception from it is shown
                // in a message box.
                var index = SelectedIndex;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void ButtonHelp_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // The help file is looked for next to the running executable, not in the current
                // working directory.
                System.Diagnostics.ProcessModule currModule = System.Diagnostics.Process.GetCurrentProcess().MainModule;

                if (currModule != null)
                {
                    var path = Path.GetDirectoryName(currModule.FileName);
                    if (!File.Exists(path + "\\help.chm"))
                    {
                        MessageBox.Show("Cannot open help file. Help file is not found or corrupted.", "Error");
                    }
                    else
                    {
                        // Process.Start opens the .chm file with whatever program the system has
                        // set for that file type.
                        System.Diagnostics.Process.Start(path + "\\help.chm");
                    }
                }
            }
            catch(Exception)
            {
                // Any failure, including one from finding the process module or from starting the
                // viewer, shows the same not-found message as a missing file.
                MessageBox.Show("Cannot open help file. Help file is not found or corrupted.", "Error");
            }   
        }

    }
}
