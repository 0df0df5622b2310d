Imports System.Xml.Serialization
Imports Common
Imports Defs
Partial Public Class CDAXv3

    Inherits UnitBaseControl

End Class
