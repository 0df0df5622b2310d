Option Strict On
Option Explicit On

<CLSCompliant(False)>
Partial Public Class Eth1000
  Inherits UnitBaseControl

End Class
