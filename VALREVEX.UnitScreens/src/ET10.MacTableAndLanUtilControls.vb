' Declares Friend WithEvents control fields of ET10 for the MAC table and LAN utilization items,
' so Handles clauses anywhere in the partial class can bind to their events.
Partial Class ET10
    Inherits UnitBaseControl

    Friend WithEvents clrMacTbl As valrevexCheckBox
    Friend WithEvents lblEntries As valrevexHeader
    Friend WithEvents Entries As valrevexLabel
    Friend WithEvents AgingTime As valrevexComboBox
    Friend WithEvents lblAgeingTime As valrevexHeader
    Friend WithEvents LanUtilIn As valrevexLabel
    Friend WithEvents lblLanInUtil As valrevexHeader
    Friend WithEvents LanUtilOut As valrevexLabel
    Friend WithEvents lblLanOutUtil As valrevexHeader
    Friend WithEvents LocStatus1 As valrevexLabel
    ''' <summary>
    ''' Unlike its neighbouring fields, this one is a standard Windows Forms Label rather than a
    ''' valrevex control.
    ''' </summary>
    Friend WithEvents Aging1 As System.Windows.Forms.Label
    Friend WithEvents LanUtil As valrevexLabel
    Friend WithEvents lblLanUtil As valrevexHeader
    Friend WithEvents jvtDataTable As valrevexJvtData
End Class
