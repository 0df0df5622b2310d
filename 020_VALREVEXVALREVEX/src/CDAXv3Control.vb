Imports System.Xml.Serialization
Imports Common
Imports Defs
<System.CLSCompliant(False)> _
Partial Public Class CDAXv3

    Inherits UnitBaseControl

End Class
