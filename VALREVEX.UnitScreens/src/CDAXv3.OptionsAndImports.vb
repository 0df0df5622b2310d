Option Strict Off
Option Explicit On
Imports VALREVEX.valrevexBaseSystem
Imports Defs
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Drawing
Imports VALREVEX.Helpers


Partial Public Class CDAXv3
    Inherits UnitBaseControl

#Region "Constructor"

#End Region

End Class
