Imports VALREVEX.Defs
Imports VALREVEX.Convert
''' <summary>
''' No members here; the designer part sets the base class and labels.
''' </summary>
Partial Public Class VM40


End Class
