using System;
using System.Collections.Generic;
using System.Globalization;
using System.Windows;
using System.Windows.Media;

namespace TrafficAnalyser
{
    /// <summary>
    /// Draws a pie chart of a report: one slice per row, sized by the row's value in the column
    /// named PlottedProperty (the last column when no column has that name) and labelled by the
    /// row's first column, with a legend. Drawn with WPF primitives only, so it prints as a Visual.
    /// </summary>
    public class PieChart : FrameworkElement
    {
        private static readonly Brush[] SliceBrushes =
        {
            Brushes.SteelBlue, Brushes.DarkOrange, Brushes.ForestGreen, Brushes.Firebrick, Brushes.MediumPurple,
            Brushes.SaddleBrown, Brushes.HotPink, Brushes.Gray, Brushes.Olive, Brushes.DarkCyan
        };

        private List<string> m_ReportColumns = new List<string>();
        private List<List<object>> m_ReportData = new List<List<object>>();
        private string m_PlottedProperty = string.Empty;

        public PieChart()
        {
            MinHeight = 200;
            MinWidth = 300;
        }

        public List<string> ReportColumns
        {
            get { return m_ReportColumns; }
            set { m_ReportColumns = value ?? new List<string>(); InvalidateVisual(); }
        }

        public List<List<object>> ReportData
        {
            get { return m_ReportData; }
            set { m_ReportData = value ?? new List<List<object>>(); InvalidateVisual(); }
        }

        public string PlottedProperty
        {
            get { return m_PlottedProperty; }
            set { m_PlottedProperty = value ?? string.Empty; InvalidateVisual(); }
        }

        /// <summary>
        /// The (label, value) pairs the chart draws; rows whose value is not a positive number are left out.
        /// </summary>
        public List<KeyValuePair<string, double>> GetSlices()
        {
            var slices = new List<KeyValuePair<string, double>>();
            int valueIndex = m_ReportColumns.IndexOf(m_PlottedProperty);
            if (valueIndex < 0)
                valueIndex = m_ReportColumns.Count - 1;

            foreach (var row in m_ReportData)
            {
                if (row == null || valueIndex < 0 || valueIndex >= row.Count)
                    continue;

                double value;
                if (double.TryParse(Convert.ToString(row[valueIndex], CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture, out value) && value > 0)
                    slices.Add(new KeyValuePair<string, double>(Convert.ToString(row[0]), value));
            }

            return slices;
        }

        protected override void OnRender(DrawingContext drawingContext)
        {
            base.OnRender(drawingContext);

            var slices = GetSlices();
            double total = 0;
            foreach (var slice in slices)
                total += slice.Value;

            double width = ActualWidth > 0 ? ActualWidth : Width;
            double height = ActualHeight > 0 ? ActualHeight : Height;
            if (double.IsNaN(width) || double.IsNaN(height) || total <= 0)
                return;

            drawingContext.DrawRectangle(Brushes.White, null, new Rect(0, 0, width, height));

            double radius = Math.Max(10, Math.Min(width * 0.6, height) / 2 - 10);
            var center = new Point(radius + 10, height / 2);
            var typeface = new Typeface("Segoe UI");
            double angle = -90;

            for (int i = 0; i < slices.Count; i++)
            {
                Brush brush = SliceBrushes[i % SliceBrushes.Length];
                double sweep = slices[i].Value / total * 360;

                if (slices.Count == 1)
                {
                    drawingContext.DrawEllipse(brush, new Pen(Brushes.White, 1), center, radius, radius);
                }
                else
                {
                    var start = PointOnCircle(center, radius, angle);
                    var end = PointOnCircle(center, radius, angle + sweep);
                    var figure = new PathFigure { StartPoint = center, IsClosed = true };
                    figure.Segments.Add(new LineSegment(start, true));
                    figure.Segments.Add(new ArcSegment(end, new Size(radius, radius), 0, sweep > 180, SweepDirection.Clockwise, true));
                    var geometry = new PathGeometry();
                    geometry.Figures.Add(figure);
                    drawingContext.DrawGeometry(brush, new Pen(Brushes.White, 1), geometry);
                }

                // Legend: colour box, label, value and share.
                double legendY = 10 + i * 18;
                drawingContext.DrawRectangle(brush, null, new Rect(center.X + radius + 20, legendY + 3, 10, 10));
                var text = new FormattedText(string.Format("{0}: {1} ({2:0.#}%)", slices[i].Key, slices[i].Value, slices[i].Value / total * 100),
                                             CultureInfo.CurrentCulture, FlowDirection.LeftToRight, typeface, 12, Brushes.Black);
                drawingContext.DrawText(text, new Point(center.X + radius + 36, legendY));

                angle += sweep;
            }
        }

        private static Point PointOnCircle(Point center, double radius, double angleDegrees)
        {
            double radians = angleDegrees * Math.PI / 180;
            return new Point(center.X + radius * Math.Cos(radians), center.Y + radius * Math.Sin(radians));
        }
    }
}
