''' <summary>
''' Declares ET10 as a public class; no members are defined here.
''' </summary>
Public Class ET10

End Class
