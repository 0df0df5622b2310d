/*
 * Shows a report as a DataGrid whose rows are lists of values, building one text column per report
 * column description, with each column bound by position into a row. Optional columns get a
 * checkable entry in a context menu that is attached to whichever column header is right-clicked.
 * Each entry's starting state is read from the registry under ReportClassName, so that property
 * has to be set before ReportColumns. Ticking an entry, unticking it, or choosing Reset View shows
 * or hides the grid column and raises the bubbling ColumnVisibilityChanged event. A text filter on
 * the default view and an optional node alias in node counter headers complete the view, and the
 * alias choice is saved to the registry.
 */
#region

using System;
using System.ComponentModel;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Controls.Primitives;
using System.Windows.Input;
using System.Windows.Media;
using System.Windows.Data;
using System.Collections.Generic;
using TrafficAnalyser.Helpers;
using TrafficAnalyser.Registry;

#endregion

namespace TrafficAnalyser
{
	/// <summary>
	/// Interaction logic for ReportDataGrid.xaml
	/// </summary>
	public partial class ReportDataGrid : DataGrid
	{        
        // Create a custom routed event by first registering a RoutedEventID  
        // This event uses the bubbling routing strategy  
        private static readonly RoutedEvent ColumnVisibilityChangedEvent = EventManager.RegisterRoutedEvent(
            "ColumnVisibilityChanged", RoutingStrategy.Bubble, typeof(ColumnVisibilityChangedEventHandler), typeof(ReportDataGrid));
         
        /// <summary>
        /// Holds one entry per optional column, and each entry's Tag holds its Column; it stays
        /// null until ReportColumns is first assigned.
        /// </summary>
        List<MenuItem> m_ColumnsMenuItems = null;
        /// <summary>
        /// A single menu shared by every column header and rebuilt on each ReportColumns
        /// assignment.
        /// </summary>
        ContextMenu m_DataGridMenu = null;
        private List<Column> m_ReportColumns = null;
        private List<List<object>> m_ReportData = null;

        bool m_ShowNodeAlias = false;           

	    public ReportDataGrid()
		{
			this.InitializeComponent();
            // The field is set directly rather than through the property, so nothing is written
            // back to the registry and no titles are refreshed here.
            m_ShowNodeAlias = TrafficAnalyser.Registry.ReportView.ShowNodeAlias;

            m_ReportColumns = new List<Column>();
            m_ReportData = new List<List<object>>();            
        }

        // Provide CLR accessors for the event  
        public event ColumnVisibilityChangedEventHandler ColumnVisibilityChanged
        {
            add { AddHandler(ColumnVisibilityChangedEvent, value); }
            remove { RemoveHandler(ColumnVisibilityChangedEvent, value); }
        }

        public bool HasRecords 
        {
            // Items follows the current view, so rows hidden by UpdateFilteredView are not
            // counted.
            get{return this.Items.Count > 0;}
        }

        public List<Column> ReportColumns
        {
            get{return m_ReportColumns;}
            set
            {
                m_ReportColumns = value;

                // Assigning ReportColumns again replaces the menu, its entries and all grid
                // columns.
                m_DataGridMenu = new ContextMenu();

                Columns.Clear();
                int index = 0;
                m_ColumnsMenuItems = new List<MenuItem>();

                foreach (Column column in m_ReportColumns)
                {
                    // Add a new column to the DataGrid
                    Columns.Add(
                        new DataGridTextColumn()
                        {
                            Header = GetColumnHeader(column),
                            DisplayIndex = index,
                            Binding = new Binding(string.Format("[{0}]", index++)),
                            CellStyle = column.NeedsValueValidation ? (Style)Resources["ColoredCellStyle"] : (Style)Resources["CenterCellStyle"]
                        }
                    );

                    // check if it is a required column
                    if (column.IsRequired)
                        continue;

                    // get the column visibility state from the registry
                    bool isVisible = GetColumnVisibilityFromRegistry(ReportClassName, column);

                    // IsChecked is set before any handler is attached, so no Checked or Unchecked
                    // event fires here; the visibility is applied explicitly on the next line,
                    // which also raises ColumnVisibilityChanged once per optional column.
                    MenuItem menuItem = new MenuItem()
                                            {
                                                Header = column.Header,
                                                IsChecked = isVisible,
                                                Tag = column
                                            };

                    UpdateColumnVisibility(column, isVisible);
                    m_DataGridMenu.Items.Add(menuItem);
                    m_ColumnsMenuItems.Add(menuItem);

                    menuItem.Click += MenuItemClick;
                    menuItem.Checked += MenuItemChecked;
                    menuItem.Unchecked += MenuItemUnchecked;
                }

                // The menu always ends with a separator and a non-checkable Reset View entry, even
                // when no column is optional.
                m_DataGridMenu.Items.Add(new Separator());
                MenuItem reset = new MenuItem(){Header = "Reset View", IsCheckable = false};
                reset.Click += MenuItemResetClick;
                m_DataGridMenu.Items.Add(reset);
            }
        }

        public List<List<object>> ReportData 
        {
            get{return m_ReportData;}
            set
            {
                m_ReportData = value;
                // Cell bindings such as "[2]" index into each row's list, so column i shows
                // row[i]; a filter from UpdateFilteredView lives on the previous list's default
                // view and has to be applied again to new data.
                ItemsSource = m_ReportData;
            }
        }

        public string ReportClassName { get; set;}

		public bool ShowNodeAlias
		{
			get{return m_ShowNodeAlias;}
			set
			{
				m_ShowNodeAlias = value;
				// Node counter headers are retitled before the choice is saved to the registry.
				UpdateColumnTitles();

				TrafficAnalyser.Registry.ReportView.ShowNodeAlias = m_ShowNodeAlias;
			}
		}

        /// <summary>
        /// Setting IsChecked runs MenuItemChecked or MenuItemUnchecked only when the value actually
        /// changes, and those update the column and raise the event; a header with no menu entry is
        /// ignored.
        /// </summary>
        public void UpdateColumnVisibilityState(Column column, bool isChecked)
        {
            // find the corresponding menu item in our menu items
            foreach (MenuItem menuItem in m_ColumnsMenuItems)
            {
                Column menuItemColumn = menuItem.Tag as Column;
                if (menuItemColumn.Header == column.Header)
                {
                    menuItem.IsChecked = isChecked;
                    break;
                }
            }
        }

        public void UpdateFilteredView(string inputText)
        {
            // The match ignores case: input "Err" becomes "err" and matches a cell "Error 5". With
            // empty input, every row that has at least one non-empty cell still passes.
            inputText = inputText.ToLower();
            // When there is no default view, for example with no ItemsSource, no filter is set.
            ICollectionView viewSource = CollectionViewSource.GetDefaultView(ItemsSource);
            if (viewSource != null)
                viewSource.Filter = item =>
                {
                    var rowItems = item as List<object>;
                    //apply filter here
                    if (rowItems != null) 
                        foreach (object rowItem in rowItems)
                        {
                            if (rowItem != null)
                            {
                                string itemValue = Convert.ToString(rowItem).ToLower();
                                if (!string.IsNullOrEmpty(itemValue))
                                    if (itemValue.Contains(inputText))
                                        return true;
                            }
                        }
                    return false;
                };
        }

        /// <summary>
        /// Column entries are not checkable, so the click flips IsChecked by hand, which in turn
        /// fires the Checked or Unchecked handler.
        /// </summary>
        private static void MenuItemClick(object sender, RoutedEventArgs e)
        {
            try
            {
                MenuItem menuItem = sender as MenuItem;

                if (menuItem == null)
                    return;

                menuItem.IsChecked = !menuItem.IsChecked;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void DataGridMouseRightButtonUp(object sender, MouseButtonEventArgs e)
        {
            try
            {
                // With no optional columns there is nothing to offer, so no menu is attached.
                if (m_ColumnsMenuItems.Count <= 0)
                    return;

                // We can only fetch visual elements
                DependencyObject dep = (DependencyObject)e.OriginalSource;

                // Iteratively traverse the visual tree
                while ((dep != null) && !(dep is DataGridColumnHeader))
                {
                    // Walks up from the clicked element; a click on a cell reaches the root
                    // without finding a header, and no menu is attached.
                    dep = VisualTreeHelper.GetParent(dep);
                }

                if (dep == null)
                    return;

                if (dep is DataGridColumnHeader)
                {
                    DataGridColumnHeader columnHeader = dep as DataGridColumnHeader;
                    columnHeader.ContextMenu = m_DataGridMenu;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private string GetColumnHeader(Column column)
		{
			if (column.ColumnType != Column.ColumnTypes.NodeCounter)            
				return column.Header;

			// For a node counter with header "Hits" and alias "edge1", the title is "Hits [edge1]"
			// while aliases are shown; with an empty alias it stays "Hits".
			return ShowNodeAlias && !string.IsNullOrEmpty(column.NodeInfo.NodeAlias) ? string.Format("{0} [{1}]", column.Header, column.NodeInfo.NodeAlias) : column.Header;
		}

        private bool GetColumnVisibilityFromRegistry(string reportName, Column column)
        {
            // A new registry view is made for each call and is looked up by the column's plain
            // header.
            ReportSpecificView view = new ReportSpecificView(reportName);
            return view.GetColumnVisibility(column.Header);
        }

        private void MenuItemChecked(object sender, RoutedEventArgs e)
        {
            try
            {
                MenuItem menuItem = sender as MenuItem;

                if (menuItem == null)
                    return;

                UpdateColumnVisibility(menuItem.Tag as Column, true);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        /// <summary>
        /// All grid columns are shown, required ones included, before the menu entries are synced.
        /// </summary>
        private void MenuItemResetClick(object sender, RoutedEventArgs e)
        {
            // set all columns to visible
            foreach (DataGridColumn column in Columns)
                column.Visibility = Visibility.Visible;

            // set all menu items to checked
            foreach (MenuItem item in m_ColumnsMenuItems)
            {
                if ((item != null) && !item.IsChecked)
                {
                    // The Checked handler is detached while ticking, so the event is raised once
                    // on the next line rather than again through MenuItemChecked.
                    UpdateMenuItemCheckedState(item, true);
                    OnColumnCheckedChanged(item.Tag as Column, true);    
                }
            }
        }

        private void MenuItemUnchecked(object sender, RoutedEventArgs e)
        {
            try
            {
                MenuItem menuItem = sender as MenuItem;

                if (menuItem == null)
                    return;

                UpdateColumnVisibility(menuItem.Tag as Column, false);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void OnColumnCheckedChanged(Column column, bool isChecked)
        {
            ColumnVisibilityChangedEventArgs columnArgs = 
                new ColumnVisibilityChangedEventArgs(column, isChecked, ReportClassName) {RoutedEvent = ColumnVisibilityChangedEvent};
            // The event starts at this grid and bubbles to its ancestors, carrying the column, its
            // new state and ReportClassName.
            RaiseEvent(columnArgs);
        }

        private void UpdateColumnTitle(Column column)
        {
            foreach (DataGridColumn dataGridColumn in Columns)
            {
                // The header is matched as the plain header or the plain header with an alias
                // suffix, because a node counter title may carry one, e.g. "Hits [edge1]" still
                // matches "Hits". The first matching column wins.
                if (HeaderMatches(dataGridColumn.Header.ToString(), column))
                {
                    dataGridColumn.Header = GetColumnHeader(column);
                    // Dropping the width to 0 before setting Auto forces a real change, so the
                    // column re-measures for the new header text.
                    dataGridColumn.Width = 0;
                    dataGridColumn.Width = DataGridLength.Auto;
                    UpdateLayout();
                    break;
                }
            }
        }

        private void UpdateColumnTitles()
        {
            if (Columns != null)
            {
                foreach (Column column in ReportColumns)
                {
                    // Only node counter columns can carry an alias, so only they are retitled.
                    if ((column != null) && (column.ColumnType == Column.ColumnTypes.NodeCounter))
                        UpdateColumnTitle(column);
                }
            }
        }

        private static bool HeaderMatches(string header, Column column)
        {
            // Ordinal comparison; "Hits [edge1]" matches "Hits", but "Hits total" does not.
            return header == column.Header
                || (header.StartsWith(column.Header + " [", StringComparison.Ordinal) && header.EndsWith("]", StringComparison.Ordinal));
        }

        private void UpdateColumnVisibility(Column column, bool isVisible)
        {
            foreach (DataGridColumn dataGridColumn in Columns)
            {
                // Same matching as in UpdateColumnTitle, so a column whose title has an
                // alias suffix is still found. Only the first match is changed and reported.
                if (HeaderMatches(dataGridColumn.Header.ToString(), column))
                {
                    // Unticked columns become Hidden; if no header matches, nothing changes and no
                    // event is raised.
                    dataGridColumn.Visibility = isVisible ? Visibility.Visible : Visibility.Hidden;
                    OnColumnCheckedChanged(column, isVisible);
                    break;
                }
            }
        }

        private void UpdateMenuItemCheckedState(MenuItem menuItem, bool isChecked)
        {
            // Only Checked is detached, so this stops MenuItemChecked from running when ticking;
            // unticking through it would still run MenuItemUnchecked.
            menuItem.Checked -= MenuItemChecked;
            menuItem.IsChecked = isChecked;
            menuItem.Checked += MenuItemChecked;
        }

        /// <summary>
        /// Handler type for ColumnVisibilityChanged, which receives the column, its state and the
        /// report name.
        /// </summary>
        public delegate void ColumnVisibilityChangedEventHandler(object sender, ColumnVisibilityChangedEventArgs e);
    }
}
