' Keeps a device screen's per-slot counter fields, per-port fields and timing/PDH datapoint
' selectors in step with checkbox state, label text and alerts from the unit. A slot checkbox
' change goes through UpdateSlots to UpdateTimingAndPDH, which picks the PDH datapoint name and
' then calls UpdateTimingModeDp. UpdateTimingModeDp picks the timing-mode datapoint name from
' firmware, unit option, checked slots and the selected PDH mode, and a changed name triggers a
' reflective Reset followed by Init on the control. Label TextChanged handlers enable or disable
' related fields from the numeric value behind the label text. Alert handlers cache flash version,
' loss status, port format and T1 bits in member fields and refresh what those values affect, with
' port fields refreshed only while tab index 3 is selected; each event and alert handler reports
' exceptions through TransferError.
Imports Defs
Imports ValrevexControls.Controls
Imports ValrevexControls.ChannelDisplay
Imports ValrevexControls.DatapointControls


Partial Public Class CDAXv3
    Inherits UnitBaseControl


#Region "Slot Checkbox events"
    ' When slot checkbox is checked "Display the window"
    Private Sub SlotStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotStatus1.TextChanged, SlotStatus2.TextChanged, SlotStatus3.TextChanged, SlotStatus4.TextChanged, SlotStatus5.TextChanged, SlotStatus6.TextChanged, SlotStatus7.TextChanged
        ' Runs for all seven slot status labels, but acts only when the slot's checkbox is checked
        ' and the label has text; an unchecked slot is skipped because UpdateSlots has already
        ' disabled its counter fields.
        Try


            ' Convert to a label
            Dim thisControl As valrevexLabel = CType(sender, valrevexLabel)

            ' The label's array index selects its checkbox, so both the array and that element
            ' must exist; until they do, text changes are ignored instead of raising.
            If SlotCheckboxesArray Is Nothing OrElse SlotCheckboxesArray(thisControl.valrevexDpArrayIndex) Is Nothing Then
                Return
            End If

            ' check if this checkbox is checked
            If CType(SlotCheckboxesArray(thisControl.valrevexDpArrayIndex), CheckBox).Checked AndAlso thisControl.Text <> "" Then
                ' Is it a T1, N64 or E1? The only cards with these types of data...

                Dim isPresent As Boolean
                ' The decision uses the numeric value ValueTag derives from the displayed text,
                ' not the text itself.
                Dim slotType As Integer = thisControl.ValueTag(thisControl.Text) ' Get slot type val from label text
                'slot types: 0 = absent, 1 = NotRespond, 2 = Fixed,
                '3 = locally managed (not yet configured), 4 = T1, 5 = N64, 6 = E1

                isPresent = (slotType >= 0 And slotType < 4)
                ' Types 0 through 3 set isPresent, which disables the counters; 4 to 6, and any
                ' other value, clear it. Example: with index 0, a text mapping to 4 (T1) enables
                ' CvCount1 through RcvTestByte1, while one mapping to 2 (Fixed) greys them out.
                ' Index n drives the fields with suffix n+1, and an index above 6 matches no Case
                ' and changes nothing.
                Select Case thisControl.valrevexDpArrayIndex

                    Case 0
                        CvCount1.valrevexDisableText = isPresent
                        BerCount1.valrevexDisableText = isPresent
                        FarCvCount1.valrevexDisableText = isPresent
                        FarBerCount1.valrevexDisableText = isPresent
                        RcvTestByte1.valrevexDisableText = isPresent

                    Case 1

                        CvCount2.valrevexDisableText = isPresent
                        BerCount2.valrevexDisableText = isPresent
                        FarCvCount2.valrevexDisableText = isPresent
                        FarBerCount2.valrevexDisableText = isPresent
                        RcvTestByte2.valrevexDisableText = isPresent

                    Case 2
                        CvCount3.valrevexDisableText = isPresent
                        BerCount3.valrevexDisableText = isPresent
                        FarCvCount3.valrevexDisableText = isPresent
                        FarBerCount3.valrevexDisableText = isPresent
                        RcvTestByte3.valrevexDisableText = isPresent


                    Case 3

                        CvCount4.valrevexDisableText = isPresent
                        BerCount4.valrevexDisableText = isPresent
                        FarCvCount4.valrevexDisableText = isPresent
                        FarBerCount4.valrevexDisableText = isPresent
                        RcvTestByte4.valrevexDisableText = isPresent


                    Case 4

                        CvCount5.valrevexDisableText = isPresent
                        BerCount5.valrevexDisableText = isPresent
                        FarCvCount5.valrevexDisableText = isPresent
                        FarBerCount5.valrevexDisableText = isPresent
                        RcvTestByte5.valrevexDisableText = isPresent


                    Case 5

                        CvCount6.valrevexDisableText = isPresent
                        BerCount6.valrevexDisableText = isPresent
                        FarCvCount6.valrevexDisableText = isPresent
                        FarBerCount6.valrevexDisableText = isPresent
                        RcvTestByte6.valrevexDisableText = isPresent


                    Case 6

                        CvCount7.valrevexDisableText = isPresent
                        BerCount7.valrevexDisableText = isPresent
                        FarCvCount7.valrevexDisableText = isPresent
                        FarBerCount7.valrevexDisableText = isPresent
                        RcvTestByte7.valrevexDisableText = isPresent

                End Select
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".SlotStatus_TextChanged"))
        End Try


    End Sub

    ' Is any slot checked?
    Private Function AnySlotChecked() As Boolean
        ' Starts as False, so a missing array (For Each throws and the empty Catch swallows it),
        ' an empty array, or a Nothing element reached before any checked box all report no slot
        ' checked.
        Dim returnVal As Boolean = False
        Try

            Dim thisControl As valrevexCheckBox
            For Each thisControl In SlotCheckboxesArray
                If thisControl.Checked Then
                    returnVal = True
                    Exit For
                End If
            Next
        Catch
        End Try
        Return returnVal
    End Function

    ' When the slot checkbox changes of state
    Private Sub UpdateSlots(ByVal slot As valrevexCheckBox, Optional ByVal resetEdited As Boolean = True)
        ' Applies one slot checkbox change to that slot's fields and then re-evaluates the global
        ' timing and PDH datapoints; resetEdited goes on to UpdateTimingAndPDH, where False keeps
        ' a pending timing-mode edit when no slot is checked or edited.
        Dim thisCtrlIsNotChecked As Boolean
        Try
            ' Invert State
            thisCtrlIsNotChecked = Not CType(slot, CheckBox).Checked

            ' Unchecking disables every field of the slot. Checking re-enables only the BER
            ' threshold, JvtVt, transmit test byte and status fields; the counters and receive
            ' test byte keep their state until SlotStatus_TextChanged judges the slot type. Index
            ' n maps to suffix n+1 as in SlotStatus_TextChanged.
            Select Case slot.valrevexDpArrayIndex

                Case 0
                    BerThreshold1.valrevexDisableText = thisCtrlIsNotChecked
                    JvtVt1.valrevexDisableText = thisCtrlIsNotChecked
                    XmtTestByte1.valrevexDisableText = thisCtrlIsNotChecked
                    If thisCtrlIsNotChecked Then
                        CvCount1.valrevexDisableText = thisCtrlIsNotChecked
                        BerCount1.valrevexDisableText = thisCtrlIsNotChecked
                        FarCvCount1.valrevexDisableText = thisCtrlIsNotChecked
                        FarBerCount1.valrevexDisableText = thisCtrlIsNotChecked
                        RcvTestByte1.valrevexDisableText = thisCtrlIsNotChecked
                    End If
                    SlotStatus1.valrevexDisableText = thisCtrlIsNotChecked
                    ' Called directly with no event args so the receive test byte's colour is
                    ' re-evaluated against its new enabled state; the handler never reads e.
                    RcvTestByte_TextChanged(RcvTestByte1, Nothing)
                Case 1
                    BerThreshold2.valrevexDisableText = thisCtrlIsNotChecked
                    JvtVt2.valrevexDisableText = thisCtrlIsNotChecked
                    XmtTestByte2.valrevexDisableText = thisCtrlIsNotChecked
                    If thisCtrlIsNotChecked Then
                        CvCount2.valrevexDisableText = thisCtrlIsNotChecked
                        BerCount2.valrevexDisableText = thisCtrlIsNotChecked
                        FarCvCount2.valrevexDisableText = thisCtrlIsNotChecked
                        FarBerCount2.valrevexDisableText = thisCtrlIsNotChecked
                        RcvTestByte2.valrevexDisableText = thisCtrlIsNotChecked
                    End If
                    SlotStatus2.valrevexDisableText = thisCtrlIsNotChecked
                    RcvTestByte_TextChanged(RcvTestByte2, Nothing)
                Case 2
                    BerThreshold3.valrevexDisableText = thisCtrlIsNotChecked
                    JvtVt3.valrevexDisableText = thisCtrlIsNotChecked
                    XmtTestByte3.valrevexDisableText = thisCtrlIsNotChecked
                    If thisCtrlIsNotChecked Then
                        CvCount3.valrevexDisableText = thisCtrlIsNotChecked
                        BerCount3.valrevexDisableText = thisCtrlIsNotChecked
                        FarCvCount3.valrevexDisableText = thisCtrlIsNotChecked
                        FarBerCount3.valrevexDisableText = thisCtrlIsNotChecked
                        RcvTestByte3.valrevexDisableText = thisCtrlIsNotChecked
                    End If
                    SlotStatus3.valrevexDisableText = thisCtrlIsNotChecked
                    RcvTestByte_TextChanged(RcvTestByte3, Nothing)
                Case 3
                    BerThreshold4.valrevexDisableText = thisCtrlIsNotChecked
                    JvtVt4.valrevexDisableText = thisCtrlIsNotChecked
                    XmtTestByte4.valrevexDisableText = thisCtrlIsNotChecked
                    If thisCtrlIsNotChecked Then
                        CvCount4.valrevexDisableText = thisCtrlIsNotChecked
                        BerCount4.valrevexDisableText = thisCtrlIsNotChecked
                        FarCvCount4.valrevexDisableText = thisCtrlIsNotChecked
                        FarBerCount4.valrevexDisableText = thisCtrlIsNotChecked
                        RcvTestByte4.valrevexDisableText = thisCtrlIsNotChecked
                    End If
                    SlotStatus4.valrevexDisableText = thisCtrlIsNotChecked
                    RcvTestByte_TextChanged(RcvTestByte4, Nothing)
                Case 4
                    BerThreshold5.valrevexDisableText = thisCtrlIsNotChecked
                    JvtVt5.valrevexDisableText = thisCtrlIsNotChecked
                    XmtTestByte5.valrevexDisableText = thisCtrlIsNotChecked
                    If thisCtrlIsNotChecked Then
                        CvCount5.valrevexDisableText = thisCtrlIsNotChecked
                        BerCount5.valrevexDisableText = thisCtrlIsNotChecked
                        FarCvCount5.valrevexDisableText = thisCtrlIsNotChecked
                        FarBerCount5.valrevexDisableText = thisCtrlIsNotChecked
                        RcvTestByte5.valrevexDisableText = thisCtrlIsNotChecked
                    End If
                    SlotStatus5.valrevexDisableText = thisCtrlIsNotChecked
                    RcvTestByte_TextChanged(RcvTestByte5, Nothing)
                Case 5
                    BerThreshold6.valrevexDisableText = thisCtrlIsNotChecked
                    JvtVt6.valrevexDisableText = thisCtrlIsNotChecked
                    XmtTestByte6.valrevexDisableText = thisCtrlIsNotChecked
                    If thisCtrlIsNotChecked Then
                        CvCount6.valrevexDisableText = thisCtrlIsNotChecked
                        BerCount6.valrevexDisableText = thisCtrlIsNotChecked
                        FarCvCount6.valrevexDisableText = thisCtrlIsNotChecked
                        FarBerCount6.valrevexDisableText = thisCtrlIsNotChecked
                        RcvTestByte6.valrevexDisableText = thisCtrlIsNotChecked
                    End If
                    SlotStatus6.valrevexDisableText = thisCtrlIsNotChecked
                    RcvTestByte_TextChanged(RcvTestByte6, Nothing)
                Case 6
                    BerThreshold7.valrevexDisableText = thisCtrlIsNotChecked
                    JvtVt7.valrevexDisableText = thisCtrlIsNotChecked
                    XmtTestByte7.valrevexDisableText = thisCtrlIsNotChecked
                    If thisCtrlIsNotChecked Then
                        CvCount7.valrevexDisableText = thisCtrlIsNotChecked
                        BerCount7.valrevexDisableText = thisCtrlIsNotChecked
                        FarCvCount7.valrevexDisableText = thisCtrlIsNotChecked
                        FarBerCount7.valrevexDisableText = thisCtrlIsNotChecked
                        RcvTestByte7.valrevexDisableText = thisCtrlIsNotChecked
                    End If
                    SlotStatus7.valrevexDisableText = thisCtrlIsNotChecked
                    RcvTestByte_TextChanged(RcvTestByte7, Nothing)
            End Select

            ' Runs for every index, including one that matched no Case; hasBeenEdited keeps its
            ' default False here, so this path never clears the timing combo's selection.
            UpdateTimingAndPDH(resetEdited)

        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".UpdateSlots"))
        End Try
    End Sub


#End Region
    'If T1/E1 slots have at least one checked & there are no TIF slots, that dp shows up  
    Private Sub UpdateTimingAndPDH(ByVal resetEdited As Boolean, Optional ByVal hasBeenEdited As Boolean = False)
        ' Works in three steps: choose and rebind the PDH datapoint, rebuild the timing-mode
        ' datapoint, then decide from checked versus edited slots whether a pending timing edit is
        ' cancelled and whether TimingModeDrop is ticked.
        Try
            'update pdh dp name based on flash
            Dim isNewE1Firmware As Boolean = UsingNewE1Firmware
            Dim pdhOldDpName As String = comboPDH.valrevexDpName
            Dim timingOldDpName As String = comboTimingMode.valrevexDpName
            Dim pdhNewDpName As String = ""
            Dim timingNewDpName As String = ""
            Dim pdhControl As DatapointCustomControl = Me.comboPDH
            Dim timingControl As DatapointCustomControl = Me.comboTimingMode
            Dim isAnySlotChecked As Boolean = AnySlotChecked()
            ' New E1 firmware picks the TIF or NoTIF PDH variant by whether any slot is checked;
            ' older firmware uses PDHMode_v1 for the E1 option and UnitMode for every other
            ' option.
            If isNewE1Firmware Then
                If isAnySlotChecked Then
                    pdhNewDpName = "PDHMode_v2_TIF"
                Else
                    pdhNewDpName = "PDHMode_v2_NoTIF"
                End If

            ElseIf m_UnitOption = m_E1Option Then
                pdhNewDpName = "PDHMode_v1"
            Else
                pdhNewDpName = "UnitMode"
            End If

            ' With new E1 firmware the PDH combo moves left by NumOfRowsE1 and widens by the same
            ' amount, so its right edge stays at OpModeAwake.Left + OpModeAwake.Width while it
            ' gains room on the left; otherwise it lines up exactly with OpModeAwake.
            If UsingNewE1Firmware Then
                comboPDH.Left = OpModeAwake.Left - NumOfRowsE1
                comboPDH.Width = OpModeAwake.Width + NumOfRowsE1
            Else
                comboPDH.Left = OpModeAwake.Left
                comboPDH.Width = OpModeAwake.Width
            End If

            ' Only a changed name rebinds the PDH control, by Reset then Init(Unit, Nothing).
            ' GetMethod returns Nothing if no Reset method is found, and the Invoke on Nothing
            ' then raises and ends in TransferError before the timing datapoint is rebuilt.
            If pdhNewDpName <> pdhOldDpName Then
                comboPDH.valrevexDpName = pdhNewDpName
                ' Reset and Init are private implementations of the datapoint controls: called the way the host calls them.
                pdhControl.GetType().GetMethod("Reset", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(pdhControl, Nothing)
                pdhControl.Init(Unit, Nothing)
            End If

            ' Must follow the PDH rebind because the new-firmware branch of UpdateTimingModeDp
            ' reads comboPDH.SelectedItem; True forces a timing combo reset even when its
            ' datapoint name is unchanged.
            UpdateTimingModeDp(True)

            ' done updating pdhMode and timing mode.  Now, should we show them?
            Dim isAnySlotEdited As Boolean = False
            Dim thisControl As DatapointCustomControl
            ' Each slot checkbox is read through its DatapointCustomControl type to reach
            ' IsEdited; a failed cast ends in TransferError before TimingModeDrop is touched.
            For Each ctrl As valrevexCheckBox In SlotCheckboxesArray
                thisControl = CType(ctrl, DatapointCustomControl)
                If thisControl.IsEdited Then
                    isAnySlotEdited = True
                    Exit For ' one slot/chan being edited is enough to warrant showing & allowing changes to the global IF PDH and timing dps.
                End If
            Next

            ' Four cases follow. Checked and unedited: any timing edit is cancelled and
            ' TimingModeDrop keeps its state. Edited but none checked: old firmware shows
            ' m_msgDropPorts and a remote unit ticks TimingModeDrop. Edited and checked: old
            ' firmware shows m_msgJifPort and the box is cleared. Neither: the box is cleared and
            ' a timing edit is cancelled only when resetEdited is True.
            If isAnySlotChecked And Not isAnySlotEdited Then
                If timingControl.IsEdited Then
                    timingControl.Cancel()
                End If
                'Disabled by default
                Return
            ElseIf isAnySlotEdited And Not isAnySlotChecked Then
                If Not isNewE1Firmware Then
                    If hasBeenEdited Then
                        ' The selection is cleared only when the caller reports the timing combo
                        ' as edited; the message text is set either way.
                        comboTimingMode.SelectedIndex = -1
                    End If
                    comboTimingMode.Text = m_msgDropPorts
                End If
                ' A local unit (m_IsLocal True) leaves TimingModeDrop untouched on this path.
                If Not m_IsLocal Then
                    TimingModeDrop.Checked = True
                End If

            ElseIf isAnySlotEdited And isAnySlotChecked Then ' mismatch
                If Not isNewE1Firmware Then
                    comboTimingMode.SelectedIndex = -1
                    comboTimingMode.Text = m_msgJifPort
                End If
                TimingModeDrop.Checked = False
            Else
                If resetEdited AndAlso timingControl.IsEdited Then
                    timingControl.Cancel()
                End If

                TimingModeDrop.Checked = False
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".UpdateTimingAndPDH"))
        End Try


    End Sub
    ' ******************** end dp modification based on user interaction *************************************
    Public Sub OnFirmwareVerAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            ' A value CInt cannot convert raises and goes to TransferError with the cached version
            ' unchanged.
            Dim newFirmwareVersion As Integer = CInt(Value)

            ' Only a different version updates m_FlashVersion and rebuilds the timing combo with a
            ' forced reset, since UpdateTimingModeDp picks names by flash version (32 for the old
            ' E1 case, below 5 for other old units).
            If newFirmwareVersion <> m_FlashVersion Then
                m_FlashVersion = newFirmwareVersion
                UpdateTimingModeDp(True)
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".OnFirmwareVerAlert"))
        End Try
    End Sub

    Public Sub LosAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        ' Routes by the sender's datapoint name: LossStatusQ updates m_LOS_Q and redraws column 2
        ' of xConnectCols, LossStatusP updates m_LOS_P and column 3, and any other name is
        ' ignored. A column is redrawn only when its cached flag actually changes, so repeated
        ' alerts with the same value do no redraw.
        Try 'status port Q    status port P
            Dim newVal As Boolean
            newVal = CBool(Value)
            Dim thisDpName As String = sender.DatapointName
            If thisDpName = "LossStatusQ" Then
                If newVal <> m_LOS_Q Then
                    m_LOS_Q = newVal
                    xConnectCols(2).UpdateColumn(True)
                End If

            ElseIf thisDpName = "LossStatusP" Then
                If newVal <> m_LOS_P Then
                    m_LOS_P = newVal
                    xConnectCols(3).UpdateColumn(True)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".XpStatusAlert"))
        End Try
    End Sub


    Private Sub UpdateEvolutionModeView()
        Try
            ' Evolution mode is shown only for non-E1 units with flash version 76 or higher; for
            ' example version 76 on a non-E1 unit shows it, while version 75, or any version with
            ' the E1 option, hides and disables it.
            Dim showEvolution As Boolean = Not (m_UnitOption = m_E1Option) And m_FlashVersion >= 76
            EvolutionMode.Visible = showEvolution
            EvolutionMode.valrevexDisableText = Not showEvolution
            ' Both layouts keep the X positions and change only grbMode's height and the Y of
            ' grbLocation and grbUnit, which are placed below it.
            If showEvolution Then
                grbMode.Height = c_grbMode_Height_with_Evol_Mode
                grbLocation.Location = New System.Drawing.Point(c_grbLocation_Location_X, c_grbLocation_Location_Y_with_Evol_Mode)
                grbUnit.Location = New System.Drawing.Point(c_grbUnit_Location_X, c_grbUnit_Location_Y_with_Evol_Mode)
            Else
                grbMode.Height = c_grbMode_Height_without_Evol_Mode
                grbLocation.Location = New System.Drawing.Point(c_grbLocation_Location_X, c_grbLocation_Location_Y__without_Evol_Mode)
                grbUnit.Location = New System.Drawing.Point(c_grbUnit_Location_X, c_grbUnit_Location_Y__without_Evol_Mode)
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".UpdateEvolutionModeView"))
        End Try

    End Sub

    Private Sub UpdateTimingModeDp(Optional ByVal doReset As Boolean = False)
        ' Picks the timing-mode datapoint name from firmware, unit option, checked slots and PDH
        ' selection, then rebinds comboTimingMode when the name changed or doReset is True.
        Try
            Dim isAnySlotChecked As Boolean = AnySlotChecked()
            Dim newDpName As String = ""
            Dim oldDpName As String = comboTimingMode.valrevexDpName

            Dim newE1Firmware As Boolean = UsingNewE1Firmware

            ' Old firmware with the E1 option: a checked slot gives the read-only name; otherwise
            ' flash 32 gives TimingMode_v1 and any other version TimingMode_v1_Int. Other options:
            ' a checked slot gives TimingModeText; otherwise flash 4 gives TimingMode and flash 5
            ' or higher TimingModeInt.
            If Not newE1Firmware Then ' old firmware.
                If m_UnitOption = m_E1Option Then
                    ' this is old firmware and old E1 card.  Timing mode is READ ONLY...but...we want to display an editable dp in case
                    ' slots are dropped to allow user to specify the desired timing mode.
                    If isAnySlotChecked Then
                        newDpName = "TimingMode_v1_ReadOnly"
                    Else
                        If m_FlashVersion = 32 Then
                            newDpName = "TimingMode_v1"
                        Else
                            newDpName = "TimingMode_v1_Int"
                        End If
                    End If
                Else ' this is T1 or DDW (these are (will be) merged eventually) these cards ALWAYS have TIF.
                    If isAnySlotChecked Then
                        newDpName = "TimingModeText"
                    Else
                        If m_FlashVersion < 5 Then
                            newDpName = "TimingMode"
                        Else
                            newDpName = "TimingModeInt"
                        End If
                    End If
                End If
            Else ' new firmware for e1, not for t1...yet. Then e1 timing mode is dependent on both pdh and slots, both manual and automatic (local).
                ' With new firmware and no checked slot, the PDH combo's selected item decides:
                ' ring master and ring normal get their own names, while unprotected, no selection
                ' or any unrecognised text all fall back to TimingMode_v2_NoTIF_Unprot.
                If isAnySlotChecked Then
                    newDpName = "TimingMode_v2_TIF"
                Else
                    newDpName = "TimingMode_v2_NoTIF_Unprot"
                    If comboPDH.SelectedItem IsNot Nothing Then
                        Dim pdhModeChar As String = comboPDH.SelectedItem.ToString()
                        If pdhModeChar = "E1 Unprotected" Then
                            newDpName = "TimingMode_v2_NoTIF_Unprot"
                        ElseIf pdhModeChar = "E1 Ring Master" Then
                            newDpName = "TimingMode_v2_NoTIF_Master"
                        ElseIf pdhModeChar = "E1 Ring Normal" Then
                            newDpName = "TimingMode_v2_NoTIF_Normal"
                        End If
                    End If
                End If
            End If


            ' The name is assigned before the comparison, so the combo always carries the latest
            ' choice; Reset and Init then run only when forced or changed.
            comboTimingMode.valrevexDpName = newDpName
            If doReset Or newDpName <> oldDpName Then
                ' Reset and Init are private implementations of the datapoint controls: called the way the host calls them.
                comboTimingMode.GetType().GetMethod("Reset", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(comboTimingMode, Nothing)
                DirectCast(comboTimingMode, valrevexCustomControl).Init(Unit, Nothing)
            End If

        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".UpdateTimingModeDp"))
        End Try


    End Sub

#Region "Update Display Text"

    ' Text for receive test byte / test result
    Private Sub RcvTestByte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestByte1.TextChanged, RcvTestByte2.TextChanged, RcvTestByte3.TextChanged, RcvTestByte4.TextChanged, RcvTestByte5.TextChanged, RcvTestByte6.TextChanged, RcvTestByte7.TextChanged

        ' Recolours the receive test byte only while it is enabled and non-empty: "-" restores the
        ' default control colour and any other text turns it light sky blue. A disabled or empty
        ' label keeps whatever colour it had, and e is never read, which lets UpdateSlots call
        ' this with Nothing.
        Try
            ' Convert to a label
            Dim thisControl As valrevexLabel = CType(sender, valrevexLabel)

            If thisControl.valrevexDisableText = False Then

                If thisControl.Text <> "" Then
                    If thisControl.Text <> "-" Then
                        thisControl.BackColor = Color.LightSkyBlue
                    Else
                        thisControl.BackColor = SystemColors.Control
                    End If
                End If
            End If
        Catch ex As Exception
            Me.TransferError(ex, String.Concat(Me.Name, ".RcvTestByte1_TextChanged"))
        End Try

    End Sub

    ' Text for Mode, Status, PDH Timing ...
    Private Sub Mode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModeP.TextChanged, ModeQ.TextChanged, ModeR.TextChanged, ModeS.TextChanged
        ' Handles the four port mode labels and ignores empty text. Mode values 2 through 6 clear
        ' isPresent and enable Status and Output; only 2 clears isDroppedPort and enables Soy,
        ' Priority and Force. Example: mode 2 enables all five fields, mode 4 enables only Status
        ' and Output, and mode 0 or 7 disables all of them.
        Try
            ' Convert to a label
            Dim thisControl As valrevexLabel = CType(sender, valrevexLabel)

            If thisControl.Text <> "" Then
                ' Are modes disabled

                Dim isDroppedPort As Boolean
                Dim isPresent As Boolean
                Dim modeVal As Integer = thisControl.ValueTag(thisControl.Text) ' Get mode val from label text
                isPresent = modeVal < 2 Or modeVal > 6
                isDroppedPort = modeVal <> 2

                ' Array indexes run opposite to the port letters: index 0 is port S, 1 is R, 2 is
                ' Q and 3 is P.
                Select Case thisControl.valrevexDpArrayIndex

                    Case 0 ' used to be StatusA / s6.

                        StatusS.valrevexDisableText = isPresent

                        OutputS.valrevexDisableText = isPresent

                        SoyS.valrevexDisableText = isDroppedPort
                        PriorityS.valrevexDisableText = isDroppedPort
                        ForceS.valrevexDisableText = isDroppedPort

                    Case 1 ' used to be StatusB. / Soyo / s5

                        StatusR.valrevexDisableText = isPresent

                        OutputR.valrevexDisableText = isPresent

                        SoyR.valrevexDisableText = isDroppedPort
                        PriorityR.valrevexDisableText = isDroppedPort
                        ForceR.valrevexDisableText = isDroppedPort

                    Case 2 'Status r/r / Soyo / s4

                        StatusQ.valrevexDisableText = isPresent

                        OutputQ.valrevexDisableText = isPresent

                        SoyQ.valrevexDisableText = isDroppedPort
                        PriorityQ.valrevexDisableText = isDroppedPort
                        ForceQ.valrevexDisableText = isDroppedPort

                    Case 3

                        StatusP.valrevexDisableText = isPresent

                        OutputP.valrevexDisableText = isPresent


                        SoyP.valrevexDisableText = isDroppedPort
                        PriorityP.valrevexDisableText = isDroppedPort
                        ForceP.valrevexDisableText = isDroppedPort
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".Mode_TextChanged"))
        End Try

    End Sub

#End Region
#Region "Timing Handling"

    Public Sub OnTimingModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)

        ' The PDH timing disable flag is stored on every alert; the four PdhTiming fields are
        ' recomputed only while tab index 3 is selected.
        Try
            Dim newVal As Boolean = CBool(Value)
            m_PdhTimingDisable = newVal

            If Me.MainTabControl.SelectedIndex = 3 Then

                ' A port's field is disabled if any one of four conditions holds: its format is
                ' not T1E1, m_PdhMode is 0, timing is disabled, or that port's T1 bits are
                ' enabled. Example: PdhTimingR is enabled only when m_PortFormat(1) is T1E1,
                ' m_PdhMode is non-zero, the flag is False and m_PortT1BitsEnabled(1) is False.
                PdhTimingS.valrevexDisableText = (m_PortFormat(0) <> XpMode.T1E1) Or m_PdhMode = 0 Or m_PdhTimingDisable Or m_PortT1BitsEnabled(0)
                PdhTimingR.valrevexDisableText = (m_PortFormat(1) <> XpMode.T1E1) Or m_PdhMode = 0 Or m_PdhTimingDisable Or m_PortT1BitsEnabled(1)
                PdhTimingQ.valrevexDisableText = (m_PortFormat(2) <> XpMode.T1E1) Or m_PdhMode = 0 Or m_PdhTimingDisable Or m_PortT1BitsEnabled(2)
                PdhTimingP.valrevexDisableText = (m_PortFormat(3) <> XpMode.T1E1) Or m_PdhMode = 0 Or m_PdhTimingDisable Or m_PortT1BitsEnabled(3)

            End If

        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".OnTimingModeChanged"))
        End Try

    End Sub

#End Region
#Region "Display Changes"

    Public Sub T1PortModeAlert(sender As valrevexAlert, Value As Object, Index As Integer)

        Try

            ' The raw value is mapped to an XpMode and cached for that port index even if
            ' unchanged; an index outside m_PortFormat raises and goes to TransferError. Only the
            ' port that changed is redrawn, and only while tab index 3 is selected.
            Dim newVal As XpMode = GetPortFormat(CInt(Value))
            m_PortFormat(Index) = newVal
            If Me.MainTabControl.SelectedIndex = 3 Then 'formatted tab
                Me.UpdateT1Ports(Index)
            End If

        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".T1PortModeAlert"))
        End Try


    End Sub


    Private Function GetPortFormat(ByVal newVal As Integer) As XpMode
        Try

            ' Every value not listed, including 0, 2 and 6, becomes Other; only T1E1 lets
            ' OnTimingModeChanged enable a port's PdhTiming field.
            Select Case newVal
                Case 4 'Xpmode TD
                    GetPortFormat = XpMode.T1E1
                Case 5 'xpmode sfp
                    GetPortFormat = XpMode.SFP
                Case 1, 3 'wrong decode, so this is xpmode tie or xpmode cfg
                    GetPortFormat = XpMode.Tie
                Case 7
                    GetPortFormat = XpMode.Off
                Case Else
                    GetPortFormat = XpMode.Other
            End Select


        Catch
            Return XpMode.Off
        End Try


    End Function
    Public Sub T1BitsEnabledAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try

            ' Unlike T1PortModeAlert, the cache and redraw change only when the value differs, so
            ' a repeated alert does nothing; True is one of the conditions that disable that
            ' port's PdhTiming field in OnTimingModeChanged.
            Dim newVal As Boolean = CBool(Value)

            If m_PortT1BitsEnabled(Index) <> newVal Then
                m_PortT1BitsEnabled(Index) = newVal
                If Me.MainTabControl.SelectedIndex = 3 Then
                    UpdateT1Ports(Index)
                End If

            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Me.Name, ".T1BitsEnabledAlert"))
        End Try
    End Sub

#End Region

End Class
