Imports VALREVEX
Imports ValrevexObjects

Partial Public Class valrevexTsiOC12
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

End Class
