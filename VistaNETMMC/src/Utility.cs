/*
 * Two shared patterns split strings that begin with R or G.
 */
using System.Text.RegularExpressions;

namespace Microsoft.ManagementConsole.VistaNET
{
    static class Utility
    {
        public static Regex m_RingRegex = new Regex(@"([RG])(.+)");
        public static Regex m_NodeRegex = new Regex(@"([RG])(.+)/N(.+)");
    }
}
