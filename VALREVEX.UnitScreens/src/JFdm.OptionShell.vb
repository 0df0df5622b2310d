Option Explicit On
Option Strict On

Partial Public Class JFdm
    Inherits UnitBaseControl

End Class
