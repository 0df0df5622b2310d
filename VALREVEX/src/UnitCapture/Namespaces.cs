// Namespaces the capture forms import (using directives) and from which they use no type.
namespace VistaControls
{
}

namespace VistaControls.Scheduling
{
}

namespace ValrevexControls
{
}

namespace VALREVEX.Logging
{
}
