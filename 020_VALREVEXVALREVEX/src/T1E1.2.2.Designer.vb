Imports ValrevexControls.Ctrls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class T1E1
    Inherits UnitBaseControl

End Class
