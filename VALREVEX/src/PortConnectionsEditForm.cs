/*
 * Private state that the connection dialog's handlers share for drawing, localized text and
 * tracking the phone number.
 */
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
	public partial class PortConnectionsEditForm : Form
    {
        /// <summary>
        /// Lets the location name keep copying the phone number until the user edits the name.
        /// </summary>
        private string m_LastModemNumber;
        private Font m_AddressFont;
        private StringFormat m_AddressFormat;
        private System.Resources.ResourceManager LocRM;
    }
}
