' Declares Vid4's Friend WithEvents fields for the controls of two tab pages, tpCIOSB2 and
' tpCIOSB3. Each page has a circuit-setup group with four rows of combo boxes and labels, and an
' interface group. The SB2 page also has packet-status, loss-delay and deglitch-setup controls.
' Because only declarations are made here, every field is Nothing until it is assigned, so code
' that reads one must run after it has been set.
Imports VALREVEX.Tui
Imports ValrevexDeviceControls.VALREVEX.Tui
Imports VALREVEX.Defs
Imports VALREVEX.Defs.Params
Imports VALREVEX.VALREVEXNet
Imports VALREVEX.VALREVEXTcpIp
Partial Public Class Vid4
    Inherits UnitBaseControl

    ''' <summary>
    ''' The SB1 suffix ties this radio button to the first board's set, even though it sits in the
    ''' SB2 and SB3 part of the class, so search by suffix rather than by position when renaming.
    ''' </summary>
    Friend WithEvents rb4SB1 As RadioButtonColored
    ''' <summary>
    ''' WithEvents lets methods attach with Handles clauses on these fields. Reassigning a field
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents tpCIOSB2 As System.Windows.Forms.TabPage
    Friend WithEvents grbCctSetup2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are per-page state selectors numbered 1 to 4. The SB2 suffix, not the number, tells
    ''' them apart from the same-numbered controls on the other pages.
    ''' </summary>
    Friend WithEvents LOSState4SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents LOSState3SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents LOSState2SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents LOSState1SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents lblLOSStateSB2 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' The alarm, current-output and current-input fields use running circuit numbers rather than
    ''' page-local ones. On this page they are 5 to 8, while the force and LOS-state fields use 1 to
    ''' 4, so local row 2 pairs with AlarmCct6.
    ''' </summary>
    Friend WithEvents AlarmCct8 As ValrevexControls.valrevexComboBox
    Friend WithEvents AlarmCct7 As ValrevexControls.valrevexComboBox
    Friend WithEvents AlarmCct6 As ValrevexControls.valrevexComboBox
    Friend WithEvents AlarmCct5 As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' Each local circuit has one force-in and one force-out combo box. Local numbers 1 to 4 appear
    ''' out of order in the declarations, so the order here says nothing about layout.
    ''' </summary>
    Friend WithEvents ForceInCct4SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceInCct2SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceInCct1SB2 As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' The current-input and current-output values are labels, not combo boxes, so they can only be
    ''' written from code.
    ''' </summary>
    Friend WithEvents CurrentOutput8 As ValrevexControls.valrevexLabel
    Friend WithEvents CurrentOutput7 As ValrevexControls.valrevexLabel
    Friend WithEvents CurrentOutput6 As ValrevexControls.valrevexLabel
    Friend WithEvents CurrentOutput5 As ValrevexControls.valrevexLabel
    Friend WithEvents lblCct8 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput8 As ValrevexControls.valrevexLabel
    Friend WithEvents lblCct7 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput7 As ValrevexControls.valrevexLabel
    Friend WithEvents lblCct6 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput6 As ValrevexControls.valrevexLabel
    ''' <summary>
    ''' lblCctSB2 sits alongside the per-circuit labels lblCct5 to lblCct8 but has no circuit
    ''' number.
    ''' </summary>
    Friend WithEvents lblCctSB2 As System.Windows.Forms.Label
    Friend WithEvents lblCct5 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput5 As ValrevexControls.valrevexLabel
    Friend WithEvents lblAlarm2 As ValrevexControls.valrevexHeader
    Friend WithEvents lblCurrentOutput2 As ValrevexControls.valrevexHeader
    Friend WithEvents lblCurrentInput2 As ValrevexControls.valrevexHeader
    Friend WithEvents ForceOutCct1SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceOutCct4SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceOutCct2SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents lblForce2 As ValrevexControls.valrevexHeader
    Friend WithEvents ForceInCct3SB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceOutCct3SB2 As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' The interface group pairs the InterfaceTypeCIOSB2 value label with its header.
    ''' </summary>
    Friend WithEvents grbInterfaceSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents InterfaceTypeCIOSB2 As ValrevexControls.valrevexLabel
    Friend WithEvents lblInterfaceTypeCIOSB2 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' The echo, age and period fields are labels that show received packet status.
    ''' </summary>
    Friend WithEvents grbSBPacketStatus2 As System.Windows.Forms.GroupBox
    Friend WithEvents EchoVportSBCio2 As ValrevexControls.valrevexLabel
    Friend WithEvents EchoVnaSBCio2 As ValrevexControls.valrevexLabel
    Friend WithEvents lblEchoVnaSBCio2 As ValrevexControls.valrevexHeader
    Friend WithEvents AgeSBCio2 As ValrevexControls.valrevexLabel
    Friend WithEvents lblAgeSBCio2 As ValrevexControls.valrevexHeader
    Friend WithEvents PeriodSBCio2 As ValrevexControls.valrevexLabel
    Friend WithEvents lblPeriodSBCio2 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' LosDelaySB2 is a combo box and can be edited, while LOSAlertSB2 below is a label and is
    ''' display only.
    ''' </summary>
    Friend WithEvents LosDelaySB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents lblLosDelaySB2 As ValrevexControls.valrevexHeader
    Friend WithEvents LOSAlertSB2 As ValrevexControls.valrevexLabel
    Friend WithEvents lblLOSAlertSB2 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' The deglitch group holds the XTimeSB2 selector, three update-mode check boxes and four radio
    ''' buttons.
    ''' </summary>
    Friend WithEvents grbDeglitchSetup2 As System.Windows.Forms.GroupBox
    Friend WithEvents XTimeSB2 As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' The three update-mode options are check boxes rather than radio buttons, so more than one of
    ''' them can be set at once.
    ''' </summary>
    Friend WithEvents UpdateOnNewSB2 As ValrevexControls.valrevexCheckBox
    Friend WithEvents UpdateOnPollSB2 As ValrevexControls.valrevexCheckBox
    Friend WithEvents UpdatePeriodicSB2 As ValrevexControls.valrevexCheckBox
    ''' <summary>
    ''' rb1SB2 to rb4SB2 follow the same naming as rb4SB1, with one button per number.
    ''' </summary>
    Friend WithEvents rb1SB2 As RadioButtonColored
    Friend WithEvents rb2SB2 As RadioButtonColored
    Friend WithEvents rb3SB2 As RadioButtonColored
    Friend WithEvents rb4SB2 As RadioButtonColored
    Friend WithEvents lblXTimeSB2 As ValrevexControls.valrevexHeader
    Friend WithEvents lblUpdateOnPollSB2 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' The SB3 page repeats the SB2 field set with the suffix changed to SB3 and the running
    ''' circuit numbers shifted by four.
    ''' </summary>
    Friend WithEvents tpCIOSB3 As System.Windows.Forms.TabPage
    Friend WithEvents grbCctSetup3 As System.Windows.Forms.GroupBox
    Friend WithEvents LOSState4SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents LOSState3SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents LOSState2SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents LOSState1SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents lblLOSStateSB3 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' Running numbers 9 to 12 map to local rows 1 to 4. For example, local row 3 pairs with
    ''' AlarmCct11, CurrentInput11 and CurrentOutput11.
    ''' </summary>
    Friend WithEvents AlarmCct12 As ValrevexControls.valrevexComboBox
    Friend WithEvents AlarmCct11 As ValrevexControls.valrevexComboBox
    Friend WithEvents AlarmCct10 As ValrevexControls.valrevexComboBox
    Friend WithEvents AlarmCct9 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceInCct4SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceInCct2SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceInCct1SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents CurrentOutput12 As ValrevexControls.valrevexLabel
    Friend WithEvents CurrentOutput11 As ValrevexControls.valrevexLabel
    Friend WithEvents CurrentOutput10 As ValrevexControls.valrevexLabel
    Friend WithEvents CurrentOutput9 As ValrevexControls.valrevexLabel
    Friend WithEvents lblCct12 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput12 As ValrevexControls.valrevexLabel
    Friend WithEvents lblCct11 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput11 As ValrevexControls.valrevexLabel
    Friend WithEvents lblCct10 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput10 As ValrevexControls.valrevexLabel
    Friend WithEvents lblCctSB3 As System.Windows.Forms.Label
    Friend WithEvents lblCct9 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput9 As ValrevexControls.valrevexLabel
    Friend WithEvents lblAlarm3 As ValrevexControls.valrevexHeader
    Friend WithEvents lblCurrentOutput3 As ValrevexControls.valrevexHeader
    Friend WithEvents lblCurrentInput3 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' As on SB2, local numbers 1 to 4 of the force-out fields are declared out of order.
    ''' </summary>
    Friend WithEvents ForceOutCct4SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceOutCct2SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceOutCct1SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents lblForce3 As ValrevexControls.valrevexHeader
    Friend WithEvents ForceInCct3SB3 As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceOutCct3SB3 As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' The SB3 interface group holds InterfaceTypeCIOSB3, which shows the interface type for this
    ''' page.
    ''' </summary>
    Friend WithEvents grbInterfaceSB3 As System.Windows.Forms.GroupBox
    Friend WithEvents InterfaceTypeCIOSB3 As ValrevexControls.valrevexLabel
End Class
