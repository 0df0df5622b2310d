namespace VALREVEX
{
    /// <summary>
    /// The main window as the engine and CEntry see it.
    /// </summary>
    public interface IClientForm
    {
        /// <summary>
        /// True once the window is disposed (Form.Disposed is an event, so MainForm implements
        /// this explicitly).
        /// </summary>
        bool Disposed { get; }

        /// <summary>
        /// A command from outside the window, e.g. "select-unit:&lt;unit&gt;" from a second
        /// instance.
        /// </summary>
        void UserMessage(string message);
    }
}
