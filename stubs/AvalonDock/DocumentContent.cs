// Stand-in for AvalonDock's DocumentContent (ManagedContent): a tab whose header shows the Title
// and a close button.
using System.Windows;
using System.Windows.Controls;
using System.Windows.Controls.Primitives;

namespace AvalonDock
{
    public class DocumentContent : TabItem
    {
        public static readonly DependencyProperty TitleProperty = DependencyProperty.Register(
            "Title", typeof(string), typeof(DocumentContent), new PropertyMetadata(string.Empty, OnTitleChanged));

        private readonly TextBlock m_HeaderText;

        public DocumentContent()
        {
            m_HeaderText = new TextBlock { VerticalAlignment = VerticalAlignment.Center };
            var closeButton = new Button { Content = "x", Margin = new Thickness(6, 0, 0, 0), Padding = new Thickness(3, 0, 3, 0), ToolTip = "Close" };
            closeButton.Click += (sender, e) => Close();

            var header = new StackPanel { Orientation = Orientation.Horizontal };
            header.Children.Add(m_HeaderText);
            header.Children.Add(closeButton);
            Header = header;

            // Selection changes inside the document (e.g. grid rows) stop here, so the pane's
            // SelectionChanged only reports document switches.
            AddHandler(Selector.SelectionChangedEvent, new SelectionChangedEventHandler((sender, e) =>
            {
                if (!ReferenceEquals(e.OriginalSource, this))
                    e.Handled = true;
            }));
        }

        public string Title
        {
            get { return (string)GetValue(TitleProperty); }
            set { SetValue(TitleProperty, value); }
        }

        /// <summary>
        /// The manager this document was shown in, or null before Show and after Close.
        /// </summary>
        public DockingManager Manager { get; private set; }

        /// <summary>
        /// Adds the document to the manager's pane (once).
        /// </summary>
        public virtual void Show(DockingManager manager)
        {
            Manager = manager;
            manager.AddDocument(this);
        }

        /// <summary>
        /// Makes this the manager's active document.
        /// </summary>
        public void Activate()
        {
            if (Manager != null)
                Manager.ActiveDocument = this;
        }

        /// <summary>
        /// Removes the document from its manager, which raises DocumentClosed.
        /// </summary>
        public virtual bool Close()
        {
            if (Manager == null)
                return false;

            DockingManager manager = Manager;
            Manager = null;
            manager.RemoveDocument(this);
            return true;
        }

        private static void OnTitleChanged(DependencyObject d, DependencyPropertyChangedEventArgs e)
        {
            ((DocumentContent)d).m_HeaderText.Text = e.NewValue as string;
        }
    }
}
