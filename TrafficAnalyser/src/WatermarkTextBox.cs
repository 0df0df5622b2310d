using System.Windows;
using System.Windows.Controls;
using System.Windows.Media;

namespace TrafficAnalyser
{
    /// <summary>
    /// A text box that shows a grey placeholder (Watermark) while it is empty and raises
    /// InputTextChanged with the new text on every change the user makes.
    /// </summary>
    public class WatermarkTextBox : TextBox
    {
        public delegate void InputTextChangedEventHandler(object sender, InputTextChangedEventArgs e);

        public static readonly RoutedEvent InputTextChangedEvent = EventManager.RegisterRoutedEvent(
            "InputTextChanged", RoutingStrategy.Bubble, typeof(InputTextChangedEventHandler), typeof(WatermarkTextBox));

        public static readonly DependencyProperty WatermarkProperty = DependencyProperty.Register(
            "Watermark", typeof(string), typeof(WatermarkTextBox), new PropertyMetadata("Filter", (d, e) => ((WatermarkTextBox)d).UpdateWatermark()));

        private Brush m_NormalBackground;
        private bool m_Clearing;

        public WatermarkTextBox()
        {
            MinWidth = 120;
            Loaded += (sender, e) =>
            {
                m_NormalBackground = Background;
                UpdateWatermark();
            };
        }

        public event InputTextChangedEventHandler InputTextChanged
        {
            add { AddHandler(InputTextChangedEvent, value); }
            remove { RemoveHandler(InputTextChangedEvent, value); }
        }

        public string Watermark
        {
            get { return (string)GetValue(WatermarkProperty); }
            set { SetValue(WatermarkProperty, value); }
        }

        /// <summary>
        /// Empties the box without raising InputTextChanged: the ribbon clears it when another
        /// report is selected, and the dock manager has already cleared the previous report's filter
        /// (with no report left there is none to filter).
        /// </summary>
        public void ClearText()
        {
            m_Clearing = true;
            try
            {
                Text = string.Empty;
            }
            finally
            {
                m_Clearing = false;
            }
        }

        protected override void OnTextChanged(TextChangedEventArgs e)
        {
            base.OnTextChanged(e);
            UpdateWatermark();
            if (!m_Clearing)
                RaiseEvent(new InputTextChangedEventArgs(Text) { RoutedEvent = InputTextChangedEvent });
        }

        private void UpdateWatermark()
        {
            if (!IsLoaded)
                return;

            if (string.IsNullOrEmpty(Text))
            {
                var label = new TextBlock { Text = Watermark, Foreground = Brushes.Gray, FontStyle = FontStyles.Italic, Margin = new Thickness(2, 0, 0, 0) };
                Background = new VisualBrush(label) { Stretch = Stretch.None, AlignmentX = AlignmentX.Left };
            }
            else
            {
                Background = m_NormalBackground;
            }
        }
    }
}
