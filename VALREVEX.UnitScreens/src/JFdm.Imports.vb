Imports System.Data.OleDb
Imports valrevexObjects
Imports ValrevexControls
Imports System.Drawing.Printing
Imports System.Resources
Imports System.Data.Odbc

Partial Public Class JFdm
    Inherits UnitBaseControl

#Region "properties"

#End Region

End Class
