' Declares, for one part of the SERV2S partial class built on UnitBaseControl, the Friend
' WithEvents fields holding its labels, text boxes, group boxes and check box, so that code
' elsewhere in the assembly can set them and handle their events.
Partial Class SERV2S
    Inherits UnitBaseControl

    Friend WithEvents lblNodeNumber As System.Windows.Forms.Label
    Friend WithEvents lblRingNumber As System.Windows.Forms.Label
    Friend WithEvents lblSecondaryMaster As System.Windows.Forms.Label
    Friend WithEvents lblPrimaryMaster As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents moves any Handles-clause handlers to the new control whenever this field is
    ''' reassigned; until it is assigned, the field is Nothing.
    ''' </summary>
    Friend WithEvents LocalTime As valrevexTextBox
    Friend WithEvents LocalDate As valrevexTextBox
    ''' <summary>
    ''' This is a standard Windows Forms TextBox, not the valrevexTextBox type used for LocalTime
    ''' and LocalDate.
    ''' </summary>
    Friend WithEvents NmsDataPort As System.Windows.Forms.TextBox
    Friend WithEvents lblNMSDataTCPPort As System.Windows.Forms.Label
    Friend WithEvents SecondaryMasterNode As valrevexLabel
    Friend WithEvents SecondaryMasterRing As valrevexLabel
    Friend WithEvents PrimaryMasterNode As valrevexLabel
    Friend WithEvents PrimaryMasterRing As valrevexLabel
    Friend WithEvents grbSecurityConfig As System.Windows.Forms.GroupBox
    Friend WithEvents RetrieveConfig As valrevexCheckBox
    Friend WithEvents lblNtpSource As System.Windows.Forms.Label
    Friend WithEvents NTPSource As valrevexLabel
    Friend WithEvents SecondaryRadius As valrevexLabel
    Friend WithEvents PrimaryRadius As valrevexLabel
    Friend WithEvents lblRadiusStatus As valrevexHeader
    Friend WithEvents grbOSImage As System.Windows.Forms.GroupBox
    Friend WithEvents ActiveOSImage As valrevexLabel
    Friend WithEvents lblOSImageInactive As valrevexHeader
    Friend WithEvents lblOSImageActive As valrevexHeader
    Friend WithEvents InactiveOSImage As valrevexLabel
    Friend WithEvents Package2VersInt As valrevexLabel
    Friend WithEvents Package1VersInt As valrevexLabel
    ''' <summary>
    ''' As a plain Label, its text can be set only from code, never typed by the user.
    ''' </summary>
    Friend WithEvents UnitModeRO As System.Windows.Forms.Label
    Friend WithEvents ValrevexTextBox6 As valrevexTextBox
End Class
