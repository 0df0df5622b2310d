''' <summary>
''' Declares an empty public class Evolution, which implicitly inherits Object.
''' </summary>
Public Class Evolution
End Class
