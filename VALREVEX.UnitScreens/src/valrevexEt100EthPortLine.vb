' Written for the build: Eth100 and Eth1000 place this control (the port line of their port pages)
' but it did not ship. It is a valrevexLabel showing the port's datapoint (valrevexDpName, PortSelect
' on both screens) at the item of the port the page shows, with the settings the designers give it.
Public Class valrevexEt100EthPortLine
    Inherits valrevexLabel

    ''' <summary>The unit type the line belongs to ("ET100" on both screens).</summary>
    Public Property UnitType As String

    ''' <summary>The datapoint holding the port's MDI mode, and whether the line shows it (Eth100
    ''' shows it on the statistics page only).</summary>
    Public Property valrevexMdiModeName As String
    Public Property valrevexShowMdi As Boolean

    ''' <summary>The item of the datapoint, under the two names the designers and screens use.</summary>
    Public Property vcidpArrayIndex As Short
        Get
            Return CShort(valrevexDpArrayIndex)
        End Get
        Set(value As Short)
            valrevexDpArrayIndex = value
        End Set
    End Property

    Public Property dpArrayIndex As Short
        Get
            Return CShort(valrevexDpArrayIndex)
        End Get
        Set(value As Short)
            valrevexDpArrayIndex = value
        End Set
    End Property

End Class
