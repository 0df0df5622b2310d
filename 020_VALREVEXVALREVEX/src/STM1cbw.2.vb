Partial Public Class STM1cbw : Inherits UnitBaseControl

End Class
