' Keeps the audio and address-mode controls of each SB and MB block consistent with the user's
' choices by toggling valrevexDisableText and Visible on dependent controls. The flow is a chain
' of events. An InterfaceType choice shows exactly one of the three SB address-mode combo boxes.
' That visibility change raises AddressModeVisibleChanged, which shows at most one of the
' AssignedModeType, grbEcho and grbDynamic group boxes. Their own VisibleChanged handlers then
' enable or disable the fields inside them, while radio-button and multiplier handlers refine the
' far-port fields. Blocks are addressed by index: 1 to 4 are SB1 to SB4, and 5 and 6 are MB1 and
' MB2.
Imports VALREVEX
Imports VALREVEX.Code
Imports VALREVEX.CustomTypes
Imports VALREVEX.VALREVEX_Remanent
Imports VALREVEX.WorkgroupAPI.PPPClient
Imports ValrevexControls


Partial Public Class VIDEO_O
    Inherits UnitBaseControl

#Region "Event Handlers for Audio Tab"
    ''' <summary>
    ''' Enables the four boot audio fields only when the combo box's selected value tag is exactly
    ''' 1; any other tag, or an empty text, disables all four together.
    ''' </summary>
    Private Sub AudioBoot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AudioBootEnabled.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.

            ' Starts as disabled, so an empty selection leaves the boot fields disabled without
            ' calling ValueTag.
            Dim bDisable As Boolean = True
            If AudioBootEnabled.Text <> "" Then
                ' For example, a tag of 0 or 2 gives bDisable = True, and a tag of 1 gives False.
                ' If ValueTag throws, the Catch below leaves the four fields untouched.
                bDisable = (AudioBootEnabled.ValueTag(AudioBootEnabled.Text) <> 1)
            End If
            FrequencyResponseBoot.valrevexDisableText = bDisable
            QuantizationBoot.valrevexDisableText = bDisable
            StereoBoot.valrevexDisableText = bDisable
            GainBoot.valrevexDisableText = bDisable

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of AudioBoot_TextChanged for the wanted-side fields, with the same rule: only value
    ''' tag 1 enables them.
    ''' </summary>
    Private Sub AudioWanted_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AudioWantedEnabled.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.

            Dim bDisable As Boolean = True
            If AudioWantedEnabled.Text <> "" Then
                bDisable = (AudioWantedEnabled.ValueTag(AudioWantedEnabled.Text) <> 1)
            End If
            FrequencyResponseWanted.valrevexDisableText = bDisable
            QuantizationWanted.valrevexDisableText = bDisable
            StereoWanted.valrevexDisableText = bDisable
            GainWanted.valrevexDisableText = bDisable

        Catch
        End Try
    End Sub
#End Region


#Region "MB Event Handlers for AddressModeChanged"
    ''' <summary>
    ''' MB counterpart of AddressModeChangedSB. Each MB block has a single address-mode combo box,
    ''' so there is no visibility check before acting on its text.
    ''' </summary>
    Private Sub AddressModeChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AddressModeMB1.TextChanged, AddressModeMB2.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.

            ' Routes by the sender's Name, so a renamed control silently matches no case and
            ' nothing changes.
            Dim cbAddressMode As valrevexComboBox = sender
            Dim AddrValueTag As Integer = cbAddressMode.ValueTag(cbAddressMode.Text)

            ' The value tag picks which of the block's three group boxes becomes visible. That
            ' change in turn raises their VisibleChanged handlers further down.
            Select Case cbAddressMode.Name
                Case "AddressModeMB1"
                    SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeMB1, grbEchoMB1, grbDynamicMB1)
                Case "AddressModeMB2"
                    SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeMB2, grbEchoMB2, grbDynamicMB2)
            End Select

        Catch
        End Try
    End Sub
#End Region

#Region "MB Event Handlers for AssignedModeTypeChanged"
    ''' <summary>
    ''' Both radio buttons of a pair raise CheckedChanged when the selection moves, so
    ''' AssignedModeChanged runs twice per click. It only reads the current Checked states, so the
    ''' second run gives the same result.
    ''' </summary>
    Private Sub AssignedModeTypeChangedMB1(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbVnaMB1.CheckedChanged, rbBroadcastMB1.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            ' Index 5 selects the MB1 branch of AssignedModeChanged; index 6 below selects MB2.
            AssignedModeChanged(5)
        Catch
        End Try
    End Sub
    Private Sub AssignedModeTypeChangedMB2(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbVnaMB2.CheckedChanged, rbBroadcastMB2.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            AssignedModeChanged(6)
        Catch
        End Try
    End Sub

#End Region

#Region "MB Event Handlers for AssignedModeType"
    ''' <summary>
    ''' Runs when SelectAddrModeGrpBoxToShow shows or hides an MB AssignedModeType box, that is,
    ''' when the address-mode value tag becomes or stops being 4.
    ''' </summary>
    Private Sub AssignedModeType_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) Handles AssignedModeTypeMB1.VisibleChanged, AssignedModeTypeMB2.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            ' The MB boxes are group boxes, as the SB ones are.
            Dim ValrevexSender As GroupBox = sender
            Select Case ValrevexSender.Name
                Case "AssignedModeTypeMB1"
                    ' Hiding the box disables its panel text. The same hidden flag goes to
                    ' AssignedModeTypeChanged with the block index (5 for MB1, 6 for MB2) and that
                    ' block's four far-side fields.
                    pAssignedModeTypeMB1.valrevexDisableText = Not ValrevexSender.Visible
                    AssignedModeTypeChanged(Not ValrevexSender.Visible, 5, FarVnaNumMB1, FarVportVnaMB1, FarVnaMultMB1, FarVportBrdcMB1)
                Case "AssignedModeTypeMB2"
                    pAssignedModeTypeMB2.valrevexDisableText = Not ValrevexSender.Visible
                    AssignedModeTypeChanged(Not ValrevexSender.Visible, 6, FarVnaNumMB2, FarVportVnaMB2, FarVnaMultMB2, FarVportBrdcMB2)
            End Select


        Catch
        End Try
    End Sub
#End Region

#Region "MB Event Handlers for Audio Settings - EchoGroup and DynamicGroup"
    ''' <summary>
    ''' Passes the new visibility of an MB echo group box, with that block's GroupEnabled and
    ''' EchoGroup controls, to UpdateEchoGrbBox.
    ''' </summary>
    Private Sub grbEcho_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbEchoMB1.VisibleChanged, grbEchoMB2.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim grbEcho As GroupBox = sender
            Select Case grbEcho.Name
                Case "grbEchoMB1"
                    ' The name check keeps each group box paired with its own block's controls;
                    ' MB1 never touches MB2's fields.
                    UpdateEchoGrbBox(grbEcho.Visible, GroupEnabledMB1, EchoGroupMB1)
                Case "grbEchoMB2"
                    UpdateEchoGrbBox(grbEcho.Visible, GroupEnabledMB2, EchoGroupMB2)
            End Select

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Disables both ESC fields of an MB block whenever its dynamic group box is hidden, and
    ''' enables them when it is shown, which happens for address-mode value tag 2.
    ''' </summary>
    Private Sub grbDynamic_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbDynamicMB1.VisibleChanged, grbDynamicMB2.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim grbDynamic As GroupBox = sender
            Select Case grbDynamic.Name
                Case "grbDynamicMB1"
                    ' Reads Visible after the change, so the fields follow the box's final state.
                    ESC1MB1.valrevexDisableText = Not grbDynamic.Visible
                    ESC2MB1.valrevexDisableText = Not grbDynamic.Visible
                Case "grbDynamicMB2"
                    ESC1MB2.valrevexDisableText = Not grbDynamic.Visible
                    ESC2MB2.valrevexDisableText = Not grbDynamic.Visible
            End Select
        Catch
        End Try
    End Sub
#End Region

#Region "SB Event Handlers for InterfaceType for SendType Functionality"
    ''' <summary>
    ''' First link of the SB chain: the interface type decides which address-mode combo box is shown
    ''' for that block.
    ''' </summary>
    Private Sub InterfaceTypeChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles InterfaceTypeSB1.TextChanged, InterfaceTypeSB2.TextChanged, InterfaceTypeSB3.TextChanged, InterfaceTypeSB4.TextChanged
        ' This check sits outside the Try, unlike in the other handlers; only the ValueTag lookup
        ' below is guarded.
        If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
        Dim ComBox As valrevexComboBox = sender
        Dim valueTag As Integer = 0
        ' If ValueTag throws, valueTag stays 0, which falls to Case Else in
        ' DisplayAddressModeComboBox and shows the plain address-mode combo box enabled.
        Try
            valueTag = ComBox.ValueTag(ComBox.Text)
        Catch
        End Try

        ' Each SB block passes its own Cin, Cout and plain address-mode combo boxes, in that
        ' order.
        Select Case ComBox.Name
            Case "InterfaceTypeSB1"
                DisplayAddressModeComboBox(valueTag, AddressModeCinSB1, AddressModeCoutSB1, AddressModeSB1)
            Case "InterfaceTypeSB2"
                DisplayAddressModeComboBox(valueTag, AddressModeCinSB2, AddressModeCoutSB2, AddressModeSB2)
            Case "InterfaceTypeSB3"
                DisplayAddressModeComboBox(valueTag, AddressModeCinSB3, AddressModeCoutSB3, AddressModeSB3)
            Case "InterfaceTypeSB4"
                DisplayAddressModeComboBox(valueTag, AddressModeCinSB4, AddressModeCoutSB4, AddressModeSB4)
        End Select

    End Sub
#End Region

#Region "Helper for InterfaceType changes."
    ''' <summary>
    ''' Sets the disable flags, then Visible, on the three address-mode combo boxes of one SB block.
    ''' In every case exactly one of the three ends up visible. Each Visible change raises
    ''' AddressModeVisibleChanged, and only the combo box made visible acts there, so its current
    ''' text then decides the group boxes.
    ''' </summary>
    Private Sub DisplayAddressModeComboBox(ByVal myValueTag As Integer, ByVal cbModeCin As valrevexComboBox, _
                                           ByVal cbModeCout As valrevexComboBox, ByVal cbModeDP As valrevexComboBox)

        ' Tags 1, 2 and 4 are handled explicitly; every other value, including 0 from a failed
        ' lookup, takes Case Else.
        Select Case myValueTag
            ' Tag 1 shows the same combo box as Case Else but leaves it disabled. Its text is
            ' still read by AddressModeVisibleChanged when it appears.
            Case 1
                cbModeCin.valrevexDisableText = True
                cbModeCout.valrevexDisableText = True
                cbModeDP.valrevexDisableText = True
                cbModeCin.Visible = False
                cbModeCout.Visible = False
                cbModeDP.Visible = True

            Case 2
                'Enable Cin but disable cout and dual port
                cbModeCin.valrevexDisableText = False
                cbModeCout.valrevexDisableText = True
                cbModeDP.valrevexDisableText = True
                cbModeCin.Visible = True
                cbModeCout.Visible = False
                cbModeDP.Visible = False

            Case 4
                'Enable Cout but disable cin and dual port
                cbModeCin.valrevexDisableText = True
                cbModeCout.valrevexDisableText = False
                cbModeDP.valrevexDisableText = True
                cbModeCin.Visible = False
                cbModeCout.Visible = True
                cbModeDP.Visible = False

            ' For example, a tag of 3 shows cbModeDP enabled and hides the Cin and Cout boxes.
            Case Else
                'Enable Dual Port but disable cin and cout
                cbModeCin.valrevexDisableText = True
                cbModeCout.valrevexDisableText = True
                cbModeDP.valrevexDisableText = False
                cbModeCin.Visible = False
                cbModeCout.Visible = False
                cbModeDP.Visible = True

        End Select

    End Sub
#End Region

#Region "SB Event Handlers for AddressMode Changes."
    ''' <summary>
    ''' Handles text changes on all twelve SB address-mode combo boxes. The three boxes of a block
    ''' drive the same three group boxes, so only the visible one is allowed to act. Otherwise a
    ''' hidden box's text change would overwrite the layout chosen by the shown one.
    ''' </summary>
    Private Sub AddressModeChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AddressModeSB1.TextChanged, AddressModeCinSB1.TextChanged, AddressModeCoutSB1.TextChanged, AddressModeSB2.TextChanged, AddressModeCinSB2.TextChanged, AddressModeCoutSB2.TextChanged, AddressModeSB3.TextChanged, AddressModeCinSB3.TextChanged, AddressModeCoutSB3.TextChanged, AddressModeSB4.TextChanged, AddressModeCinSB4.TextChanged, AddressModeCoutSB4.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim cbAddressMode As valrevexComboBox = sender

            ' In WinForms, Visible also reads False while a parent container is hidden, so no
            ' change is made then.
            If cbAddressMode.Visible Then
                Dim AddrValueTag As Integer = cbAddressMode.ValueTag(cbAddressMode.Text)
                Select Case cbAddressMode.Name
                    Case "AddressModeSB1", "AddressModeCinSB1", "AddressModeCoutSB1"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB1, grbEchoSB1, grbDynamicSB1)
                    Case "AddressModeSB2", "AddressModeCinSB2", "AddressModeCoutSB2"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB2, grbEchoSB2, grbDynamicSB2)
                    Case "AddressModeSB3", "AddressModeCinSB3", "AddressModeCoutSB3"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB3, grbEchoSB3, grbDynamicSB3)
                    Case "AddressModeSB4", "AddressModeCinSB4", "AddressModeCoutSB4"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB4, grbEchoSB4, grbDynamicSB4)
                End Select
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same body as AddressModeChangedSB but raised by visibility. When DisplayAddressModeComboBox
    ''' reveals a combo box, its already-selected text is applied at once without waiting for a text
    ''' change.
    ''' </summary>
    Private Sub AddressModeVisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AddressModeSB1.VisibleChanged, AddressModeCinSB1.VisibleChanged, AddressModeCoutSB1.VisibleChanged, AddressModeSB2.VisibleChanged, AddressModeCinSB2.VisibleChanged, AddressModeCoutSB2.VisibleChanged, AddressModeSB3.VisibleChanged, AddressModeCinSB3.VisibleChanged, AddressModeCoutSB3.VisibleChanged, AddressModeSB4.VisibleChanged, AddressModeCinSB4.VisibleChanged, AddressModeCoutSB4.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim cbAddressMode As valrevexComboBox = sender

            ' Hidden boxes are skipped, so the Visible = False steps in DisplayAddressModeComboBox
            ' do not alter the group boxes.
            If cbAddressMode.Visible Then
                Dim AddrValueTag As Integer = cbAddressMode.ValueTag(cbAddressMode.Text)
                Select Case cbAddressMode.Name
                    Case "AddressModeSB1", "AddressModeCinSB1", "AddressModeCoutSB1"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB1, grbEchoSB1, grbDynamicSB1)
                    Case "AddressModeSB2", "AddressModeCinSB2", "AddressModeCoutSB2"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB2, grbEchoSB2, grbDynamicSB2)
                    Case "AddressModeSB3", "AddressModeCinSB3", "AddressModeCoutSB3"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB3, grbEchoSB3, grbDynamicSB3)
                    Case "AddressModeSB4", "AddressModeCinSB4", "AddressModeCoutSB4"
                        SelectAddrModeGrpBoxToShow(AddrValueTag, AssignedModeTypeSB4, grbEchoSB4, grbDynamicSB4)
                End Select
            End If
        Catch
        End Try

    End Sub

#End Region

#Region "SB Event Handlers for AssignedModeTypeChanged"
    ''' <summary>
    ''' SB counterparts of the MB radio handlers; indexes 1 to 4 match SB1 to SB4 in
    ''' AssignedModeChanged.
    ''' </summary>
    Private Sub AssignedModeTypeChangedSB1(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB1.CheckedChanged, rbBroadcastSB1.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            AssignedModeChanged(1)
        Catch
        End Try
    End Sub
    Private Sub AssignedModeTypeChangedSB2(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB2.CheckedChanged, rbBroadcastSB2.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            AssignedModeChanged(2)
        Catch
        End Try
    End Sub
    Private Sub AssignedModeTypeChangedSB3(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB3.CheckedChanged, rbBroadcastSB3.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            AssignedModeChanged(3)
        Catch
        End Try
    End Sub
    Private Sub AssignedModeTypeChangedSB4(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB4.CheckedChanged, rbBroadcastSB4.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            AssignedModeChanged(4)
        Catch
        End Try
    End Sub


#End Region

#Region "SB Event Handlers for AssignedModeType"
    ''' <summary>
    ''' SB counterpart of AssignedModeType_VisibleChangedMB, using indexes 1 to 4 and the matching
    ''' block's far-side fields.
    ''' </summary>
    Private Sub AssignedModeType_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) Handles AssignedModeTypeSB1.VisibleChanged, AssignedModeTypeSB2.VisibleChanged, AssignedModeTypeSB3.VisibleChanged, AssignedModeTypeSB4.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim ValrevexSender As GroupBox = sender
            Select Case ValrevexSender.Name
                Case "AssignedModeTypeSB1"
                    ' The order is panel first, then AssignedModeTypeChanged, the same as in the
                    ' MB handler.
                    pAssignedModeTypeSB1.valrevexDisableText = Not ValrevexSender.Visible
                    AssignedModeTypeChanged(Not ValrevexSender.Visible, 1, FarVnaNumSB1, FarVportVnaSB1, FarVnaMultSB1, FarVportBrdcSB1)
                Case "AssignedModeTypeSB2"
                    pAssignedModeTypeSB2.valrevexDisableText = Not ValrevexSender.Visible
                    AssignedModeTypeChanged(Not ValrevexSender.Visible, 2, FarVnaNumSB2, FarVportVnaSB2, FarVnaMultSB2, FarVportBrdcSB2)
                Case "AssignedModeTypeSB3"
                    pAssignedModeTypeSB3.valrevexDisableText = Not ValrevexSender.Visible
                    AssignedModeTypeChanged(Not ValrevexSender.Visible, 3, FarVnaNumSB3, FarVportVnaSB3, FarVnaMultSB3, FarVportBrdcSB3)
                Case "AssignedModeTypeSB4"
                    pAssignedModeTypeSB4.valrevexDisableText = Not ValrevexSender.Visible
                    AssignedModeTypeChanged(Not ValrevexSender.Visible, 4, FarVnaNumSB4, FarVportVnaSB4, FarVnaMultSB4, FarVportBrdcSB4)
            End Select


        Catch
        End Try
    End Sub

#End Region

#Region "SB Event Handlers for Audio Settings - EchoGroup and DynamicGroup"
    ''' <summary>
    ''' Hands each SB echo group box's new visibility to UpdateEchoGrbBox with that block's own
    ''' GroupEnabled and EchoGroup controls.
    ''' </summary>
    Private Sub grbEcho_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbEchoSB1.VisibleChanged, grbEchoSB2.VisibleChanged, grbEchoSB3.VisibleChanged, grbEchoSB4.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim grbEcho As GroupBox = sender
            Select Case grbEcho.Name
                Case "grbEchoSB1"
                    UpdateEchoGrbBox(grbEcho.Visible, GroupEnabledSB1, EchoGroupSB1)
                Case "grbEchoSB2"
                    UpdateEchoGrbBox(grbEcho.Visible, GroupEnabledSB2, EchoGroupSB2)
                Case "grbEchoSB3"
                    UpdateEchoGrbBox(grbEcho.Visible, GroupEnabledSB3, EchoGroupSB3)
                Case "grbEchoSB4"
                    UpdateEchoGrbBox(grbEcho.Visible, GroupEnabledSB4, EchoGroupSB4)
            End Select

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ESC1 and ESC2 of an SB block are usable only while its dynamic group box is visible, which
    ''' follows address-mode value tag 2.
    ''' </summary>
    Private Sub grbDynamic_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbDynamicSB1.VisibleChanged, grbDynamicSB2.VisibleChanged, grbDynamicSB3.VisibleChanged, grbDynamicSB4.VisibleChanged
        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim grbDynamic As GroupBox = sender
            Select Case grbDynamic.Name
                Case "grbDynamicSB1"
                    ESC1SB1.valrevexDisableText = Not grbDynamic.Visible
                    ESC2SB1.valrevexDisableText = Not grbDynamic.Visible
                Case "grbDynamicSB2"
                    ESC1SB2.valrevexDisableText = Not grbDynamic.Visible
                    ESC2SB2.valrevexDisableText = Not grbDynamic.Visible
                Case "grbDynamicSB3"
                    ESC1SB3.valrevexDisableText = Not grbDynamic.Visible
                    ESC2SB3.valrevexDisableText = Not grbDynamic.Visible
                Case "grbDynamicSB4"
                    ESC1SB4.valrevexDisableText = Not grbDynamic.Visible
                    ESC2SB4.valrevexDisableText = Not grbDynamic.Visible
            End Select
        Catch
        End Try
    End Sub

#End Region


#Region "Helpers for AssignedModeChanged and SB Event Handlers for AssignedModeType"
    ''' <summary>
    ''' Applies the radio-button rule to one block: the VNA number and VNA port fields are enabled
    ''' only while the VNA button is checked. The multiplier field is enabled only while the
    ''' broadcast button is checked.
    ''' </summary>
    Private Sub AssignedModeChanged(ByVal sbIndex As Short)
        Try
            ' Indexes 1 to 4 are SB1 to SB4 and 5 to 6 are MB1 to MB2; any other index matches no
            ' case and changes nothing.
            Select Case sbIndex
                Case 1
                    FarVnaNumSB1.valrevexDisableText = Not rbVnaSB1.Checked
                    FarVportVnaSB1.valrevexDisableText = Not rbVnaSB1.Checked
                    ' The broadcast port needs broadcast checked and a multiplier of 0. For
                    ' example, broadcast checked with multiplier 3 disables it, and with 0 enables
                    ' it. OrElse skips reading the multiplier when broadcast is unchecked.
                    FarVportBrdcSB1.valrevexDisableText = Not rbBroadcastSB1.Checked _
                                                  OrElse FarVnaMultSB1.Value > 0
                    FarVnaMultSB1.valrevexDisableText = Not rbBroadcastSB1.Checked
                Case 2
                    FarVnaNumSB2.valrevexDisableText = Not rbVnaSB2.Checked
                    FarVportVnaSB2.valrevexDisableText = Not rbVnaSB2.Checked
                    FarVportBrdcSB2.valrevexDisableText = Not rbBroadcastSB2.Checked _
                                                  OrElse FarVnaMultSB2.Value > 0
                    FarVnaMultSB2.valrevexDisableText = Not rbBroadcastSB2.Checked
                Case 3
                    FarVnaNumSB3.valrevexDisableText = Not rbVnaSB3.Checked
                    FarVportVnaSB3.valrevexDisableText = Not rbVnaSB3.Checked
                    FarVportBrdcSB3.valrevexDisableText = Not rbBroadcastSB3.Checked _
                                             OrElse FarVnaMultSB3.Value > 0
                    FarVnaMultSB3.valrevexDisableText = Not rbBroadcastSB3.Checked
                Case 4
                    FarVnaNumSB4.valrevexDisableText = Not rbVnaSB4.Checked
                    FarVportVnaSB4.valrevexDisableText = Not rbVnaSB4.Checked
                    FarVportBrdcSB4.valrevexDisableText = Not rbBroadcastSB4.Checked _
                                             OrElse FarVnaMultSB4.Value > 0
                    FarVnaMultSB4.valrevexDisableText = Not rbBroadcastSB4.Checked
                Case 5
                    FarVnaNumMB1.valrevexDisableText = Not rbVnaMB1.Checked
                    FarVportVnaMB1.valrevexDisableText = Not rbVnaMB1.Checked
                    FarVportBrdcMB1.valrevexDisableText = Not rbBroadcastMB1.Checked _
                                             OrElse FarVnaMultMB1.Value > 0
                    FarVnaMultMB1.valrevexDisableText = Not rbBroadcastMB1.Checked
                Case 6
                    FarVnaNumMB2.valrevexDisableText = Not rbVnaMB2.Checked
                    FarVportVnaMB2.valrevexDisableText = Not rbVnaMB2.Checked
                    FarVportBrdcMB2.valrevexDisableText = Not rbBroadcastMB2.Checked _
                                             OrElse FarVnaMultMB2.Value > 0
                    FarVnaMultMB2.valrevexDisableText = Not rbBroadcastMB2.Checked

            End Select


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows at most one of the three group boxes for the tag: 4 shows the assigned-mode box, 1 the
    ''' echo box and 2 the dynamic box. Any other tag hides all three, for example 3 or 0.
    ''' </summary>
    Private Sub SelectAddrModeGrpBoxToShow(ByVal myValueTag As Integer, ByVal cbAsgnMode As GroupBox, _
                                           ByVal cbEcho As GroupBox, ByVal cbDyn As GroupBox)
        Try
            ' Each box that changes visibility raises its own VisibleChanged handler above. A box
            ' whose visibility is unchanged raises nothing, so its dependent fields keep their
            ' state.
            cbAsgnMode.Visible = (myValueTag = 4)
            cbEcho.Visible = myValueTag = 1
            cbDyn.Visible = myValueTag = 2

        Catch
        End Try

    End Sub

#End Region


#Region "Event for FarVnaMult"
    ''' <summary>
    ''' Keeps the broadcast port rule current when a multiplier changes without a radio-button
    ''' change. Any value above 0 disables the port, and 0 enables it.
    ''' </summary>
    Private Sub FarVnaBrdcPortEnable(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles FarVnaMultMB1.ValueChanged, FarVnaMultMB2.ValueChanged, FarVnaMultSB1.ValueChanged, FarVnaMultSB2.ValueChanged, FarVnaMultSB3.ValueChanged, FarVnaMultSB4.ValueChanged

        Try
            If Unit Is Nothing Then Exit Sub 'Don't do anything if no unit has been selected.
            Dim myValrevexSpinBox As valrevexSpinBoxInt = sender
            Select Case myValrevexSpinBox.Name
                Case "FarVnaMultMB1"
                    ' Only the multiplier is read here; the broadcast radio button's part of the
                    ' rule is applied by AssignedModeChanged whenever a radio button changes.
                    FarVportBrdcMB1.valrevexDisableText = FarVnaMultMB1.Value > 0
                Case "FarVnaMultMB2"
                    FarVportBrdcMB2.valrevexDisableText = FarVnaMultMB2.Value > 0
                Case "FarVnaMultSB1"
                    FarVportBrdcSB1.valrevexDisableText = FarVnaMultSB1.Value > 0
                Case "FarVnaMultSB2"
                    FarVportBrdcSB2.valrevexDisableText = FarVnaMultSB2.Value > 0
                Case "FarVnaMultSB3"
                    FarVportBrdcSB3.valrevexDisableText = FarVnaMultSB3.Value > 0
                Case "FarVnaMultSB4"
                    FarVportBrdcSB4.valrevexDisableText = FarVnaMultSB4.Value > 0
            End Select

        Catch
        End Try
    End Sub
#End Region

End Class
