/*
 * Wraps a list box with a select-all check box and an instruction label, and re-raises the list's
 * selection changes as the bubbling ItemSelectionChanged routed event for a containing window to
 * handle. Callers set the write-only properties to choose the selection mode, what each item shows
 * and what is listed, then read SelectedItems back. The check box and the list keep each other in
 * step: checking the box selects every item, unchecking it clears the selection, and a selection
 * that stops covering every item unchecks the box without clearing what is still selected.
 */
using System;
using System.Windows;
using System.Windows.Controls;

namespace TrafficAnalyser
{
    /// <summary>
    /// Interaction logic for ParameterSelector.xaml
    /// </summary>
    public partial class ParameterSelector
    {
        #region Routed Events

        /// <summary>
        /// Returns the event object kept in RoutedEvents, so this control and ParameterSelectorExt
        /// raise the same event.
        /// </summary>
        public static RoutedEvent ItemSelectionChangedEvent
        {
            get { return RoutedEvents.ItemSelectionChangedEvent; }
        }

        /// <summary>
        /// An event that is triggered when one or more items in the list box are selected/deselected.
        /// </summary>
        public event SelectionChangedEventHandler ItemSelectionChanged
        {
            add { AddHandler(ItemSelectionChangedEvent, value); }
            remove { RemoveHandler(ItemSelectionChangedEvent, value); }
        }

        #endregion

        #region Constructors

        public ParameterSelector()
        {
            InitializeComponent();
        }

        #endregion

        #region Properties

        /// <summary>
        /// Set whether all items can be selected or not.
        /// </summary>
        public bool AllowAllSelection
        {
            // Write-only; false gives single selection and disables the check box, and the check
            // box handlers then return at once because of their Single mode test.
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
            set { lblSelectItems.Content = value; }
        }

        public System.Collections.IEnumerable ItemsSource
        {
            get { return lstItems.ItemsSource; }
            set
            {
                lstItems.ItemsSource = value;
                // When the list is emptied while the box is checked, the box is unchecked with
                // ChkSelectAllUnchecked detached for that one change, so the next source starts
                // with the box clear.
                if ((lstItems.ItemsSource == null) && (chkSelectAll.IsChecked == true))
                {
                    chkSelectAll.Unchecked -= ChkSelectAllUnchecked;
                    chkSelectAll.IsChecked = false;
                    chkSelectAll.Unchecked += ChkSelectAllUnchecked;
                }
            }
        }

        /// <summary>
        /// Returns the list box's own SelectedItems collection.
        /// </summary>
        public System.Collections.IList SelectedItems { get { return lstItems.SelectedItems; } }
        public int TotalItemsCount { get { return lstItems.Items.Count; } }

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
            // Does nothing in single selection, when the box is not truly checked (IsChecked is a
            // nullable bool), or when the list has no items.
            if (lstItems.SelectionMode == SelectionMode.Single) return;
            if (chkSelectAll.IsChecked != true) return;
            if (lstItems.Items.Count <= 0) return;

            lstItems.SelectAll();

            lstItems.Focus();
        }

        private void ChkSelectAllUnchecked(object sender, RoutedEventArgs e)
        {
            if (lstItems.SelectionMode == SelectionMode.Single) return;
            // Returns for null as well as true, so only an explicit uncheck clears the selection.
            if (chkSelectAll.IsChecked != false) return;
            if (lstItems.Items.Count <= 0) return;

            lstItems.UnselectAll();
        }

        private void LstItemsSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            if (chkSelectAll.IsChecked == true)
            {
                // Any selection smaller than the item count, e.g. 4 of 5 after a click, unchecks
                // the box; the handler is detached so the remaining 4 stay selected instead of
                // being cleared by UnselectAll.
                if ((lstItems.SelectedItems == null) || (lstItems.SelectedItems.Count != lstItems.Items.Count))
                {
                    chkSelectAll.Unchecked -= ChkSelectAllUnchecked;
                    chkSelectAll.IsChecked = false;
                    chkSelectAll.Unchecked += ChkSelectAllUnchecked;
                }
            }

            // Retargets the list's own event arguments to the shared routed event and raises them
            // from this control, after the check box has been brought into step.
            e.RoutedEvent = ItemSelectionChangedEvent;
            RaiseEvent(e);
        }
        #endregion
    }
}
