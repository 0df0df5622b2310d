' Declares, as another part of VM40, the WithEvents fields for a mode label, a context menu with
' two items, and in/out usage labels in two numbered Spe sets and four numbered Vp sets, each with
' plain and Mbs forms.
Imports VALREVEX.VALREVEX.valrevexLib

Partial Class VM40
    Inherits UnitBaseControl

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in VM40 bind to these controls' events.
    ''' </summary>
    Friend WithEvents lblUsageMode As System.Windows.Forms.Label
    Friend WithEvents cmUsage As System.Windows.Forms.ContextMenu
    Friend WithEvents cmUsageMbs As System.Windows.Forms.MenuItem
    Friend WithEvents cmUsagePer As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Each Spe number, 1 or 2, has four labels: In, Out, InMbs and OutMbs.
    ''' </summary>
    Friend WithEvents SpeUsageOut2 As valrevexLabel
    Friend WithEvents SpeUsageIn2 As valrevexLabel
    Friend WithEvents SpeUsageOut1 As valrevexLabel
    Friend WithEvents SpeUsageIn1 As valrevexLabel
    Friend WithEvents SpeUsageInMbs2 As valrevexLabel
    Friend WithEvents SpeUsageInMbs1 As valrevexLabel
    Friend WithEvents SpeUsageOutMbs2 As valrevexLabel
    Friend WithEvents SpeUsageOutMbs1 As valrevexLabel
    ''' <summary>
    ''' Vp follows the same four-label pattern for numbers 1 to 4.
    ''' </summary>
    Friend WithEvents VpUsageOut4 As valrevexLabel
    Friend WithEvents VpUsageIn4 As valrevexLabel
    Friend WithEvents VpUsageOut3 As valrevexLabel
    Friend WithEvents VpUsageIn3 As valrevexLabel
    Friend WithEvents VpUsageOut2 As valrevexLabel
    Friend WithEvents VpUsageIn2 As valrevexLabel
    Friend WithEvents VpUsageOut1 As valrevexLabel
    Friend WithEvents VpUsageIn1 As valrevexLabel
    Friend WithEvents VpUsageInMbs4 As valrevexLabel
    Friend WithEvents VpUsageInMbs3 As valrevexLabel
    Friend WithEvents VpUsageInMbs2 As valrevexLabel
    Friend WithEvents VpUsageInMbs1 As valrevexLabel
    Friend WithEvents VpUsageOutMbs4 As valrevexLabel
    Friend WithEvents VpUsageOutMbs3 As valrevexLabel
    Friend WithEvents VpUsageOutMbs2 As valrevexLabel
    Friend WithEvents VpUsageOutMbs1 As valrevexLabel
End Class
