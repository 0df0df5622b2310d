Partial Class OC12b
    Inherits ValrevexControls.UnitBaseControl

End Class
