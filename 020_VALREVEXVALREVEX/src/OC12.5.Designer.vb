Imports valrevexObjects.Labels
Imports valrevexObjects.UDTs

Partial Class OC12
    Inherits UnitBaseControl

End Class
