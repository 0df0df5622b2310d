/*
 * Provides the same list box with a select-all check box as ParameterSelector, with the
 * instruction shown in a text block instead of a label. Selection changes are re-raised as the
 * ItemSelectionChanged routed event held in RoutedEvents, the same event ParameterSelector raises,
 * so one handler on a parent element can receive events from either control. Checking the box
 * selects every item, unchecking clears the selection, and a partial selection unchecks the box
 * without clearing it.
 */
using System;
using System.Windows;
using System.Windows.Controls;

namespace TrafficAnalyser
{
    /// <summary>
    /// Interaction logic for ParameterSelectorExt.xaml
    /// </summary>
    public partial class ParameterSelectorExt
    {
        #region Routed Events

        public event SelectionChangedEventHandler ItemSelectionChanged
        {
            add { AddHandler(RoutedEvents.ItemSelectionChangedEvent, value); }
            remove { RemoveHandler(RoutedEvents.ItemSelectionChangedEvent, value); }
        }
        #endregion

        /// <summary>
        /// Constructor
        /// </summary>
        public ParameterSelectorExt()
        {
            InitializeComponent();
        }

        #region Properties

        /// <summary>
        /// Write-only; true switches the list to Extended selection and enables the check box,
        /// false switches it to Single with the box disabled.
        /// </summary>
        public bool AllowMultipleItems
        {
            set
            {
                chkSelectAll.IsEnabled = value;
                lstItems.SelectionMode = value ? SelectionMode.Extended : SelectionMode.Single;
            }
        }

        /// <summary>
        /// Sets the property of the items to display in the list.
        /// </summary>
        public String DisplayMemberPath
        {
            set { lstItems.DisplayMemberPath = value; }
        }

        public String Instruction
        {
            set { txtSelectItems.Text = value; }
        }

        public System.Collections.IEnumerable ItemsSource
        {
            get { return lstItems.ItemsSource; }
            set
            {
                lstItems.ItemsSource = value;
                // Setting a null source while the box is checked clears the box with its Unchecked
                // handler detached, so no UnselectAll runs for that change.
                if ((lstItems.ItemsSource == null) && (chkSelectAll.IsChecked == true))
                {
                    chkSelectAll.Unchecked -= ChkSelectAllUnchecked;
                    chkSelectAll.IsChecked = false;
                    chkSelectAll.Unchecked += ChkSelectAllUnchecked;
                }
            }
        }

        /// <summary>
        /// Typed only as IEnumerable, so callers get no Count from this property, unlike
        /// ParameterSelector.SelectedItems.
        /// </summary>
        public System.Collections.IEnumerable SelectedItems { get { return lstItems.SelectedItems; } }

        /// <summary>
        /// Sets the property of the selected item returned from the getter of the item selected event.
        /// </summary>
        public String SelectedValuePath
        {
            set { lstItems.SelectedValuePath = value; }
        }

        #endregion

        #region Private Methods

        private void ChkSelectAllChecked(object sender, RoutedEventArgs e)
        {
            // Acts only in Extended selection, so Single and Multiple modes both leave the list
            // untouched.
            if (lstItems.SelectionMode != SelectionMode.Extended) return;
            if (chkSelectAll.IsChecked != true) return;
            if (lstItems.Items.Count <= 0) return;

            lstItems.SelectAll();

            lstItems.Focus();
        }

        private void ChkSelectAllUnchecked(object sender, RoutedEventArgs e)
        {
            if (lstItems.SelectionMode != SelectionMode.Extended) return;
            // IsChecked is a nullable bool; only an explicit false clears the selection.
            if (chkSelectAll.IsChecked != false) return;
            if (lstItems.Items.Count <= 0) return;

            lstItems.UnselectAll();
        }

        private void LstItemsSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            if (chkSelectAll.IsChecked == true)
            {
                // A selection that no longer covers every item unchecks the box quietly: with the
                // handler detached, UnselectAll does not wipe the items still selected.
                if ((lstItems.SelectedItems == null) || (lstItems.SelectedItems.Count != lstItems.Items.Count))
                {
                    chkSelectAll.Unchecked -= ChkSelectAllUnchecked;
                    chkSelectAll.IsChecked = false;
                    chkSelectAll.Unchecked += ChkSelectAllUnchecked;
                }
            }

            // Reuses the list's event arguments under the shared routed event, so handlers still
            // see the list's added and removed items.
            e.RoutedEvent = RoutedEvents.ItemSelectionChangedEvent;
            RaiseEvent(e);
        }
        #endregion
    }
}
