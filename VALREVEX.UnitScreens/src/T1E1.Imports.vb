Imports ValrevexControls.Ctrls

' repeated on another piece of this class: <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class T1E1
    Inherits UnitBaseControl

End Class
