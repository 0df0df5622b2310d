Option Strict On
Imports VALREVEX.Service
Imports Defs
Imports ValrevexControls
Imports ValrevexObjects

Partial Public Class Eth1000
    Inherits UnitBaseControl

#Region " Control Methods "

#Region " Unit Created/Deleted "

#End Region

#Region " Attached/Detached to Unit "

#Region " Data "
#End Region

#Region " Methods "
#End Region

#Region " Event Handlers "
#End Region

#End Region

#End Region

End Class
