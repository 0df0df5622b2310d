namespace VALREVEX {
    using System;
    using System.Drawing;

    /// <summary>
    /// Map Icon interface
    /// </summary>
    public interface IMapIcon {
        /// <summary>
        /// Return the point (x,y) of the icon
        /// </summary>
        Point Center { get; }

        /// <summary>
        /// Gets or sets a Boolean value indicating if the icon is being dragged
        /// </summary>
        bool Dragging { get; set; }

        /// <summary>
        /// Saves the position of the icon
        /// </summary>
        /// <param name="ScrollPosition">
        /// The current position of the scroll bar
        /// </param>
        void SavePosition(Point ScrollPosition);

        /// <summary>
        /// Notification from Map that the info regarding the icon could have changed and that it should update its UI
        /// </summary>
        void RefreshInfo();
    }
}
