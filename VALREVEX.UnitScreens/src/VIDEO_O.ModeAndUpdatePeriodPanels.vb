' Declares the Windows Forms group boxes and valrevexRadioGroupBox fields for one part of this
' UnitBaseControl-derived control, covering a video signal box, assigned mode type boxes and
' update period boxes, each WithEvents so Handles clauses in the class can bind to them.
Partial Class VIDEO_O
    Inherits UnitBaseControl

    Friend WithEvents grbVideoSignal As System.Windows.Forms.GroupBox
    Friend WithEvents AssignedModeTypeMB1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Assigning a new control to a WithEvents field moves its Handles-bound handlers to that
    ''' control, so replace controls through these fields.
    ''' </summary>
    Friend WithEvents pAssignedModeTypeMB1 As valrevexRadioGroupBox
    Friend WithEvents AssignedModeTypeMB2 As System.Windows.Forms.GroupBox
    Friend WithEvents pAssignedModeTypeMB2 As valrevexRadioGroupBox
    Friend WithEvents AssignedModeTypeSB1 As System.Windows.Forms.GroupBox
    Friend WithEvents pAssignedModeTypeSB1 As valrevexRadioGroupBox
    Friend WithEvents AssignedModeTypeSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents pAssignedModeTypeSB2 As valrevexRadioGroupBox
    Friend WithEvents AssignedModeTypeSB3 As System.Windows.Forms.GroupBox
    Friend WithEvents pAssignedModeTypeSB3 As valrevexRadioGroupBox
    Friend WithEvents AssignedModeTypeSB4 As System.Windows.Forms.GroupBox
    Friend WithEvents pAssignedModeTypeSB4 As valrevexRadioGroupBox
    ''' <summary>
    ''' Update period radio groups cover only SB1 to SB4, while mode type groups also cover MB1 and
    ''' MB2.
    ''' </summary>
    Friend WithEvents pUpdatePeriodSB1 As valrevexRadioGroupBox
    Friend WithEvents pUpdatePeriodSB2 As valrevexRadioGroupBox
    Friend WithEvents pUpdatePeriodSB3 As valrevexRadioGroupBox
    Friend WithEvents pUpdatePeriodSB4 As valrevexRadioGroupBox
    Friend WithEvents grbUpdatePeriodSB1 As System.Windows.Forms.GroupBox
    Friend WithEvents grbUpdatePeriodSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents grbUpdatePeriodSB3 As System.Windows.Forms.GroupBox
    Friend WithEvents grbUpdatePeriodSB4 As System.Windows.Forms.GroupBox
End Class
