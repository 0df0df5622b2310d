// Stand-in for AvalonDock's DockingManager (the AvalonDock package is not served here): a plain
// ContentControl whose content is one DocumentPane (a TabControl) holding the open documents.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Controls;

namespace AvalonDock
{
    public class DockingManager : ContentControl
    {
        private DocumentPane m_DocumentPane;

        /// <summary>
        /// Raised when another document becomes the active (selected) one, also when the last one closes.
        /// </summary>
        public event EventHandler ActiveDocumentChanged;

        /// <summary>
        /// Raised after a document has been removed from the manager.
        /// </summary>
        public event EventHandler DocumentClosed;

        /// <summary>
        /// The open documents, in tab order.
        /// </summary>
        public IList<DocumentContent> Documents
        {
            get { return MainDocumentPane == null ? new List<DocumentContent>() : MainDocumentPane.Items.OfType<DocumentContent>().ToList(); }
        }

        /// <summary>
        /// The selected document of the pane, or null when none is open.
        /// </summary>
        public DocumentContent ActiveDocument
        {
            get { return MainDocumentPane == null ? null : MainDocumentPane.SelectedItem as DocumentContent; }
            set
            {
                if (MainDocumentPane != null && value != null && MainDocumentPane.Items.Contains(value))
                    MainDocumentPane.SelectedItem = value;
            }
        }

        /// <summary>
        /// The pane given as content (in XAML); one is made when the content is something else.
        /// </summary>
        public DocumentPane MainDocumentPane
        {
            get
            {
                if (m_DocumentPane == null && Content == null)
                    Content = new DocumentPane();
                return m_DocumentPane;
            }
        }

        protected override void OnContentChanged(object oldContent, object newContent)
        {
            base.OnContentChanged(oldContent, newContent);

            if (m_DocumentPane != null)
                m_DocumentPane.SelectionChanged -= PaneSelectionChanged;

            m_DocumentPane = newContent as DocumentPane;

            if (m_DocumentPane != null)
                m_DocumentPane.SelectionChanged += PaneSelectionChanged;
        }

        internal void AddDocument(DocumentContent document)
        {
            if (!MainDocumentPane.Items.Contains(document))
                MainDocumentPane.Items.Add(document);
        }

        internal void RemoveDocument(DocumentContent document)
        {
            if (MainDocumentPane == null || !MainDocumentPane.Items.Contains(document))
                return;

            bool wasActive = ReferenceEquals(ActiveDocument, document);
            MainDocumentPane.Items.Remove(document);

            if (wasActive && MainDocumentPane.Items.Count == 0)
                OnActiveDocumentChanged();

            EventHandler handler = DocumentClosed;
            if (handler != null)
                handler(this, EventArgs.Empty);
        }

        private void PaneSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // Only the pane's own selection counts, not selections bubbling up from a document's content.
            if (ReferenceEquals(e.OriginalSource, m_DocumentPane))
                OnActiveDocumentChanged();
        }

        private void OnActiveDocumentChanged()
        {
            EventHandler handler = ActiveDocumentChanged;
            if (handler != null)
                handler(this, EventArgs.Empty);
        }
    }
}
