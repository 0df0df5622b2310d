Option Strict Off
Option Explicit On

Imports VALREVEX.Service.Data

#Region "DataGroup Class"
Public Class DataGroup
    Public Disabled As Boolean              'Disabled as Disabled group
    Public Subscribed As Boolean            'Indicates the group is a group subscribed by usercontrols
    Public Name As String

#Region "DataGroup Functions"
    ''' <summary>
    ''' Clears every field, so the group is no longer subscribed or disabled and has no name.
    ''' </summary>
    Public Sub Reset()
        Subscribed = False
        Disabled = False
        Name = Nothing
    End Sub
#End Region

End Class

#End Region
