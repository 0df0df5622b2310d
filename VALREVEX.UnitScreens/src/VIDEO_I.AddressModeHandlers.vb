Imports System.Drawing
Imports ValrevexControls.VALREVEX
Imports System.Windows.Forms

Partial Public Class VIDEO_I
    Inherits UnitBaseControl

#Region "Assigned Mode Type Changed - main board"

    ''' <summary>
    ''' Shared by the MB1 radio buttons. Index 5 selects the MB1 fields in AssignedModeChanged.
    ''' DesignMode is checked there rather than here.
    ''' </summary>
    Private Sub AssignedModeTypeChangedMB1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaMB1.CheckedChanged, rbBroadcastMB1.CheckedChanged
        'This Call needs to be put in each subframe

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            'Depending on the asigned mode (bool asigmode) will be visible or not
            AssignedModeChanged(5)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Index 6 selects the MB2 fields.
    ''' </summary>
    Private Sub AssignedModeTypeChangedMB2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaMB2.CheckedChanged, rbBroadcastMB2.CheckedChanged
        'This Call needs to be put in each subframe

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            'Depending on the asigned mode (bool asigmode) will be visible or not
            AssignedModeChanged(6)
        Catch
        End Try

    End Sub

    Private Sub AssignedModeType_VisibleChangedMB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AssignedModeTypeMB1.VisibleChanged, AssignedModeTypeMB2.VisibleChanged
        If (Me.DesignMode) Then Return
        'Update the Engines visible

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            ' WinForms reports Visible as False while any parent is hidden, so this also runs when
            ' a parent container is shown or hidden. The fields are disabled whenever the group is
            ' not actually on screen.
            With CType(sender, GroupBox)
                ' Routing goes by the control's Name string. If a control is renamed in the
                ' designer, no Case matches and the update is skipped without error.
                Select Case .Name
                    Case ("AssignedModeTypeMB1")
                        pAssignedModeTypeMB1.valrevexDisableText = Not .Visible
                        ' The radio and spin state is re-read through AssignedModeChanged only
                        ' when the group is shown. When the group is hidden, all four fields are
                        ' disabled regardless of the radio buttons.
                        AssignedModeTypeChanged(Not .Visible, 5, FarVnaNumMB1, FarVportVnaMB1, FarVnaMultMB1, FarVportBrdcMB1)

                    Case ("AssignedModeTypeMB2")
                        pAssignedModeTypeMB2.valrevexDisableText = Not .Visible
                        AssignedModeTypeChanged(Not .Visible, 6, FarVnaNumMB2, FarVportVnaMB2, FarVnaMultMB2, FarVportBrdcMB2)

                End Select
            End With

        Catch
        End Try

    End Sub

#End Region

#Region "Echo Format Visible Changed"

    Private Sub grbEcho_VisibleChangedMB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles grbEchoMB1.VisibleChanged, grbEchoMB2.VisibleChanged
        'Update the Engines visible
        If (Me.DesignMode) Then Return
        ' Any exception, including a sender that is not a GroupBox, ends the update silently.
        ' Fields already changed keep their new state.
        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            With CType(sender, GroupBox)
                Select Case .Name
                    Case ("grbEchoMB1")
                        ' The group's visibility and its enable checkbox are passed together so
                        ' both decide the state of the echo group field.
                        UpdateEchoGrbBox(.Visible, GroupEnabledMB1, EchoGroupMB1)

                    Case ("grbEchoMB2")
                        UpdateEchoGrbBox(.Visible, GroupEnabledMB2, EchoGroupMB2)

                End Select
            End With


        Catch
        End Try

    End Sub

#End Region

    Private Sub grbDynamic_VisibleChangedMB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles grbDynamicMB1.VisibleChanged, grbDynamicMB2.VisibleChanged
        'Update the Engines visible
        If (Me.DesignMode) Then Return
        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            With CType(sender, GroupBox)
                Select Case .Name
                    Case ("grbDynamicMB1")
                        ' Both dynamic fields follow the group's visibility. A hidden dynamic
                        ' group leaves them disabled.
                        ESC1MB1.valrevexDisableText = Not .Visible
                        ESC2MB1.valrevexDisableText = Not .Visible

                    Case ("grbDynamicMB2")
                        ESC1MB2.valrevexDisableText = Not .Visible
                        ESC2MB2.valrevexDisableText = Not .Visible

                End Select
            End With


        Catch
        End Try

    End Sub

#Region "Interface Type SB Changed"

    ''' <summary>
    ''' Event fired when the user changes the selected interface type
    ''' Users can select one of the following direction types
    ''' Control Input
    ''' Control Output
    ''' Data Point
    ''' </summary>
    ''' <param name="sender">ComboBox changed Object</param>
    ''' <param name="e">events</param>

#End Region


    ''' <summary>
    ''' Handles all four sub-board interface combos and routes them by name to that board's three
    ''' address-mode combos.
    ''' </summary>
    Private Sub InterfaceTypeChangedSB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles InterfaceTypeSB1.TextChanged, InterfaceTypeSB2.TextChanged, InterfaceTypeSB3.TextChanged, InterfaceTypeSB4.TextChanged

        If (Me.DesignMode) Then Return

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            Dim eventSender As valrevexComboBox = CType(sender, valrevexComboBox)
            Dim myValueTag As Integer
            ' If the text has no tag, myValueTag keeps its default of 0 and falls through to the
            ' Case Else layout in DisplayAddressModeComboBox.
            Try
                myValueTag = eventSender.ValueTag(eventSender.Text)
            Catch
            End Try

            Select Case eventSender.Name

                Case "InterfaceTypeSB1"
                    DisplayAddressModeComboBox(myValueTag, AddressModeCinSB1, AddressModeCoutSB1, AddressModeSB1)

                Case "InterfaceTypeSB2"
                    DisplayAddressModeComboBox(myValueTag, AddressModeCinSB2, AddressModeCoutSB2, AddressModeSB2)

                Case "InterfaceTypeSB3"
                    DisplayAddressModeComboBox(myValueTag, AddressModeCinSB3, AddressModeCoutSB3, AddressModeSB3)

                Case "InterfaceTypeSB4"
                    DisplayAddressModeComboBox(myValueTag, AddressModeCinSB4, AddressModeCoutSB4, AddressModeSB4)
            End Select

        Catch
        End Try

    End Sub


    Private Sub DisplayAddressModeComboBox(ByVal myValueTag As Integer, ByVal cbModeCin As valrevexComboBox, ByVal cbModeCout As valrevexComboBox, ByVal cbModeDP As valrevexComboBox)


        If (Me.DesignMode) Then Return

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before


            ' Each interface tag leaves exactly one of the three combos visible. Showing a combo
            ' raises AddressModeVisibleChanged, which picks the group boxes from that combo's
            ' current text. Case 1 shows the data-point combo but keeps it disabled. Any unmatched
            ' tag, including 0, shows it enabled.
            Select Case myValueTag

                Case 1 'Control Output - ADD_ModeCOut
                    'CO replies with data value which requires the Data Point
                    cbModeCin.valrevexDisableText = True
                    cbModeCout.valrevexDisableText = True
                    cbModeDP.valrevexDisableText = True

                    cbModeCin.Visible = False
                    cbModeCout.Visible = False
                    cbModeDP.Visible = True

                Case 2 'Control Input - ADD_ModeCIn
                    cbModeCin.valrevexDisableText = False
                    cbModeCout.valrevexDisableText = True
                    cbModeDP.valrevexDisableText = True

                    cbModeCin.Visible = True
                    cbModeCout.Visible = False
                    cbModeDP.Visible = False

                Case 4 'Data Point - ADD_ModeDO
                    cbModeCin.valrevexDisableText = True
                    cbModeCout.valrevexDisableText = False
                    cbModeDP.valrevexDisableText = True

                    cbModeCin.Visible = False
                    cbModeCout.Visible = True
                    cbModeDP.Visible = False


                Case Else
                    cbModeCin.valrevexDisableText = True
                    cbModeCout.valrevexDisableText = True
                    cbModeDP.valrevexDisableText = False

                    cbModeCin.Visible = False
                    cbModeCout.Visible = False
                    cbModeDP.Visible = True

            End Select

        Catch
        End Try
    End Sub

#Region "Address Mode Changed"


    ''' <summary>
    ''' The same body as AddressModeVisibleChanged. One runs when the text changes, the other when
    ''' visibility changes, so the group boxes follow whichever combo is current.
    ''' </summary>
    Private Sub AddressModeChangedSB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AddressModeSB1.TextChanged, AddressModeCinSB1.TextChanged, AddressModeCoutSB1.TextChanged, AddressModeSB2.TextChanged, AddressModeCinSB2.TextChanged, AddressModeCoutSB2.TextChanged, AddressModeSB3.TextChanged, AddressModeCinSB3.TextChanged, AddressModeCoutSB3.TextChanged, AddressModeSB4.TextChanged, AddressModeCinSB4.TextChanged, AddressModeCoutSB4.TextChanged
        'The user can select 1 of 3 Modes:
        'Echo Format
        'Dynamic Format
        'Assigned Mode

        If (Me.DesignMode) Then Return

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            Dim eventSender As valrevexComboBox = CType(sender, valrevexComboBox)
            ' For each sub-board only one of the three address-mode combos is visible, so the
            ' hidden ones return here. Without this check a hidden combo's stale selection could
            ' override the group boxes chosen by the visible one.
            If (eventSender.Visible = False) Then Exit Sub
            Dim myValueTag As Integer = eventSender.ValueTag(eventSender.Text)

            Select Case eventSender.Name

                Case "AddressModeSB1", "AddressModeCinSB1", "AddressModeCoutSB1"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB1, grbEchoSB1, grbDynamicSB1)

                Case "AddressModeSB2", "AddressModeCinSB2", "AddressModeCoutSB2"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB2, grbEchoSB2, grbDynamicSB2)

                Case "AddressModeSB3", "AddressModeCinSB3", "AddressModeCoutSB3"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB3, grbEchoSB3, grbDynamicSB3)

                Case "AddressModeSB4", "AddressModeCinSB4", "AddressModeCoutSB4"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB4, grbEchoSB4, grbDynamicSB4)


            End Select

        Catch
        End Try

    End Sub

    Private Sub AddressModeVisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AddressModeSB1.VisibleChanged, AddressModeCinSB1.VisibleChanged, AddressModeCoutSB1.VisibleChanged, AddressModeSB2.VisibleChanged, AddressModeCinSB2.VisibleChanged, AddressModeCoutSB2.VisibleChanged, AddressModeSB3.VisibleChanged, AddressModeCinSB3.VisibleChanged, AddressModeCoutSB3.VisibleChanged, AddressModeSB4.VisibleChanged, AddressModeCinSB4.VisibleChanged, AddressModeCoutSB4.VisibleChanged
        'The user can select 1 of 3 Modes:
        'Echo Format
        'Dynamic Format
        'Assigned Mode

        If (Me.DesignMode) Then Return

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            Dim eventSender As valrevexComboBox = CType(sender, valrevexComboBox)
            ' When a combo becomes hidden it changes nothing. The group boxes are set by the
            ' handler of the combo that becomes visible in the same DisplayAddressModeComboBox
            ' call.
            If (eventSender.Visible = False) Then Exit Sub
            Dim myValueTag As Integer = eventSender.ValueTag(eventSender.Text)

            Select Case eventSender.Name

                Case "AddressModeSB1", "AddressModeCinSB1", "AddressModeCoutSB1"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB1, grbEchoSB1, grbDynamicSB1)

                Case "AddressModeSB2", "AddressModeCinSB2", "AddressModeCoutSB2"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB2, grbEchoSB2, grbDynamicSB2)

                Case "AddressModeSB3", "AddressModeCinSB3", "AddressModeCoutSB3"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB3, grbEchoSB3, grbDynamicSB3)

                Case "AddressModeSB4", "AddressModeCinSB4", "AddressModeCoutSB4"
                    SelectAddrModeGrpBoxToShow(myValueTag, AssignedModeTypeSB4, grbEchoSB4, grbDynamicSB4)


            End Select

        Catch
        End Try

    End Sub
#End Region

#Region "Assigned Mode Type Changed - SQ Baord"


    ''' <summary>
    ''' Indexes 1 to 4 here match the sub-board number in the handler name.
    ''' </summary>
    Private Sub AssignedModeTypeChangedSB1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB1.CheckedChanged, rbBroadcastSB1.CheckedChanged
        'This Call needs to be put in each subframe

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            'Depending on the asigned mode (bool asigmode) will be visible or not
            AssignedModeChanged(1)
        Catch
        End Try

    End Sub

    Private Sub AssignedModeTypeChangedSB2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB2.CheckedChanged, rbBroadcastSB2.CheckedChanged
        'This Call needs to be put in each subframe

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            'Depending on the asigned mode (bool asigmode) will be visible or not
            AssignedModeChanged(2)
        Catch
        End Try

    End Sub

    Private Sub AssignedModeTypeChangedSB3(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB3.CheckedChanged, rbBroadcastSB3.CheckedChanged
        'This Call needs to be put in each subframe

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            'Depending on the asigned mode (bool asigmode) will be visible or not
            AssignedModeChanged(3)
        Catch
        End Try

    End Sub

    Private Sub AssignedModeTypeChangedSB4(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB4.CheckedChanged, rbBroadcastSB4.CheckedChanged
        'This Call needs to be put in each subframe

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            'Depending on the asigned mode (bool asigmode) will be visible or not
            AssignedModeChanged(4)
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' The sub-board version of the main-board handler above. The index passed matches the board
    ''' number 1 to 4.
    ''' </summary>
    Private Sub AssignedModeType_VisibleChangedSB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AssignedModeTypeSB1.VisibleChanged, AssignedModeTypeSB2.VisibleChanged, AssignedModeTypeSB3.VisibleChanged, AssignedModeTypeSB4.VisibleChanged
        If (Me.DesignMode) Then Return
        'Update the Engines visible

        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            With CType(sender, GroupBox)
                Select Case .Name
                    Case ("AssignedModeTypeSB1")
                        pAssignedModeTypeSB1.valrevexDisableText = Not .Visible
                        AssignedModeTypeChanged(Not .Visible, 1, FarVnaNumSB1, FarVportVnaSB1, FarVnaMultSB1, FarVportBrdcSB1)
                    Case ("AssignedModeTypeSB2")
                        pAssignedModeTypeSB2.valrevexDisableText = Not .Visible
                        AssignedModeTypeChanged(Not .Visible, 2, FarVnaNumSB2, FarVportVnaSB2, FarVnaMultSB2, FarVportBrdcSB2)
                    Case ("AssignedModeTypeSB3")
                        pAssignedModeTypeSB3.valrevexDisableText = Not .Visible
                        AssignedModeTypeChanged(Not .Visible, 3, FarVnaNumSB3, FarVportVnaSB3, FarVnaMultSB3, FarVportBrdcSB3)
                    Case ("AssignedModeTypeSB4")
                        pAssignedModeTypeSB4.valrevexDisableText = Not .Visible
                        AssignedModeTypeChanged(Not .Visible, 4, FarVnaNumSB4, FarVportVnaSB4, FarVnaMultSB4, FarVportBrdcSB4)
                End Select
            End With

        Catch
        End Try

    End Sub

#End Region

#Region "Echo Format Visible Changed"

    ''' <summary>
    ''' Sub-board echo groups, handled the same way as the main board ones.
    ''' </summary>
    Private Sub grbEcho_VisibleChangedSB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles grbEchoSB1.VisibleChanged, grbEchoSB2.VisibleChanged, grbEchoSB3.VisibleChanged, grbEchoSB4.VisibleChanged
        If (Me.DesignMode) Then Return
        'Update the Engines visible
        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            With CType(sender, GroupBox)
                Select Case .Name
                    Case ("grbEchoSB1")
                        UpdateEchoGrbBox(.Visible, GroupEnabledSB1, EchoGroupSB1)

                    Case ("grbEchoSB2")
                        UpdateEchoGrbBox(.Visible, GroupEnabledSB2, EchoGroupSB2)


                    Case ("grbEchoSB3")
                        UpdateEchoGrbBox(.Visible, GroupEnabledSB3, EchoGroupSB3)

                    Case ("grbEchoSB4")
                        UpdateEchoGrbBox(.Visible, GroupEnabledSB4, EchoGroupSB4)

                End Select
            End With


        Catch
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Sub-board dynamic groups. ESC1 and ESC2 are disabled while the group is hidden.
    ''' </summary>
    Private Sub grbDynamic_VisibleChangedSB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles grbDynamicSB1.VisibleChanged, grbDynamicSB2.VisibleChanged, grbDynamicSB3.VisibleChanged, grbDynamicSB4.VisibleChanged
        If (Me.DesignMode) Then Return
        'Update the Engines visible
        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            With CType(sender, GroupBox)
                Select Case .Name
                    Case ("grbDynamicSB1")
                        ESC1SB1.valrevexDisableText = Not .Visible
                        ESC2SB1.valrevexDisableText = Not .Visible


                    Case ("grbDynamicSB2")
                        ESC1SB2.valrevexDisableText = Not .Visible
                        ESC2SB2.valrevexDisableText = Not .Visible

                    Case ("grbDynamicSB3")
                        ESC1SB3.valrevexDisableText = Not .Visible
                        ESC2SB3.valrevexDisableText = Not .Visible


                    Case ("grbDynamicSB4")
                        ESC1SB4.valrevexDisableText = Not .Visible
                        ESC2SB4.valrevexDisableText = Not .Visible



                End Select
            End With


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Board index mapping: 1 to 4 are sub-boards SB1 to SB4, 5 is MB1 and 6 is MB2. Any other
    ''' index returns without touching a field. The handlers pass these numbers as literals, so
    ''' adding a board means a new Case here and a new caller.
    ''' </summary>
    Private Sub AssignedModeChanged(ByVal sbIndex As Short)
        '
        ' Update Assigned Engines Numerics
        '
        If (Me.DesignMode = True) Then Return

        Try
            Select Case sbIndex
                Case 1
                    FarVnaNumSB1.valrevexDisableText = Not rbVnaSB1.Checked
                    FarVportVnaSB1.valrevexDisableText = Not rbVnaSB1.Checked
                    ' The broadcast port is editable only when broadcast is selected and the
                    ' multiplier is zero or less. For example, broadcast checked with multiplier 0
                    ' enables it, multiplier 2 disables it, and with broadcast unchecked it is
                    ' always disabled.
                    FarVportBrdcSB1.valrevexDisableText = Not (rbBroadcastSB1.Checked AndAlso (FarVnaMultSB1.Value <= 0))
                    FarVnaMultSB1.valrevexDisableText = Not rbBroadcastSB1.Checked
                Case 2
                    FarVnaNumSB2.valrevexDisableText = Not rbVnaSB2.Checked
                    FarVportVnaSB2.valrevexDisableText = Not rbVnaSB2.Checked
                    FarVportBrdcSB2.valrevexDisableText = Not (rbBroadcastSB2.Checked AndAlso (FarVnaMultSB2.Value <= 0))
                    FarVnaMultSB2.valrevexDisableText = Not rbBroadcastSB2.Checked
                Case 3
                    FarVnaNumSB3.valrevexDisableText = Not rbVnaSB3.Checked
                    FarVportVnaSB3.valrevexDisableText = Not rbVnaSB3.Checked
                    FarVportBrdcSB3.valrevexDisableText = Not (rbBroadcastSB3.Checked AndAlso (FarVnaMultSB3.Value <= 0))
                    FarVnaMultSB3.valrevexDisableText = Not rbBroadcastSB3.Checked
                Case 4
                    FarVnaNumSB4.valrevexDisableText = Not rbVnaSB4.Checked
                    FarVportVnaSB4.valrevexDisableText = Not rbVnaSB4.Checked
                    FarVportBrdcSB4.valrevexDisableText = Not (rbBroadcastSB4.Checked AndAlso (FarVnaMultSB4.Value <= 0))
                    FarVnaMultSB4.valrevexDisableText = Not rbBroadcastSB4.Checked
                Case 5
                    FarVnaNumMB1.valrevexDisableText = Not rbVnaMB1.Checked
                    FarVportVnaMB1.valrevexDisableText = Not rbVnaMB1.Checked
                    FarVportBrdcMB1.valrevexDisableText = Not (rbBroadcastMB1.Checked AndAlso (FarVnaMultMB1.Value <= 0))
                    FarVnaMultMB1.valrevexDisableText = Not rbBroadcastMB1.Checked
                Case 6
                    FarVnaNumMB2.valrevexDisableText = Not rbVnaMB2.Checked
                    FarVportVnaMB2.valrevexDisableText = Not rbVnaMB2.Checked
                    FarVportBrdcMB2.valrevexDisableText = Not (rbBroadcastMB2.Checked AndAlso (FarVnaMultMB2.Value <= 0))
                    FarVnaMultMB2.valrevexDisableText = Not rbBroadcastMB2.Checked
                Case Else
                    Return
            End Select

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Tag 4 shows the assigned group, 1 shows echo and 2 shows dynamic. Any other tag hides all
    ''' three. At most one group is visible at a time, and each Visible change raises that group's
    ''' VisibleChanged handler, which enables or disables the fields inside it.
    ''' </summary>
    Private Sub SelectAddrModeGrpBoxToShow(ByVal myValueTag As Integer, ByVal cbAsgnMode As System.Windows.Forms.GroupBox, ByVal cbEcho As System.Windows.Forms.GroupBox, ByVal cbDyn As System.Windows.Forms.GroupBox)

        Try
            cbAsgnMode.Visible = (myValueTag = 4)
            cbEcho.Visible = (myValueTag = 1)
            cbDyn.Visible = (myValueTag = 2)
        Catch
        End Try


    End Sub

    Private Sub FarVnaBrdcPortEnable(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FarVnaMultMB1.ValueChanged, FarVnaMultMB2.ValueChanged, FarVnaMultSB1.ValueChanged, FarVnaMultSB2.ValueChanged, FarVnaMultSB3.ValueChanged, FarVnaMultSB4.ValueChanged


        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            ' Assumes the sender is a valrevexSpinBoxInt. Any other sender throws, and the
            ' exception is swallowed below.
            Dim eventSender As valrevexSpinBoxInt = CType(sender, valrevexSpinBoxInt)
            Select Case eventSender.Name
                Case "FarVnaMultMB1"
                    ' The same multiplier rule is applied live as the spin box changes. Value 3
                    ' disables the port field and value 0 enables it. Only the multiplier is read
                    ' here; the radio buttons are read in AssignedModeChanged.
                    FarVportBrdcMB1.valrevexDisableText = (FarVnaMultMB1.Value > 0)
                Case "FarVnaMultMB2"
                    FarVportBrdcMB2.valrevexDisableText = (FarVnaMultMB2.Value > 0)
                Case "FarVnaMultSB1"
                    FarVportBrdcSB1.valrevexDisableText = (FarVnaMultSB1.Value > 0)
                Case "FarVnaMultSB2"
                    FarVportBrdcSB2.valrevexDisableText = (FarVnaMultSB2.Value > 0)
                Case "FarVnaMultSB3"
                    FarVportBrdcSB3.valrevexDisableText = (FarVnaMultSB3.Value > 0)
                Case "FarVnaMultSB4"
                    FarVportBrdcSB4.valrevexDisableText = (FarVnaMultSB4.Value > 0)
            End Select

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Shared by all six echo enable checkboxes. The checkbox name picks the matching echo group
    ''' field.
    ''' </summary>
    Private Sub GroupEnabledCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles GroupEnabledMB1.CheckedChanged, GroupEnabledMB2.CheckedChanged, GroupEnabledSB1.CheckedChanged, GroupEnabledSB2.CheckedChanged, GroupEnabledSB3.CheckedChanged, GroupEnabledSB4.CheckedChanged


        Try
            If (Unit Is Nothing) Then Return 'Do not execute the following code because we already did if before

            Dim eventSender As valrevexCheckBox = CType(sender, valrevexCheckBox)

            Select Case eventSender.Name

                Case "GroupEnabledMB1"
                    ' The echo group field is editable only while its checkbox is checked. This
                    ' handler does not look at whether the echo group box is visible.
                    EchoGroupMB1.valrevexDisableText = Not eventSender.Checked

                Case "GroupEnabledMB2"
                    EchoGroupMB2.valrevexDisableText = Not eventSender.Checked

                Case "GroupEnabledSB1"
                    EchoGroupSB1.valrevexDisableText = Not eventSender.Checked

                Case "GroupEnabledSB2"
                    EchoGroupSB2.valrevexDisableText = Not eventSender.Checked

                Case "GroupEnabledSB3"
                    EchoGroupSB3.valrevexDisableText = Not eventSender.Checked

                Case "GroupEnabledSB4"
                    EchoGroupSB4.valrevexDisableText = Not eventSender.Checked

            End Select

        Catch

        End Try


    End Sub

End Class
