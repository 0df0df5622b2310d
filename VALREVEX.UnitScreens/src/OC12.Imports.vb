Imports valrevexObjects.Labels
Imports valrevexObjects.UDTs
Imports valrevexObjects.valrevexEnumerations.valrevexUnitCardTypes
Imports valrevexObjects.valrevexEnumerations.vcislottype

Partial Public Class OC12
    Inherits UnitBaseControl

#Region "Public Methods"


#End Region

End Class
