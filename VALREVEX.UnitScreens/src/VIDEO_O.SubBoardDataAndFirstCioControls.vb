' Declares the Friend WithEvents fields that hold the controls of VIDEO_O, a partial class
' deriving from UnitBaseControl. The fields form two circuit-setup groups of four circuits each.
' Each circuit has an input label, an output label, and alarm, force-in, force-out and LOS-state
' combo boxes. Alongside them sit a tab control, a deglitch group and a packet-status group.
' Because each field is WithEvents, any handler bound with a Handles clause is detached from the
' old control and attached to the new one whenever the field is reassigned.
Partial Public Class VIDEO_O : Inherits UnitBaseControl
#Region " Windows Form Designer generated code "

    Friend WithEvents lblParityStopBitsSB As valrevexHeader
    Friend WithEvents lblParitySB As valrevexHeader
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' tcCIO and tpCIOSB1 are the tab container and its first page. Group boxes for both
    ''' circuit-setup groups 1 and 2 are declared in this part.
    ''' </summary>
    Friend WithEvents tcCIO As System.Windows.Forms.TabControl
    Friend WithEvents tpCIOSB1 As System.Windows.Forms.TabPage
    Friend WithEvents grbInterfaceSB1 As System.Windows.Forms.GroupBox
    Friend WithEvents InterfaceTypeCIOSB1 As valrevexLabel
    Friend WithEvents lblInterfaceTypeCIOSB1 As valrevexHeader
    Friend WithEvents grbCctSetup1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' LOS-state combos carry a per-group index from 1 to 4 plus an SB suffix, so the same index
    ''' appears again in group 2 (LOSState1SB2). Code that finds these controls by name must include
    ''' the suffix.
    ''' </summary>
    Friend WithEvents LOSState4SB1 As valrevexComboBox
    Friend WithEvents LOSState3SB1 As valrevexComboBox
    Friend WithEvents LOSState2SB1 As valrevexComboBox
    Friend WithEvents LOSState1SB1 As valrevexComboBox
    Friend WithEvents lblLOSStateSB1 As valrevexHeader
    ''' <summary>
    ''' Alarm combos have no SB suffix and are numbered across both groups: AlarmCct1 to 4 here and
    ''' AlarmCct5 to 8 in the second group. Circuit n of group 2 is therefore AlarmCct(n + 4), so
    ''' circuit 3 maps to AlarmCct7. CurrentInput, CurrentOutput and lblCct follow the same
    ''' numbering.
    ''' </summary>
    Friend WithEvents AlarmCct4 As valrevexComboBox
    Friend WithEvents AlarmCct3 As valrevexComboBox
    Friend WithEvents AlarmCct2 As valrevexComboBox
    Friend WithEvents AlarmCct1 As valrevexComboBox
    Friend WithEvents CurrentOutput4 As valrevexLabel
    Friend WithEvents CurrentOutput3 As valrevexLabel
    Friend WithEvents CurrentOutput2 As valrevexLabel
    Friend WithEvents CurrentOutput1 As valrevexLabel
    Friend WithEvents lblCct4 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput4 As valrevexLabel
    Friend WithEvents lblCct3 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput3 As valrevexLabel
    Friend WithEvents lblCct2 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput2 As valrevexLabel
    Friend WithEvents lblCctSB1 As System.Windows.Forms.Label
    Friend WithEvents lblCct1 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput1 As valrevexLabel
    Friend WithEvents lblAlarm1 As valrevexHeader
    Friend WithEvents lblCurrentOutput1 As valrevexHeader
    Friend WithEvents lblCurrentInput1 As valrevexHeader
    ''' <summary>
    ''' Force-in and force-out combos use the SB-suffixed per-group index, so they pair with the
    ''' alarm combos by position: ForceInCct2SB1 goes with AlarmCct2, and ForceInCct2SB2 goes with
    ''' AlarmCct6.
    ''' </summary>
    Friend WithEvents ForceInCct4SB1 As valrevexComboBox
    Friend WithEvents ForceInCct3SB1 As valrevexComboBox
    Friend WithEvents ForceInCct2SB1 As valrevexComboBox
    Friend WithEvents ForceInCct1SB1 As valrevexComboBox
    Friend WithEvents lblForce1 As valrevexHeader
    Friend WithEvents ForceOutCct1SB1 As valrevexComboBox
    Friend WithEvents ForceOutCct2SB1 As valrevexComboBox
    Friend WithEvents ForceOutCct3SB1 As valrevexComboBox
    Friend WithEvents ForceOutCct4SB1 As valrevexComboBox
    Friend WithEvents grbDeglitchSetup1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The four colored radio buttons are declared out of numeric order. Field declaration order
    ''' does not set layout or tab order.
    ''' </summary>
    Friend WithEvents rb3SB1 As RadioButtonColored
    Friend WithEvents rb4SB1 As RadioButtonColored
    Friend WithEvents rb1SB1 As RadioButtonColored
    Friend WithEvents rb2SB1 As RadioButtonColored
    Friend WithEvents XTimeSB1 As valrevexComboBox
    ''' <summary>
    ''' These are three separate check boxes rather than radio buttons, so any combination of
    ''' periodic, on-poll and on-new updating can be selected at the same time.
    ''' </summary>
    Friend WithEvents UpdatePeriodicSB1 As valrevexCheckBox
    Friend WithEvents UpdateOnPollSB1 As valrevexCheckBox
    Friend WithEvents UpdateOnNewSB1 As valrevexCheckBox
    Friend WithEvents lblUpdateOnPollSB1 As valrevexHeader
    Friend WithEvents lblXTimeSB1 As valrevexHeader
    Friend WithEvents grbSBPacketStatus1 As System.Windows.Forms.GroupBox
    Friend WithEvents LosDelaySB1 As valrevexComboBox
    Friend WithEvents LOSAlertSB1 As valrevexLabel
    Friend WithEvents lblLOSAlertSB1 As valrevexHeader
    ''' <summary>
    ''' Age, echo and period values are shown in labels, whereas LosDelaySB1 is a combo box that
    ''' offers a selectable value.
    ''' </summary>
    Friend WithEvents AgeSBCio1 As valrevexLabel
    Friend WithEvents EchoVportSBCio1 As valrevexLabel
    Friend WithEvents EchoVnaSBCio1 As valrevexLabel
    Friend WithEvents PeriodSBCio1 As valrevexLabel
    Friend WithEvents lblLosDelaySB1 As valrevexHeader
    Friend WithEvents lblPeriodSBCio1 As valrevexHeader
    Friend WithEvents lblEchoVnaSBCio1 As valrevexHeader
    Friend WithEvents lblAgeSBCio1 As valrevexHeader
    ''' <summary>
    ''' The second circuit-setup group mirrors the first group's layout for circuits 5 to 8.
    ''' </summary>
    Friend WithEvents grbCctSetup2 As System.Windows.Forms.GroupBox
    Friend WithEvents LOSState4SB2 As valrevexComboBox
    Friend WithEvents LOSState3SB2 As valrevexComboBox
    Friend WithEvents LOSState2SB2 As valrevexComboBox
    Friend WithEvents LOSState1SB2 As valrevexComboBox
    Friend WithEvents lblLOSStateSB2 As valrevexHeader
    Friend WithEvents AlarmCct8 As valrevexComboBox
    Friend WithEvents AlarmCct7 As valrevexComboBox
    Friend WithEvents AlarmCct6 As valrevexComboBox
    Friend WithEvents AlarmCct5 As valrevexComboBox
    Friend WithEvents ForceInCct4SB2 As valrevexComboBox
    Friend WithEvents ForceInCct3SB2 As valrevexComboBox
    Friend WithEvents ForceInCct2SB2 As valrevexComboBox
    Friend WithEvents ForceInCct1SB2 As valrevexComboBox
    Friend WithEvents CurrentOutput8 As valrevexLabel
    Friend WithEvents CurrentOutput7 As valrevexLabel
    Friend WithEvents CurrentOutput6 As valrevexLabel
    Friend WithEvents CurrentOutput5 As valrevexLabel
    Friend WithEvents lblCct8 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput8 As valrevexLabel
    Friend WithEvents lblCct7 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput7 As valrevexLabel
    Friend WithEvents lblCct6 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput6 As valrevexLabel
    Friend WithEvents lblCctSB2 As System.Windows.Forms.Label
    Friend WithEvents lblCct5 As System.Windows.Forms.Label
    Friend WithEvents CurrentInput5 As valrevexLabel
    Friend WithEvents lblForce2 As valrevexHeader
    Friend WithEvents lblAlarm2 As valrevexHeader
    Friend WithEvents lblCurrentOutput2 As valrevexHeader
    Friend WithEvents lblCurrentInput2 As valrevexHeader
    ''' <summary>
    ''' These are declared in the order 1, 4, 3, 2. As with the radio buttons, field order has no
    ''' effect on how the controls behave.
    ''' </summary>
    Friend WithEvents ForceOutCct1SB2 As valrevexComboBox
    Friend WithEvents ForceOutCct4SB2 As valrevexComboBox
    Friend WithEvents ForceOutCct3SB2 As valrevexComboBox
    Friend WithEvents ForceOutCct2SB2 As valrevexComboBox
#End Region

End Class
