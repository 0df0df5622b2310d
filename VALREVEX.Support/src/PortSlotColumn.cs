using System;

namespace VALREVEX
{
    /// <summary>
    /// Letters of the CBW port columns. Column 0 is the main port "X", columns 1 and up are the
    /// CBW ports "A", "B", ...; a port of -1 gives "?". With full set the name is written out
    /// ("Port X", "CBW-A"), as the context menus and help texts of the TSI controls show it.
    /// </summary>
    public class PortSlotColumn
    {
        public static string GetCbwLetter(int port, bool full)
        {
            string letter = (port == 0) ? "X" : Convert.ToChar(64 + port).ToString();
            if (!full)
                return letter;
            return (port == 0 ? "Port " : "CBW-") + letter;
        }
    }

    /// <summary>
    /// The SDH (STM) controls name the same letters through this class.
    /// </summary>
    public class PortSlotColumnSdh : PortSlotColumn
    {
    }

    public class CChanModeSlot
    {
        public enum ChanModes
        {
            cmInvalid
        }
    }
}
