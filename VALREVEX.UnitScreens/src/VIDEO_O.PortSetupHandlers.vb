' Drives the enabled and visible state of the VIDEO_O unit screen's per-board controls (main
' boards MB1–MB2, sub-boards SB1–SB4) from the values the user picks. Each event handler returns
' at once when Unit is Nothing, casts its sender, reads an integer through ValueTag (falling back
' to 0 if that throws), and then dispatches on the control's Name to the set of controls with the
' same suffix. The periodic-update path is a chain: ticking UpdatePeriodicSBn shows
' grbUpdatePeriodSBn, its VisibleChanged event calls UpdatePeriodicUpdateValues, and that relabels
' four radio buttons from arrays held in their Tag. Every handler swallows exceptions in an empty
' Catch, so any changes made before a failure stay in place.
Option Explicit On
Option Strict On
Imports valrevexObjects
Imports System.Windows.Forms
Imports System.Drawing
Imports ValrevexControls.TabbedForm
Imports VALREVEX.DEFS.VIDEO.Defs
Imports VALREVEX.DEFS.VIDEO_O

Partial Public Class VIDEO_O
    Inherits UnitBaseControl

#Region "Methods"
#Region "Assigned Mode"

#Region "AssignedMode"

    ''' <summary>
    ''' GroupEnabledCheckedChanged: enables or disables the echo group that belongs to the checked group-enabled box
    ''' </summary>
    Private Sub GroupEnabledCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles GroupEnabledMB1.CheckedChanged, GroupEnabledMB2.CheckedChanged, GroupEnabledSB1.CheckedChanged, GroupEnabledSB2.CheckedChanged, GroupEnabledSB3.CheckedChanged, GroupEnabledSB4.CheckedChanged
        Try
            ' With no Unit loaded the handler returns before touching any control, so check-state
            ' changes made then leave the echo groups as they were.
            If Unit Is Nothing Then Return
            ' A sender that is not a valrevexCheckBox throws here, and the catch turns the event
            ' into a no-op.
            Dim c As valrevexCheckBox = CType(sender, valrevexCheckBox)
            ' Each check box maps to the echo group with the same suffix, and the group's
            ' valrevexDisableText is the inverse of Checked; for example, unchecking
            ' GroupEnabledSB3 sets EchoGroupSB3.valrevexDisableText to True. A name that matches
            ' no case changes nothing.
            Select Case c.Name
                Case "GroupEnabledMB1"
                    EchoGroupMB1.valrevexDisableText = Not c.Checked
                Case "GroupEnabledMB2"
                    EchoGroupMB2.valrevexDisableText = Not c.Checked
                Case "GroupEnabledSB1"
                    EchoGroupSB1.valrevexDisableText = Not c.Checked
                Case "GroupEnabledSB2"
                    EchoGroupSB2.valrevexDisableText = Not c.Checked
                Case "GroupEnabledSB3"
                    EchoGroupSB3.valrevexDisableText = Not c.Checked
                Case "GroupEnabledSB4"
                    EchoGroupSB4.valrevexDisableText = Not c.Checked
                Case Else
                    'do nothing
            End Select
        Catch
            'do nothing
        End Try
    End Sub


#End Region  'method region

#End Region  '#region
#Region "Serial Sub-Board"
#Region "Interface Type"
#Region "22 socket"
#Region "Data"
    ''' <summary>
    ''' Sets the check box and its spin box together. When isVisible is True the check box gets
    ''' valrevexDisableText False and the spin box follows the inverse of the check box's Checked
    ''' state. When isVisible is False both get True whatever the check state is.
    ''' </summary>
    Private Sub UpdateEchoGrbBox(ByVal isVisible As Boolean, ByVal myCheckBox As valrevexCheckBox, _
                                 ByVal mySpinBox As valrevexSpinBoxInt)
        Try
            '************************************************************************     
            'Purpose: if the area is visible return the group box to the user, 
            '   else close the group box
            'Inputs:  boolean
            'Outputs: grb
            '************************************************************************  	           
            If isVisible Then
                myCheckBox.valrevexDisableText = False
                ' This reads Checked after the check box has just had its valrevexDisableText
                ' cleared, so a ticked box gives the spin box False and an unticked one gives it
                ' True.
                mySpinBox.valrevexDisableText = Not myCheckBox.Checked
            Else
                myCheckBox.valrevexDisableText = True
                mySpinBox.valrevexDisableText = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' When isDisabled is True, all four VNA/broadcast controls passed in get valrevexDisableText
    ''' True. When it is False, this method does not clear those flags. It calls AssignedModeChanged
    ''' with the sub-board index instead, and does not touch the four control arguments on that
    ''' path.
    ''' </summary>
    Private Sub AssignedModeTypeChanged(ByVal isDisabled As Boolean, _
                                        ByVal mySubBoardIndex As Short, _
                                        ByVal myVnaNum As valrevexSpinBoxInt, _
                                        ByVal myVnaVport As valrevexComboBox, _
                                        ByVal myBrdcNum As valrevexSpinBoxInt, _
                                        ByVal myBrdcVport As valrevexComboBox)
        Try
            '************************************************************************     
            'Purpose: The updates how the types are displayed.
            'Inputs: disabled flag, sub-board index and the VNA/broadcast controls
            'Outputs: modified controls
            'Date   : 6/14/05
            '************************************************************************ 	
            '--Handles Which DAC Configuration Area to Be Visible 

            If isDisabled Then
                ' Inside this branch isDisabled is always True, so each of the four assignments
                ' sets True.
                myVnaNum.valrevexDisableText = isDisabled
                myVnaVport.valrevexDisableText = isDisabled
                myBrdcNum.valrevexDisableText = isDisabled
                myBrdcVport.valrevexDisableText = isDisabled
            Else
                'slave so allow access
                AssignedModeChanged(mySubBoardIndex)
            End If

        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' InterfaceTypeChangedDP: changes what is in the Type's Data area.
    ''' </summary>
    Private Sub InterfaceTypeChangedDP(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles InterfaceTypeDataSB1.TextChanged, InterfaceTypeDataSB2.TextChanged, InterfaceTypeDataSB3.TextChanged, InterfaceTypeDataSB4.TextChanged
        Try
            If Unit Is Nothing Then Return
            ' A sender that is not a valrevexLabel makes this cast throw, and the outer Catch ends
            ' the handler with nothing changed.
            Dim myLabel As valrevexLabel = CType(Sender, valrevexLabel)
            Dim myValue As Integer = 0
            ' If ValueTag throws for the label's current text, myValue stays 0. That value falls
            ' into Case Else below and yields visible = True.
            Try
                myValue = myLabel.ValueTag(myLabel.Text)
            Catch
            End Try
            Dim visible As Boolean
            ' visible is False for 1, 2 and 4 and True for every other value, including 0. For
            ' example, 3 gives True, while 2 gives Not False And Not True, which is False. With
            ' Boolean operands And is a logical and here.
            Select Case myValue
                Case 1
                    visible = False
                Case Else
                    visible = Not (myValue = 2) And Not (myValue = 4)
            End Select

            ' Each sub-board case shows or hides the same thirteen serial-data controls with one
            ' flag. A label name outside the four cases leaves everything unchanged.
            Select Case myLabel.Name
                Case "InterfaceTypeDataSB1"
                    BitRateSB1.Visible = visible
                    ParitySB1.Visible = visible
                    ParityStopBitsSB1.Visible = visible
                    ParityErrorCountSB1.Visible = visible
                    TimeoutSB1.Visible = visible
                    DataOutSB1.Visible = visible
                    HoldTimeSB1.Visible = visible
                    XmtTestSB1.Visible = visible
                    HeadersEnabledSB1.Visible = visible
                    EchoVnaSB1.Visible = visible
                    EchoVportSB1.Visible = visible
                    AgeSB1.Visible = visible
                    PeriodSB1.Visible = visible

                Case "InterfaceTypeDataSB2"
                    BitRateSB2.Visible = visible
                    ParitySB2.Visible = visible
                    ParityStopBitsSB2.Visible = visible
                    ParityErrorCountSB2.Visible = visible
                    TimeoutSB2.Visible = visible
                    DataOutSB2.Visible = visible
                    HoldTimeSB2.Visible = visible
                    XmtTestSB2.Visible = visible
                    HeadersEnabledSB2.Visible = visible
                    EchoVnaSB2.Visible = visible
                    EchoVportSB2.Visible = visible
                    AgeSB2.Visible = visible
                    PeriodSB2.Visible = visible

                Case "InterfaceTypeDataSB3"
                    BitRateSB3.Visible = visible
                    ParitySB3.Visible = visible
                    ParityStopBitsSB3.Visible = visible
                    ParityErrorCountSB3.Visible = visible
                    TimeoutSB3.Visible = visible
                    DataOutSB3.Visible = visible
                    HoldTimeSB3.Visible = visible
                    XmtTestSB3.Visible = visible
                    HeadersEnabledSB3.Visible = visible
                    EchoVnaSB3.Visible = visible
                    EchoVportSB3.Visible = visible
                    AgeSB3.Visible = visible
                    PeriodSB3.Visible = visible

                Case "InterfaceTypeDataSB4"
                    BitRateSB4.Visible = visible
                    ParitySB4.Visible = visible
                    ParityStopBitsSB4.Visible = visible
                    ParityErrorCountSB4.Visible = visible
                    TimeoutSB4.Visible = visible
                    DataOutSB4.Visible = visible
                    HoldTimeSB4.Visible = visible
                    XmtTestSB4.Visible = visible
                    HeadersEnabledSB4.Visible = visible
                    EchoVnaSB4.Visible = visible
                    EchoVportSB4.Visible = visible
                    AgeSB4.Visible = visible
                    PeriodSB4.Visible = visible
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Error Count should only be enabled on a non-even/non-odd
    ''' </summary>
    Private Sub ParityChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ParitySB1.TextChanged, ParitySB2.TextChanged, ParitySB3.TextChanged, ParitySB4.TextChanged, ParityMB1.TextChanged, ParityMB2.TextChanged
        Try
            If Unit Is Nothing Then Return
            ' A sender that is not a valrevexComboBox makes this cast throw, and the outer Catch
            ' ends the handler before any control changes.
            Dim myCombo As valrevexComboBox = CType(sender, valrevexComboBox)
            Dim myvalue As Integer = 0
            Try
                ' The combo is read through ComboBox.Text; if ValueTag throws, myvalue stays 0.
                myvalue = myCombo.ValueTag(CType(myCombo, ComboBox).Text)
            Catch
            End Try
            ' Only value 1 sets the matching error-count control's valrevexDisableText to True.
            ' Every other value, including the fallback 0, sets it to False.
            Dim disable As Boolean = (myvalue = 1)
            Select Case CType(myCombo, Control).Name
                Case "ParitySB1"
                    ParityErrorCountSB1.valrevexDisableText = disable
                Case "ParitySB2"
                    ParityErrorCountSB2.valrevexDisableText = disable
                Case "ParitySB3"
                    ParityErrorCountSB3.valrevexDisableText = disable
                Case "ParitySB4"
                    ParityErrorCountSB4.valrevexDisableText = disable
                Case "ParityMB1"
                    ParityErrorCountMB1.valrevexDisableText = disable
                Case "ParityMB2"
                    ParityErrorCountMB2.valrevexDisableText = disable
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hold Time should only be enabled on  a Strobe/Zeroed/None
    ''' </summary>
    Private Sub DataOutChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles DataOutSB1.TextChanged, DataOutSB2.TextChanged, DataOutSB3.TextChanged, DataOutSB4.TextChanged
        Try
            If Unit Is Nothing Then Return
            Dim myCombo As valrevexComboBox = CType(sender, valrevexComboBox)
            Dim myvalue As Integer = 0
            Try
                myvalue = myCombo.ValueTag(CType(myCombo, ComboBox).Text)
            Catch
            End Try
            ' Value 1 or 4 sets the hold-time control's valrevexDisableText to True; 0, 2, 3 and
            ' anything else set it to False. For example, picking an entry whose ValueTag is 4 on
            ' DataOutSB2 sets HoldTimeSB2.valrevexDisableText to True.
            Dim disable As Boolean = (myvalue = 1) _
                        Or (myvalue = 4)
            Select Case CType(myCombo, Control).Name
                Case "DataOutSB1"
                    HoldTimeSB1.valrevexDisableText = disable
                Case "DataOutSB2"
                    HoldTimeSB2.valrevexDisableText = disable
                Case "DataOutSB3"
                    HoldTimeSB3.valrevexDisableText = disable
                Case "DataOutSB4"
                    HoldTimeSB4.valrevexDisableText = disable
            End Select
        Catch
        End Try
    End Sub

#End Region
#End Region
#End Region
#End Region
#End Region
#Region "Serial Sub-Board"
#Region "Command Input/Output"
    ''' <summary>
    ''' Changes the visibility of the appropriate controls for Input , output or input/output pins
    ''' </summary>
    Private Sub InterfaceTypeChangedCIO(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles InterfaceTypeCIOSB1.TextChanged, InterfaceTypeCIOSB2.TextChanged, InterfaceTypeCIOSB3.TextChanged, InterfaceTypeCIOSB4.TextChanged
        Try
            ' Exit Sub here has the same effect as Return in the other handlers: no control is
            ' touched while Unit is Nothing.
            If Unit Is Nothing Then Exit Sub

            Dim isInput As Boolean = False
            Dim isOutput As Boolean = False
            Dim myLabel As valrevexLabel = CType(sender, valrevexLabel)

            Dim myValue As Integer = 0
            Try
                ' If ValueTag throws, myValue stays 0, which below leaves both isInput and
                ' isOutput False.
                myValue = myLabel.ValueTag(myLabel.Text)
            Catch
            End Try
            ' Only 2 (input) and 4 (output) set a flag. Value 1 and every other value leave both
            ' False. The two flags are never both True at once.
            Select Case myValue
                Case 1
                    isInput = False
                    isOutput = False
                Case Else
                    'if not disabled or tied high, input or input/output is needed
                    isInput = (myValue = 2)
                    isOutput = (myValue = 4)
            End Select

            Select Case myLabel.Name
                Case "InterfaceTypeCIOSB1"
                    ' When neither flag is set, the three group boxes are hidden and the method
                    ' exits. The ForceIn, ForceOut and LOSState controls inside keep whatever
                    ' Visible values they had before.
                    If (Not (isInput) And Not (isOutput)) Then
                        'Not Cmd In Out
                        grbDeglitchSetup1.Visible = False
                        grbSBPacketStatus1.Visible = False
                        grbCctSetup1.Visible = False
                        Exit Sub
                    End If

                    'Enable Groupboxes
                    grbDeglitchSetup1.Visible = isInput
                    grbSBPacketStatus1.Visible = isOutput

                    'Enable GroupBoxes with CheckBox
                    grbCctSetup1.Visible = True
                    'Enable GroupBoxes with CheckBox
                    ForceInCct1SB1.Visible = isInput
                    ForceInCct2SB1.Visible = isInput
                    ForceInCct3SB1.Visible = isInput
                    ForceInCct4SB1.Visible = isInput

                    ForceOutCct1SB1.Visible = isOutput
                    ForceOutCct2SB1.Visible = isOutput
                    ForceOutCct3SB1.Visible = isOutput
                    ForceOutCct4SB1.Visible = isOutput

                    ' The LOS state boxes and their label appear only for output, alongside the
                    ' ForceOut row.
                    LOSState1SB1.Visible = isOutput
                    LOSState2SB1.Visible = isOutput
                    LOSState3SB1.Visible = isOutput
                    LOSState4SB1.Visible = isOutput
                    lblLOSStateSB1.Visible = isOutput

                Case "InterfaceTypeCIOSB2"
                    If (Not (isInput) And Not (isOutput)) Then
                        'Not Cmd In Out
                        grbDeglitchSetup2.Visible = False
                        grbSBPacketStatus2.Visible = False
                        grbCctSetup2.Visible = False
                        Exit Sub
                    End If
                    'Enable Groupboxes
                    grbDeglitchSetup2.Visible = isInput
                    grbSBPacketStatus2.Visible = isOutput

                    'Enable GroupBoxes with CheckBox
                    grbCctSetup2.Visible = True
                    'Enable GroupBoxes with CheckBox
                    ForceInCct1SB2.Visible = isInput
                    ForceInCct2SB2.Visible = isInput
                    ForceInCct3SB2.Visible = isInput
                    ForceInCct4SB2.Visible = isInput

                    ForceOutCct1SB2.Visible = isOutput
                    ForceOutCct2SB2.Visible = isOutput
                    ForceOutCct3SB2.Visible = isOutput
                    ForceOutCct4SB2.Visible = isOutput

                    LOSState1SB2.Visible = isOutput
                    LOSState2SB2.Visible = isOutput
                    LOSState3SB2.Visible = isOutput
                    LOSState4SB2.Visible = isOutput
                    lblLOSStateSB2.Visible = isOutput

                Case "InterfaceTypeCIOSB3"
                    If (Not (isInput) And Not (isOutput)) Then
                        'Not Cmd In Out
                        grbDeglitchSetup3.Visible = False
                        grbSBPacketStatus3.Visible = False
                        grbCctSetup3.Visible = False
                        Exit Sub
                    End If
                    'Enable Groupboxes
                    grbDeglitchSetup3.Visible = isInput
                    grbSBPacketStatus3.Visible = isOutput

                    'Enable GroupBoxes with CheckBox
                    grbCctSetup3.Visible = True
                    'Enable GroupBoxes with CheckBox
                    ForceInCct1SB3.Visible = isInput
                    ForceInCct2SB3.Visible = isInput
                    ForceInCct3SB3.Visible = isInput
                    ForceInCct4SB3.Visible = isInput

                    ForceOutCct1SB3.Visible = isOutput
                    ForceOutCct2SB3.Visible = isOutput
                    ForceOutCct3SB3.Visible = isOutput
                    ForceOutCct4SB3.Visible = isOutput

                    LOSState1SB3.Visible = isOutput
                    LOSState2SB3.Visible = isOutput
                    LOSState3SB3.Visible = isOutput
                    LOSState4SB3.Visible = isOutput
                    lblLOSStateSB3.Visible = isOutput

                Case "InterfaceTypeCIOSB4"
                    ' SB4 uses If/Else instead of Exit Sub, which gives the same visible result as
                    ' the other three cases.
                    If (Not (isInput) And Not (isOutput)) Then
                        'Not Cmd In Out
                        grbDeglitchSetup4.Visible = False
                        grbSBPacketStatus4.Visible = False
                        grbCctSetup4.Visible = False
                    Else
                        'Enable Groupboxes
                        grbDeglitchSetup4.Visible = isInput
                        grbSBPacketStatus4.Visible = isOutput

                        'Enable GroupBoxes with CheckBox
                        grbCctSetup4.Visible = True
                        'Enable GroupBoxes with CheckBox
                        ForceInCct1SB4.Visible = isInput
                        ForceInCct2SB4.Visible = isInput
                        ForceInCct3SB4.Visible = isInput
                        ForceInCct4SB4.Visible = isInput

                        ForceOutCct1SB4.Visible = isOutput
                        ForceOutCct2SB4.Visible = isOutput
                        ForceOutCct3SB4.Visible = isOutput
                        ForceOutCct4SB4.Visible = isOutput

                        LOSState1SB4.Visible = isOutput
                        LOSState2SB4.Visible = isOutput
                        LOSState3SB4.Visible = isOutput
                        LOSState4SB4.Visible = isOutput
                        lblLOSStateSB4.Visible = isOutput
                    End If
            End Select
        Catch
            'do nothing
        End Try
    End Sub
#End Region
#End Region
#Region "Mini BuB"
#End Region

#Region "Periodic Packet Updates"

    ''' <summary>
    ''' Ticking a box sets the matching pUpdatePeriod control's valrevexDisableText to False and
    ''' shows its period group; unticking does the opposite. Showing the group raises its
    ''' VisibleChanged event, which is what refreshes the radio-button labels.
    ''' </summary>
    Private Sub UpdatePeriodicCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles UpdatePeriodicSB1.CheckedChanged, UpdatePeriodicSB2.CheckedChanged, UpdatePeriodicSB3.CheckedChanged, UpdatePeriodicSB4.CheckedChanged
        Try
            'Handle Area Change
            If Unit Is Nothing Then Exit Sub

            'Enable or disable time 
            Dim myCheckBox As valrevexCheckBox = CType(sender, valrevexCheckBox)

            ' When the check box itself has valrevexDisableText True, its period controls keep
            ' their current state whatever Checked becomes.
            If Not myCheckBox.valrevexDisableText Then

                Select Case myCheckBox.Name
                    Case "UpdatePeriodicSB1"
                        pUpdatePeriodSB1.valrevexDisableText = Not myCheckBox.Checked
                        grbUpdatePeriodSB1.Visible = myCheckBox.Checked
                    Case "UpdatePeriodicSB2"
                        pUpdatePeriodSB2.valrevexDisableText = Not myCheckBox.Checked
                        grbUpdatePeriodSB2.Visible = myCheckBox.Checked
                    Case "UpdatePeriodicSB3"
                        pUpdatePeriodSB3.valrevexDisableText = Not myCheckBox.Checked
                        grbUpdatePeriodSB3.Visible = myCheckBox.Checked
                    Case "UpdatePeriodicSB4"
                        pUpdatePeriodSB4.valrevexDisableText = Not myCheckBox.Checked
                        grbUpdatePeriodSB4.Visible = myCheckBox.Checked
                End Select
            End If
        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' This handler carries no Handles clause, so it responds to events only when attached with
    ''' AddHandler. It refreshes the labels only when both the XTime combo and its period group are
    ''' visible. A hidden group is refreshed later by grbUpdatePeriod_VisibleChanged when it is
    ''' shown.
    ''' </summary>
    Private Sub XTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub

            Dim myComboBox As valrevexComboBox = CType(sender, valrevexComboBox)
            ' Control.Visible reads False when any parent container is hidden, so a combo on a
            ' hidden page does nothing here.
            If CType(myComboBox, Control).Visible Then
                Select Case CType(myComboBox, Control).Name
                    Case "XTimeSB1"
                        If grbUpdatePeriodSB1.Visible = True Then Me.UpdatePeriodicUpdateValues(1)
                    Case "XTimeSB2"
                        If grbUpdatePeriodSB2.Visible = True Then Me.UpdatePeriodicUpdateValues(2)
                    Case "XTimeSB3"
                        If grbUpdatePeriodSB3.Visible = True Then Me.UpdatePeriodicUpdateValues(3)
                    Case "XTimeSB4"
                        If grbUpdatePeriodSB4.Visible = True Then Me.UpdatePeriodicUpdateValues(4)
                End Select
            End If
        Catch
        End Try
    End Sub

    Private Sub grbUpdatePeriod_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grbUpdatePeriodSB1.VisibleChanged, grbUpdatePeriodSB2.VisibleChanged, grbUpdatePeriodSB3.VisibleChanged, grbUpdatePeriodSB4.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub

            ' A sender that is not a GroupBox makes this cast throw, and the outer Catch ends the
            ' handler.
            Dim myGroupBox As GroupBox = CType(sender, GroupBox)

            ' Only the change to visible refreshes the labels; hiding a group leaves its
            ' radio-button text as it was.
            If myGroupBox.Visible Then
                Select Case myGroupBox.Name
                    Case "grbUpdatePeriodSB1"
                        UpdatePeriodicUpdateValues(1)
                    Case "grbUpdatePeriodSB2"
                        UpdatePeriodicUpdateValues(2)
                    Case "grbUpdatePeriodSB3"
                        UpdatePeriodicUpdateValues(3)
                    Case "grbUpdatePeriodSB4"
                        UpdatePeriodicUpdateValues(4)
                End Select


            End If
        Catch
            'Do Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Each radio button's Tag must hold an Array with one entry per XTime item. The combo's
    ''' SelectedIndex picks the entry used as that button's Text. For example, with
    ''' XTimeSB2.SelectedIndex = 3, rb1SB2 through rb4SB2 each take element 3 of their own Tag
    ''' array.
    ''' </summary>
    Private Sub UpdatePeriodicUpdateValues(ByVal sbNum As Short)
        '************************************************************************     
        'Purpose: Updates Values in PeriodicUpdate Area
        'Inputs: 
        'Outputs: 
        'Revisions and Notes: Needs to be called every time XTime is changed
        'Date   : 12/13/06
        '************************************************************************ 
        Try
            If Unit Is Nothing Then Exit Sub
            Dim xTime As Integer

            ' An sbNum outside 1 to 4 matches no case, and nothing changes.
            Select Case sbNum
                Case 1
                    xTime = XTimeSB1.SelectedIndex
                    ' With no selection SelectedIndex is -1 and GetValue throws; a Nothing Tag
                    ' also throws here. Both end in the Catch. The buttons are set in order, so a
                    ' short array on a later button leaves the earlier buttons already relabelled.
                    rb1SB1.Text = CType(rb1SB1.Tag, Array).GetValue(xTime).ToString
                    rb2SB1.Text = CType(rb2SB1.Tag, Array).GetValue(xTime).ToString
                    rb3SB1.Text = CType(rb3SB1.Tag, Array).GetValue(xTime).ToString
                    rb4SB1.Text = CType(rb4SB1.Tag, Array).GetValue(xTime).ToString
                Case 2
                    ' Sub-boards 2 to 4 repeat the same lookup against their own XTime combo and
                    ' radio buttons, so each sub-board's labels depend only on its own selection.
                    xTime = XTimeSB2.SelectedIndex
                    rb1SB2.Text = CType(rb1SB2.Tag, Array).GetValue(xTime).ToString
                    rb2SB2.Text = CType(rb2SB2.Tag, Array).GetValue(xTime).ToString
                    rb3SB2.Text = CType(rb3SB2.Tag, Array).GetValue(xTime).ToString
                    rb4SB2.Text = CType(rb4SB2.Tag, Array).GetValue(xTime).ToString

                Case 3
                    xTime = XTimeSB3.SelectedIndex
                    rb1SB3.Text = CType(rb1SB3.Tag, Array).GetValue(xTime).ToString
                    rb2SB3.Text = CType(rb2SB3.Tag, Array).GetValue(xTime).ToString
                    rb3SB3.Text = CType(rb3SB3.Tag, Array).GetValue(xTime).ToString
                    rb4SB3.Text = CType(rb4SB3.Tag, Array).GetValue(xTime).ToString
                Case 4
                    xTime = XTimeSB4.SelectedIndex
                    rb1SB4.Text = CType(rb1SB4.Tag, Array).GetValue(xTime).ToString
                    rb2SB4.Text = CType(rb2SB4.Tag, Array).GetValue(xTime).ToString
                    rb3SB4.Text = CType(rb3SB4.Tag, Array).GetValue(xTime).ToString
                    rb4SB4.Text = CType(rb4SB4.Tag, Array).GetValue(xTime).ToString
            End Select

        Catch
            'Do Nothing
        End Try
    End Sub
#End Region

End Class
