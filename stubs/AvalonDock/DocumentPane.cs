// Stand-in for AvalonDock's DocumentPane: a TabControl whose tabs are the DocumentContent items.
using System.Windows.Controls;

namespace AvalonDock
{
    public class DocumentPane : TabControl
    {
    }
}
