Imports VALREVEX.VALREVEX
Namespace Global.VALREVEX
''' <summary>
''' Holds all the Constants used in the QuaveVan
''' </summary>
''' <remarks>All Constants must be declared in this file only</remarks>
Partial Class valrevexConstants
End Class
End Namespace
