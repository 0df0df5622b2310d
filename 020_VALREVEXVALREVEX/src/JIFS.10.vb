Partial Public Class JIFS

    Inherits UnitBaseControl

End Class
