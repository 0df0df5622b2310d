' Declares controls for two kinds of panel: two plain GroupBox fields for assigned mode type (SB2
' and SB4 only), and, for each of SB1 to SB4, a GroupBox plus a valrevexRadioGroupBox for update
' period, all WithEvents so Handles clauses can bind their events.
Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    Friend WithEvents AssignedModeTypeSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents AssignedModeTypeSB4 As System.Windows.Forms.GroupBox
    Friend WithEvents pUpdatePeriodSB1 As valrevexRadioGroupBox
    Friend WithEvents pUpdatePeriodSB2 As valrevexRadioGroupBox
    Friend WithEvents pUpdatePeriodSB3 As valrevexRadioGroupBox
    Friend WithEvents pUpdatePeriodSB4 As valrevexRadioGroupBox
    Friend WithEvents grbUpdatePeriodSB4 As System.Windows.Forms.GroupBox
    Friend WithEvents grbUpdatePeriodSB3 As System.Windows.Forms.GroupBox
    Friend WithEvents grbUpdatePeriodSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents grbUpdatePeriodSB1 As System.Windows.Forms.GroupBox
End Class
