using System.Windows;
using System.Windows.Controls;

namespace TrafficAnalyser
{
    /// <summary>
    /// A static class used to hold routed events that are used across multiple UI controls 
    /// to prevent cross references between UIs.
    /// </summary>
    public static class RoutedEvents
    {
        /// <summary>
        /// Registered once here, with ParameterSelector as owner, so both selectors raise the same
        /// event with no cross reference between them.
        /// </summary>
        public static readonly RoutedEvent ItemSelectionChangedEvent = EventManager.RegisterRoutedEvent("ItemSelectionChanged", RoutingStrategy.Bubble, typeof(SelectionChangedEventHandler), typeof(ParameterSelector));
    }
}
