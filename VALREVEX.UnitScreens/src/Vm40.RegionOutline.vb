#Region "Imports statements"

Imports System.Windows.Forms
Imports VALREVEX.valrevexControls
Imports VALREVEX.valrevexDefs
Imports VALREVEX.ValrevexObjects.ControlNames

#End Region

Partial Public Class VM40
   Inherits UnitBaseControl

#Region "  Member Variables "

#End Region

#Region "  Private Methods "

#End Region

#Region "  Public Methods "

#End Region

#Region "  Public Properties "

#End Region

#Region "  valrevexDisplayPoint Event Handlers / Definitions "

#End Region

End Class
