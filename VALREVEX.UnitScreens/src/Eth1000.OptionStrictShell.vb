Option Strict On
Option Explicit On

Partial Public Class Eth1000
  Inherits UnitBaseControl

End Class
