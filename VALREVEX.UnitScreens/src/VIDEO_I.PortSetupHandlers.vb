' Keeps the VIDEO_I port setup controls consistent with the values chosen on screen, for four
' SB-numbered ports and two MB parity selectors. Each handler turns the sender's text into a
' numeric tag with ValueTag, picks the matching port's controls by the sender's Name, and then
' shows, hides, enables or greys those controls. The periodic-update controls form a chain:
' ticking UpdatePeriodic shows grbUpdatePeriod, and its VisibleChanged handler, like
' XTime_TextChanged, calls UpdatePeriodicUpdateValues to relabel four radio buttons from arrays
' held in their Tags. Every method swallows all exceptions, and every handler except
' XTime_TextChanged returns at once while Unit is Nothing, so nothing changes before a unit is
' bound.
Option Strict Off
Option Explicit On
Imports VALREVEXControls
Imports VALREVEX.Classes
Partial Public Class VIDEO_I
    Inherits UnitBaseControl

#Region "   *** Begin event handler function region ***"


#Region "   *** Echo Event Functions ***"
    ''' <summary>
    ''' Sets the enabled state of an echo check box and its spin box together. When the group is
    ''' shown, the check box becomes editable and the spin box follows the tick. When the group is
    ''' hidden, both are greyed regardless of the tick.
    ''' </summary>
    Private Sub UpdateEchoGrbBox(isVisible As Boolean, myCheckBox As valrevexCheckBox, mySpinBox As valrevexSpinBoxInt)
        Try
            If isVisible Then
                myCheckBox.valrevexDisableText = False
                ' The spin box is editable only while the box is ticked. For example, visible and
                ' unchecked gives DisableText True on the spin box.
                mySpinBox.valrevexDisableText = Not myCheckBox.Checked
            Else
                myCheckBox.valrevexDisableText = True
                mySpinBox.valrevexDisableText = True
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "   *** Assigned Mode Changed Functions ***"
    ''' <summary>
    ''' Greys all four VNA and broadcast controls when isDisabled is True. Otherwise it never sets
    ''' False on them directly; re-enabling and any other state are left to AssignedModeChanged for
    ''' the given sub-board index.
    ''' </summary>
    Private Sub AssignedModeTypeChanged(isDisabled As Boolean, mySubBoardIndex As Short, _
                                        myVnaNum As valrevexSpinBoxInt, myVnaVport As valrevexComboBox, _
                                        myBrdcNum As valrevexSpinBoxInt, myBrdcVport As valrevexComboBox)
        Try
            If isDisabled Then
                myVnaNum.valrevexDisableText = isDisabled
                myVnaVport.valrevexDisableText = isDisabled
                myBrdcNum.valrevexDisableText = isDisabled
                myBrdcVport.valrevexDisableText = isDisabled
            Else
                AssignedModeChanged(mySubBoardIndex)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the thirteen serial-parameter controls of one SB port according to the
    ''' interface type tag. The sender must be a valrevexLabel; any other type makes DirectCast
    ''' throw, and the catch then leaves every control unchanged.
    ''' </summary>
    Private Sub InterfaceTypeChangedDP(sender As Object, e As EventArgs) _
        Handles InterfaceTypeDataSB1.TextChanged, InterfaceTypeDataSB2.TextChanged, InterfaceTypeDataSB3.TextChanged, InterfaceTypeDataSB4.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim thisControl As valrevexLabel = DirectCast(sender, valrevexLabel)
            Dim index As Integer = 0
            ' A failed ValueTag lookup is swallowed and leaves index at 0, which falls into Case
            ' Else and so makes the controls visible.
            Try : index = thisControl.ValueTag(thisControl.Text) : Catch : End Try
            Dim isVisible As Boolean
            Select Case index
                ' This case is needed because the Case Else formula alone would give True for tag
                ' 1.
                Case 1      'disabled
                    isVisible = False
                Case Else
                    ' Visible for every tag except 1, 2 and 4. For example, tag 3 gives Not False
                    ' And Not False = True, while tag 4 gives Not False And Not True = False.
                    isVisible = Not (index = 2) And Not (index = 4)
            End Select
            ' Routing is by exact control Name, so renaming a designer control silently stops its
            ' port from updating.
            Select Case thisControl.Name
                Case "InterfaceTypeDataSB1"
                    BitRateSB1.Visible = isVisible
                    ParitySB1.Visible = isVisible
                    ParityStopBitsSB1.Visible = isVisible
                    ParityErrorCountSB1.Visible = isVisible
                    TimeoutSB1.Visible = isVisible
                    DataOutSB1.Visible = isVisible
                    HoldTimeSB1.Visible = isVisible
                    XmtTestSB1.Visible = isVisible
                    HeadersEnabledSB1.Visible = isVisible
                    EchoVnaSB1.Visible = isVisible
                    EchoVportSB1.Visible = isVisible
                    AgeSB1.Visible = isVisible
                    PeriodSB1.Visible = isVisible
                    Exit Sub
                Case "InterfaceTypeDataSB2"
                    BitRateSB2.Visible = isVisible
                    ParitySB2.Visible = isVisible
                    ParityStopBitsSB2.Visible = isVisible
                    ParityErrorCountSB2.Visible = isVisible
                    TimeoutSB2.Visible = isVisible
                    DataOutSB2.Visible = isVisible
                    HoldTimeSB2.Visible = isVisible
                    XmtTestSB2.Visible = isVisible
                    HeadersEnabledSB2.Visible = isVisible
                    EchoVnaSB2.Visible = isVisible
                    EchoVportSB2.Visible = isVisible
                    AgeSB2.Visible = isVisible
                    PeriodSB2.Visible = isVisible
                    Exit Sub
                Case "InterfaceTypeDataSB3"
                    BitRateSB3.Visible = isVisible
                    ParitySB3.Visible = isVisible
                    ParityStopBitsSB3.Visible = isVisible
                    ParityErrorCountSB3.Visible = isVisible
                    TimeoutSB3.Visible = isVisible
                    DataOutSB3.Visible = isVisible
                    HoldTimeSB3.Visible = isVisible
                    XmtTestSB3.Visible = isVisible
                    HeadersEnabledSB3.Visible = isVisible
                    EchoVnaSB3.Visible = isVisible
                    EchoVportSB3.Visible = isVisible
                    AgeSB3.Visible = isVisible
                    PeriodSB3.Visible = isVisible
                    Exit Sub
                Case "InterfaceTypeDataSB4"
                    BitRateSB4.Visible = isVisible
                    ParitySB4.Visible = isVisible
                    ParityStopBitsSB4.Visible = isVisible
                    ParityErrorCountSB4.Visible = isVisible
                    TimeoutSB4.Visible = isVisible
                    DataOutSB4.Visible = isVisible
                    HoldTimeSB4.Visible = isVisible
                    XmtTestSB4.Visible = isVisible
                    HeadersEnabledSB4.Visible = isVisible
                    EchoVnaSB4.Visible = isVisible
                    EchoVportSB4.Visible = isVisible
                    AgeSB4.Visible = isVisible
                    PeriodSB4.Visible = isVisible
                    Exit Sub
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Serves both the four SB parity combos and the two MB parity combos, each mapped to its own
    ''' error-count control.
    ''' </summary>
    Private Sub ParityChanged(sender As Object, e As EventArgs) _
        Handles ParitySB1.TextChanged, ParitySB2.TextChanged, ParitySB3.TextChanged, ParitySB4.TextChanged, ParityMB1.TextChanged, ParityMB2.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim thisControl As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            Dim index As Integer = 0
            Try : index = thisControl.ValueTag(thisControl.Text) : Catch : End Try
            ' This flag is written to valrevexDisableText. The error count is therefore greyed out when
            ' the parity tag is 1 and editable for any other value, including 0 from a failed
            ' lookup.
            Dim isEnabled As Boolean = (index = 1)
            ' A sender whose Name matches no case falls through with no effect.
            Select Case thisControl.Name

                Case "ParitySB1"
                    ParityErrorCountSB1.valrevexDisableText = isEnabled
                Case "ParitySB2"
                    ParityErrorCountSB2.valrevexDisableText = isEnabled
                Case "ParitySB3"
                    ParityErrorCountSB3.valrevexDisableText = isEnabled
                Case "ParitySB4"
                    ParityErrorCountSB4.valrevexDisableText = isEnabled

                Case "ParityMB1"
                    ParityErrorCountMB1.valrevexDisableText = isEnabled
                Case "ParityMB2"
                    ParityErrorCountMB2.valrevexDisableText = isEnabled
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Greys the hold-time field of the matching SB port when the data-out tag is 1 or 4.
    ''' </summary>
    Private Sub DataOutChanged(sender As Object, e As EventArgs) _
        Handles DataOutSB1.TextChanged, DataOutSB2.TextChanged, DataOutSB3.TextChanged, DataOutSB4.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim thisControl As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            Dim index As Integer = 0
            Try : index = thisControl.ValueTag(thisControl.Text) : Catch : End Try
            ' Any other tag, including 0 from a failed lookup, leaves hold time editable. For
            ' example, tag 2 gives False, so HoldTimeSB is enabled.
            Dim isEnabled As Boolean = (index = 1 Or index = 4)
            Select Case thisControl.Name
                Case "DataOutSB1"
                    HoldTimeSB1.valrevexDisableText = isEnabled
                Case "DataOutSB2"
                    HoldTimeSB2.valrevexDisableText = isEnabled
                Case "DataOutSB3"
                    HoldTimeSB3.valrevexDisableText = isEnabled
                Case "DataOutSB4"
                    HoldTimeSB4.valrevexDisableText = isEnabled
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Reconfigures one SB port's circuit panels from its interface type tag: tag 2 selects the
    ''' deglitch and force-in controls, tag 4 selects the packet-status, force-out and LOS controls,
    ''' and every other tag hides all three group boxes.
    ''' </summary>
    Private Sub InterfaceTypeChangedCIO(sender As Object, e As EventArgs) _
        Handles InterfaceTypeCIOSB1.TextChanged, InterfaceTypeCIOSB2.TextChanged, InterfaceTypeCIOSB3.TextChanged, InterfaceTypeCIOSB4.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim isEnabledGH As Boolean = False
            Dim isEnabledSB As Boolean = False
            Dim thisControl As valrevexLabel = DirectCast(sender, valrevexLabel)
            Dim index As Integer = 0
            Try : index = thisControl.ValueTag(thisControl.Text) : Catch : End Try
            ' Tag 1 and the "neither 2 nor 4" branch give the same result, so only tags 2 and 4
            ' reach the Else branch. At most one flag can then be True.
            If (index = 1) Then     'disabled
                isEnabledGH = False
                isEnabledSB = False

            ElseIf ((index <> 4) And (index <> 2)) Then
                isEnabledGH = False
                isEnabledSB = False
            Else
                isEnabledGH = (index = 2)			  ' Thus we have changed to SmartGIA
                isEnabledSB = (index = 4)			  ' Thus we have changed to SmartBoard
            End If
            Select Case thisControl.Name
                #Region "    *** Force In-Cct and SB packet Deglitch Setup and Status values ***"
                Case "InterfaceTypeCIOSB1"
                    ' When both flags are False, only the three group boxes are hidden. The child
                    ' controls inside keep whatever Visible values they had from the last mode.
                    If Not (isEnabledGH) And Not (isEnabledSB) Then
                        grbDeglitchSetup1.Visible = False
                        grbSBPacketStatus1.Visible = False
                        grbCctSetup1.Visible = False
                    Else
                        ' Tag 2 example: the deglitch box is shown, packet status is hidden,
                        ' circuit setup is shown, the four ForceIn controls are shown, and
                        ' ForceOut, the LOS states and their label are hidden. Tag 4 gives the
                        ' mirror image.
                        grbDeglitchSetup1.Visible = isEnabledGH
                        grbSBPacketStatus1.Visible = isEnabledSB
                        ' The circuit setup box is shared by both modes, so it is shown whenever
                        ' either flag is set.
                        grbCctSetup1.Visible = True
                        ForceInCct1SB1.Visible = isEnabledGH
                        ForceInCct2SB1.Visible = isEnabledGH
                        ForceInCct3SB1.Visible = isEnabledGH
                        ForceInCct4SB1.Visible = isEnabledGH
                        ForceOutCct1SB1.Visible = isEnabledSB
                        ForceOutCct2SB1.Visible = isEnabledSB
                        ForceOutCct3SB1.Visible = isEnabledSB
                        ForceOutCct4SB1.Visible = isEnabledSB
                        LOSState1SB1.Visible = isEnabledSB
                        LOSState2SB1.Visible = isEnabledSB
                        LOSState3SB1.Visible = isEnabledSB
                        LOSState4SB1.Visible = isEnabledSB
                        lblLOSStateSB1.Visible = isEnabledSB
                    End If
                    Exit Select
                Case "InterfaceTypeCIOSB2"
                    If Not (isEnabledGH) And Not (isEnabledSB) Then
                        grbDeglitchSetup2.Visible = False
                        grbSBPacketStatus2.Visible = False
                        grbCctSetup2.Visible = False
                    Else
                        grbDeglitchSetup2.Visible = isEnabledGH
                        grbSBPacketStatus2.Visible = isEnabledSB
                        grbCctSetup2.Visible = True
                        ForceInCct1SB2.Visible = isEnabledGH
                        ForceInCct2SB2.Visible = isEnabledGH
                        ForceInCct3SB2.Visible = isEnabledGH
                        ForceInCct4SB2.Visible = isEnabledGH
                        ForceOutCct1SB2.Visible = isEnabledSB
                        ForceOutCct2SB2.Visible = isEnabledSB
                        ForceOutCct3SB2.Visible = isEnabledSB
                        ForceOutCct4SB2.Visible = isEnabledSB
                        LOSState1SB2.Visible = isEnabledSB
                        LOSState2SB2.Visible = isEnabledSB
                        LOSState3SB2.Visible = isEnabledSB
                        LOSState4SB2.Visible = isEnabledSB
                        lblLOSStateSB2.Visible = isEnabledSB
                    End If
                    Exit Select
                Case "InterfaceTypeCIOSB3"
                    If Not (isEnabledGH) And Not (isEnabledSB) Then
                        grbDeglitchSetup3.Visible = False
                        grbSBPacketStatus3.Visible = False
                        grbCctSetup3.Visible = False
                    Else
                        grbDeglitchSetup3.Visible = isEnabledGH
                        grbSBPacketStatus3.Visible = isEnabledSB
                        grbCctSetup3.Visible = True
                        ForceInCct1SB3.Visible = isEnabledGH
                        ForceInCct2SB3.Visible = isEnabledGH
                        ForceInCct3SB3.Visible = isEnabledGH
                        ForceInCct4SB3.Visible = isEnabledGH
                        ForceOutCct1SB3.Visible = isEnabledSB
                        ForceOutCct2SB3.Visible = isEnabledSB
                        ForceOutCct3SB3.Visible = isEnabledSB
                        ForceOutCct4SB3.Visible = isEnabledSB
                        LOSState1SB3.Visible = isEnabledSB
                        LOSState2SB3.Visible = isEnabledSB
                        LOSState3SB3.Visible = isEnabledSB
                        LOSState4SB3.Visible = isEnabledSB
                        lblLOSStateSB3.Visible = isEnabledSB
                    End If
                    Exit Select
                Case "InterfaceTypeCIOSB4"
                    If Not (isEnabledGH) And Not (isEnabledSB) Then
                        grbDeglitchSetup4.Visible = False
                        grbSBPacketStatus4.Visible = False
                        grbCctSetup4.Visible = False
                    Else
                        grbDeglitchSetup4.Visible = isEnabledGH
                        grbSBPacketStatus4.Visible = isEnabledSB
                        grbCctSetup4.Visible = True
                        ForceInCct1SB4.Visible = isEnabledGH
                        ForceInCct2SB4.Visible = isEnabledGH
                        ForceInCct3SB4.Visible = isEnabledGH
                        ForceInCct4SB4.Visible = isEnabledGH
                        ForceOutCct1SB4.Visible = isEnabledSB
                        ForceOutCct2SB4.Visible = isEnabledSB
                        ForceOutCct3SB4.Visible = isEnabledSB
                        ForceOutCct4SB4.Visible = isEnabledSB
                        LOSState1SB4.Visible = isEnabledSB
                        LOSState2SB4.Visible = isEnabledSB
                        LOSState3SB4.Visible = isEnabledSB
                        LOSState4SB4.Visible = isEnabledSB
                        lblLOSStateSB4.Visible = isEnabledSB
                    End If
                    Exit Select
                Case Else
                    Exit Select
                    #End Region
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies a periodic-update tick to the matching port: the period editor is enabled and its
    ''' group box is shown only while the box is checked.
    ''' </summary>
    Private Sub UpdatePeriodicCheckedChanged(sender As Object, e As EventArgs) _
        Handles UpdatePeriodicSB1.CheckedChanged, UpdatePeriodicSB2.CheckedChanged, UpdatePeriodicSB3.CheckedChanged, UpdatePeriodicSB4.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim thisControl As valrevexCheckBox = DirectCast(sender, valrevexCheckBox)

            ' A greyed check box is ignored, so the period controls keep their previous state
            ' until the box is editable again.
            If (thisControl.valrevexDisableText) Then Exit Sub
            Select Case thisControl.Name
                Case "UpdatePeriodicSB1"
                    pUpdatePeriodSB1.valrevexDisableText = Not thisControl.Checked
                    ' Showing the group box raises grbUpdatePeriod_VisibleChanged, which refreshes
                    ' the radio-button labels for this port.
                    grbUpdatePeriodSB1.Visible = thisControl.Checked
                    Exit Sub
                Case "UpdatePeriodicSB2"
                    pUpdatePeriodSB2.valrevexDisableText = Not thisControl.Checked
                    grbUpdatePeriodSB2.Visible = thisControl.Checked
                    Exit Sub
                Case "UpdatePeriodicSB3"
                    pUpdatePeriodSB3.valrevexDisableText = Not thisControl.Checked
                    grbUpdatePeriodSB3.Visible = thisControl.Checked
                    Exit Sub
                Case "UpdatePeriodicSB4"
                    pUpdatePeriodSB4.valrevexDisableText = Not thisControl.Checked
                    grbUpdatePeriodSB4.Visible = thisControl.Checked
                    Exit Sub
            End Select
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only for combos attached to it with AddHandler. Unlike the
    ''' other handlers it does not check Unit.
    ''' </summary>
    Private Sub XTime_TextChanged(sender As Object, e As EventArgs)

        Try
            Dim thisControl As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            ' Exit Try jumps past the Catch to End Try, which ends the method. In WinForms,
            ' Visible reads False while any parent is hidden, so a combo on a hidden page does not
            ' refresh.
            If Not thisControl.Visible Then Exit Try
            Select Case thisControl.Name
                Case "XTimeSB1"
                    ' Relabels only while the matching period group box is actually displayed;
                    ' otherwise grbUpdatePeriod_VisibleChanged refreshes it when the box is shown.
                    If Not grbUpdatePeriodSB1.Visible Then Exit Try
                    UpdatePeriodicUpdateValues(1)
                    Exit Select
                Case "XTimeSB2"
                    If Not grbUpdatePeriodSB2.Visible Then Exit Try
                    UpdatePeriodicUpdateValues(2)
                    Exit Select
                Case "XTimeSB3"
                    If Not grbUpdatePeriodSB3.Visible Then Exit Try
                    UpdatePeriodicUpdateValues(3)
                    Exit Select
                Case "XTimeSB4"
                    If Not grbUpdatePeriodSB4.Visible Then Exit Try
                    UpdatePeriodicUpdateValues(4)
                    Exit Select
            End Select
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Reacts only when a period group box becomes visible, not when it is hidden, and refreshes
    ''' the labels for that box's port.
    ''' </summary>
    Private Sub grbUpdatePeriod_VisibleChanged(sender As Object, e As EventArgs) _
        Handles grbUpdatePeriodSB1.VisibleChanged, grbUpdatePeriodSB2.VisibleChanged, grbUpdatePeriodSB3.VisibleChanged, grbUpdatePeriodSB4.VisibleChanged

        Try
            If Unit Is Nothing Then Exit Sub
            Dim thisControl As GroupBox = DirectCast(sender, GroupBox)
            If Not thisControl.Visible Then Exit Sub
            Select Case thisControl.Name
                Case "grbUpdatePeriodSB1"
                    UpdatePeriodicUpdateValues(1)
                    Exit Sub
                Case "grbUpdatePeriodSB2"
                    UpdatePeriodicUpdateValues(2)
                    Exit Sub
                Case "grbUpdatePeriodSB3"
                    UpdatePeriodicUpdateValues(3)
                    Exit Sub
                Case "grbUpdatePeriodSB4"
                    UpdatePeriodicUpdateValues(4)
                    Exit Sub
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Relabels the four radio buttons of port sbNum. Each button's Tag must hold an Array, and the
    ''' label is the element at the XTime combo's SelectedIndex. A sbNum outside 1 to 4 leaves
    ''' everything unchanged.
    ''' </summary>
    Private Sub UpdatePeriodicUpdateValues(sbNum As Short)
        Try
            Select Case sbNum
                Case 1
                    ' For example, SelectedIndex 2 sets each button's Text to the third element of
                    ' its own Tag array.
                    Dim i As Integer = XTimeSB1.SelectedIndex
                    ' With no selection, SelectedIndex is -1 and GetValue throws before any label
                    ' changes. A non-array Tag throws InvalidCastException. If only a later
                    ' button's array is too short, the earlier buttons are already relabelled and
                    ' the rest keep their old text.
                    rb1SB1.Text = CType(rb1SB1.Tag, Array).GetValue(i).ToString()
                    rb2SB1.Text = CType(rb2SB1.Tag, Array).GetValue(i).ToString()
                    rb3SB1.Text = CType(rb3SB1.Tag, Array).GetValue(i).ToString()
                    rb4SB1.Text = CType(rb4SB1.Tag, Array).GetValue(i).ToString()
                Case 2
                    Dim i As Integer = XTimeSB2.SelectedIndex
                    rb1SB2.Text = CType(rb1SB2.Tag, Array).GetValue(i).ToString()
                    rb2SB2.Text = CType(rb2SB2.Tag, Array).GetValue(i).ToString()
                    rb3SB2.Text = CType(rb3SB2.Tag, Array).GetValue(i).ToString()
                    rb4SB2.Text = CType(rb4SB2.Tag, Array).GetValue(i).ToString()
                Case 3
                    Dim i As Integer = XTimeSB3.SelectedIndex
                    rb1SB3.Text = CType(rb1SB3.Tag, Array).GetValue(i).ToString()
                    rb2SB3.Text = CType(rb2SB3.Tag, Array).GetValue(i).ToString()
                    rb3SB3.Text = CType(rb3SB3.Tag, Array).GetValue(i).ToString()
                    rb4SB3.Text = CType(rb4SB3.Tag, Array).GetValue(i).ToString()
                Case 4
                    Dim i As Integer = XTimeSB4.SelectedIndex
                    rb1SB4.Text = CType(rb1SB4.Tag, Array).GetValue(i).ToString()
                    rb2SB4.Text = CType(rb2SB4.Tag, Array).GetValue(i).ToString()
                    rb3SB4.Text = CType(rb3SB4.Tag, Array).GetValue(i).ToString()
                    rb4SB4.Text = CType(rb4SB4.Tag, Array).GetValue(i).ToString()
                Case Else
                    Exit Sub
            End Select

        Catch
        End Try
    End Sub

#End Region

#End Region

End Class
