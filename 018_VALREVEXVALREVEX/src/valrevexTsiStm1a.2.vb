Partial Public Class valrevexTsiStm1a
Inherits System.Windows.Forms.UserControl
Implements DatapointCustomControl

End Class
