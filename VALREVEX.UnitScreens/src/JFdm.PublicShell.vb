''' <summary>
''' All controls and their valrevexDpName bindings are built in the designer partial.
''' </summary>
Public Class JFdm

End Class
