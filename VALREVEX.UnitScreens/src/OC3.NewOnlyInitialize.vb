' Constructs the base first, since InitializeComponent resizes its inherited lblUnitName and
' lblHelp.
Partial Public Class OC3
    Inherits UnitBaseControl

    Public Sub New()
        MyBase.new()
        Me.InitializeComponent()
    End Sub
End Class
