/*
 * Hosts report documents in a docking layout and passes commands and notifications between them
 * and the rest of the window. AddDocument subscribes to each document's column-visibility event
 * and re-raises it as this manager's own bubbling event. Visibility, filter and alias updates are
 * pushed down to the open documents. When the active document changes, the previous one has its
 * filter cleared and a selection event reports the new document's columns, class name and type.
 * The last active document is the only state kept between calls.
 */
using System;
using System.Windows;
using System.Windows.Controls;
using AvalonDock;
using TrafficAnalyser.Helpers;
using TrafficAnalyser.ReportBase;

namespace TrafficAnalyser
{
    /// <summary>
    /// Interaction logic for DockManager.xaml
    /// </summary>
    public partial class DockManager : DockingManager
    {
        /// <summary>
        /// Document that was active at the last selection change; its filter is cleared when the
        /// selection moves on.
        /// </summary>
        private ReportViewDocument m_PrevSelectedDocument;

        #region Constructors

        public DockManager()
        {
            this.InitializeComponent();
            m_PrevSelectedDocument = null;
        }

        #endregion

        /// <summary>
        /// Subscribing before Show means visibility changes are relayed as soon as the document is
        /// docked; Activate then makes it the active document.
        /// </summary>
        public void AddDocument(ReportViewDocument reportViewDocument)
        {
            reportViewDocument.ColumnVisibilityChanged += this.ReportColumnVisibilityChanged;
            reportViewDocument.Show(this);
            reportViewDocument.Activate();
        }

        /// <summary>
        /// Applies the change to every open document whose ReportClassName equals reportName, so
        /// several documents of the same report stay in step, and each one writes the state to the
        /// registry.
        /// </summary>
        public void UpdateColumnVisibility(Column column, bool isVisible, string reportName)
        {
            foreach (DocumentContent dc in this.Documents)
            {
                ReportViewDocument reportViewDocument = dc as ReportViewDocument;
                if (reportViewDocument.ReportClassName == reportName)
                {
                    reportViewDocument.UpdateColumnVisibility(column, isVisible);
                }
            }
        }

        /// <summary>
        /// Only the active document is filtered; with no active report document nothing happens.
        /// </summary>
        public void UpdateFilteredData(string inputText)
        {
            var activeDocument = this.ActiveDocument as ReportViewDocument;
            if (activeDocument != null)
                activeDocument.UpdateFilteredData(inputText);
        }

        /// <summary>
        /// Node alias display is one setting applied to every open document.
        /// </summary>
        public void UpdateNodeAliasVisibility(bool isChecked)
        {
            foreach (DocumentContent dc in this.Documents)
            {
                ReportViewDocument reportViewDocument = dc as ReportViewDocument;
                reportViewDocument.ShowNodeAlias = isChecked;
            }
        }

        /// <summary>
        /// Each document's setter also rebuilds its title and stores the flag in
        /// ReportView.ShowRingAlias.
        /// </summary>
        public void UpdateRingAliasVisibility(bool isChecked)
        {
            foreach (DocumentContent dc in this.Documents)
            {
                ReportViewDocument reportViewDocument = dc as ReportViewDocument;
                reportViewDocument.ShowRingAlias = isChecked;
            }
        }

        #region Document Selection Changed

        public delegate void DocumentSelectionChangedEventHandler(object sender, DocumentSelectionChangedEventArgs e);

        public event DocumentSelectionChangedEventHandler DocumentSelectionChanged
        {
            add { AddHandler(DocumentSelectionChangedEvent, value); }
            remove { RemoveHandler(DocumentSelectionChangedEvent, value); }
        }

        private void DocumentPane_SelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // Selection changes that arrive before the control is initialized are ignored.
            if (!this.IsInitialized)
            {
                return;
            }
            OnDocumentSelectionChanged();
        }

        private void OnDocumentSelectionChanged()
        {
            ReportViewDocument selectedDocument = this.ActiveDocument as ReportViewDocument;

            // The outgoing document's filter is reset with an empty string; if the same document
            // is still active, its filter is reset too.
            if (this.m_PrevSelectedDocument != null)
            {
                this.m_PrevSelectedDocument.UpdateFilteredData(string.Empty);
            }
            this.m_PrevSelectedDocument = selectedDocument;

            DocumentSelectionChangedEventArgs args;
            // With no active report document the event carries null columns, an empty report name
            // and the Summary type.
            if (selectedDocument == null)
            {
                args = new DocumentSelectionChangedEventArgs(null, string.Empty, ReportAnalyserBase.ReportTypes.Summary);
            }
            else
            {
                args = new DocumentSelectionChangedEventArgs(selectedDocument.ReportColumns, selectedDocument.ReportClassName, selectedDocument.ReportType);
            }
            // RaiseEvent needs RoutedEvent set; the event then bubbles from this manager up to its
            // ancestors.
            args.RoutedEvent = DocumentSelectionChangedEvent;
            RaiseEvent(args);
        }

        private static readonly RoutedEvent DocumentSelectionChangedEvent = EventManager.RegisterRoutedEvent
            ("DocumentSelectionChanged", RoutingStrategy.Bubble, typeof(DocumentSelectionChangedEventHandler), typeof(DockManager));

        #endregion

        #region Column Visibility

        public delegate void ColumnVisibilityChangedEventHandler(object sender, ColumnVisibilityChangedEventArgs e);

        public event ColumnVisibilityChangedEventHandler ColumnVisibilityChanged
        {
            add { AddHandler(ColumnVisibilityChangedEvent, value); }
            remove { RemoveHandler(ColumnVisibilityChangedEvent, value); }
        }

        /// <summary>
        /// Builds a new args object from the document's event so it can be raised again under this
        /// manager's routed event, for listeners above the manager.
        /// </summary>
        private void ReportColumnVisibilityChanged(object sender, ColumnVisibilityChangedEventArgs e)
        {
            ColumnVisibilityChangedEventArgs args = new ColumnVisibilityChangedEventArgs(e.GridColumn, e.IsVisible, e.ReportClassName);
            args.RoutedEvent = ColumnVisibilityChangedEvent;
            RaiseEvent(args);
        }

        private static readonly RoutedEvent ColumnVisibilityChangedEvent = EventManager.RegisterRoutedEvent
            ("ColumnVisibilityChanged", RoutingStrategy.Bubble, typeof(ColumnVisibilityChangedEventHandler), typeof(DockManager));

        #endregion

        #region Event Handlers

        private void DockingManager_ActiveDocumentChanged(object sender, EventArgs e)
        {
            if (!this.IsInitialized)
            {
                return;
            }
            OnDocumentSelectionChanged();
        }

        #endregion
    }
}
