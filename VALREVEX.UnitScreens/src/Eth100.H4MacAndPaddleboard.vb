' Keeps the Eth100 screen's six left and six right slot rows consistent with a few driving
' selections, and switches the port panels between grouped and per-port views.
' NumSlots1_TextChanged calls ShowCbw first to set each row's valrevexDisableText flags from the
' slot count, topology text and line port mode, then re-runs the H4 handlers, which read those
' flags to fill the per-row hex values and colours. That order matters: run the other way round,
' the H4 rows would reflect the old flags. MAC address text and status colours are mirrored into
' display labels, and lblHelp shows hover help. The paddleboard and module A/B alerts, plus the
' shared m_PdlbrdForLanMac flag, decide which port and LAN MAC table controls are usable.
Imports ValrevexControls
Imports valrevexObjects
Partial Public Class Eth100
    Inherits UnitBaseControl

#Region " XmtH4 changes"
    ''' <summary>
    ''' Fills the six right-side H4 rows from the selection: the first character of the text is the
    ''' high hex digit, and rows 1 to 6 add offsets 0 to 5. A row whose RcvH4R control is disabled
    ''' shows "-" instead of a value.
    ''' </summary>
    Private Sub XmtH4R_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmtH4R.SelectedValueChanged
        Try
            'Ether100 has disabled controls for h4..
            If XmtH4R.Text = "" Then Exit Sub
            Dim Val As Integer
            If XmtH4R.Text = "0x" Then
                Val = 0
            Else
                ' Builds a hex literal from the first character with a zero low digit. For "3x"
                ' this gives "&h30" = 48, so rows show 30, 31, 32, 33, 34 and 35. A first
                ' character that is not a hex digit makes CInt throw, and the error goes to
                ' TransferError.
                Val = (CInt("&h" & XmtH4R.Text(0) & "0"))
                'set to value of current port and add to rest
            End If
            ' Records the selected index on the tag of cmdIncH4R whenever the selection changes.
            cmdIncH4R.Tag = XmtH4R.SelectedIndex
            ' Each row checks its own receive control's flag, so the dashes follow whatever
            ' ShowCbw last set.
            If RcvH4R1.valrevexDisableText = True Then
                XmtH4R1.Text = "-"
            Else
                XmtH4R1.Text = Format(Val, "X2")
            End If
            If RcvH4R2.valrevexDisableText = True Then
                XmtH4R2.Text = "-"
            Else
                ' The offset is added before formatting, so row 2 for base 0xF0 shows F1. X2 uses
                ' at least two digits, so base 0 gives 00 through 05.
                XmtH4R2.Text = Format(Val + 1, "X2")
            End If
            If RcvH4R3.valrevexDisableText = True Then
                XmtH4R3.Text = "-"
            Else
                XmtH4R3.Text = Format(Val + 2, "X2")
            End If
            If RcvH4R4.valrevexDisableText = True Then
                XmtH4R4.Text = "-"
            Else
                XmtH4R4.Text = Format(Val + 3, "X2")
            End If
            If RcvH4R5.valrevexDisableText = True Then
                XmtH4R5.Text = "-"
            Else
                XmtH4R5.Text = Format(Val + 4, "X2")
            End If
            If RcvH4R6.valrevexDisableText = True Then
                XmtH4R6.Text = "-"
            Else
                XmtH4R6.Text = Format(Val + 5, "X2")
            End If
            ' Calls the colour handler directly because changing the row texts does not raise
            ' BackColorChanged. Without this, rows that just became "-" would keep the old colour.
            XmtH4R_BackColorChanged(Nothing, Nothing)
        Catch ex As Exception
            TransferError(ex, "H4R Value changed")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the selector's colour to each left row whose receive control is enabled, and gives
    ''' disabled rows SystemColors.Control. The empty Catch drops any error silently.
    ''' </summary>
    Private Sub XmtH4L_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L.BackColorChanged
        Try
            If RcvH4L1.valrevexDisableText = True Then
                XmtH4L1.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4L1.BackColor = XmtH4L.BackColor
            End If
            If RcvH4L2.valrevexDisableText = True Then
                XmtH4L2.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4L2.BackColor = XmtH4L.BackColor
            End If
            If RcvH4L3.valrevexDisableText = True Then
                XmtH4L3.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4L3.BackColor = XmtH4L.BackColor
            End If
            If RcvH4L4.valrevexDisableText = True Then
                XmtH4L4.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4L4.BackColor = XmtH4L.BackColor
            End If
            If RcvH4L5.valrevexDisableText = True Then
                XmtH4L5.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4L5.BackColor = XmtH4L.BackColor
            End If
            If RcvH4L6.valrevexDisableText = True Then
                XmtH4L6.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4L6.BackColor = XmtH4L.BackColor
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The right-side twin of the handler above. It also runs from XmtH4R_SelectedValueChanged with
    ''' Nothing arguments after each value refresh.
    ''' </summary>
    Private Sub XmtH4R_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R.BackColorChanged
        Try
            If RcvH4R1.valrevexDisableText = True Then
                XmtH4R1.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4R1.BackColor = XmtH4R.BackColor
            End If
            If RcvH4R2.valrevexDisableText = True Then
                XmtH4R2.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4R2.BackColor = XmtH4R.BackColor
            End If
            If RcvH4R3.valrevexDisableText = True Then
                XmtH4R3.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4R3.BackColor = XmtH4R.BackColor
            End If
            If RcvH4R4.valrevexDisableText = True Then
                XmtH4R4.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4R4.BackColor = XmtH4R.BackColor
            End If
            If RcvH4R5.valrevexDisableText = True Then
                XmtH4R5.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4R5.BackColor = XmtH4R.BackColor
            End If
            If RcvH4R6.valrevexDisableText = True Then
                XmtH4R6.BackColor = System.Drawing.SystemColors.Control
            Else
                XmtH4R6.BackColor = XmtH4R.BackColor
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' "-" is treated as one slot, so only row 1 of each side can be enabled. Any other text goes
    ''' through ValueTag to get the slot count.
    ''' </summary>
    Private Sub NumSlots1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumSlots1.TextChanged
        If NumSlots1.Text = "" Then Exit Sub
        'whenever this changes the controls for Cbws change
        'ether100 specifc..."
        If NumSlots1.Text = "-" Then
            ShowCbw(1)
        Else
            ShowCbw(NumSlots1.ValueTag(NumSlots1.Text))
        End If
        ' These re-runs come after ShowCbw on purpose, because they read the RcvH4 and related
        ' flags it has just written.
        XmtH4L_SelectedValueChanged(Nothing, Nothing)
        XmtH4R_SelectedValueChanged(Nothing, Nothing)
        Lber_TextChanged(Nothing, Nothing)
        Rber_TextChanged(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Enables row k on a side only when num &gt; k-1 and that side is on. Rows 2 to 6 also need
    ''' CBW in Lineportmode2's text. For example, num=3, a topology containing "-L" and CBW mode
    ''' enable left rows 1 to 3 and disable left rows 4 to 6 and every right row. The same settings
    ''' without CBW leave only left row 1 enabled.
    ''' </summary>
    Private Sub ShowCbw(ByVal num As Integer)
        Dim DisableIt As Boolean
        ' Both sides are off when the topology text contains "Off". "-R" turns the left side off
        ' and "-L" turns the right side off. The matches are case-sensitive substring checks.
        Dim LeftOn As Boolean = Topology2.Text.IndexOf("Off") < 0 And Topology2.Text.IndexOf("-R") < 0
        Dim RightOn As Boolean = Topology2.Text.IndexOf("Off") < 0 And Topology2.Text.IndexOf("-L") < 0
        ' Row 1 needs no CBW mode. Rows 2 to 6 below add CbwMode to the condition.
        Dim CbwMode As Boolean = Lineportmode2.Text.IndexOf("CBW") >= 0
        'left side
        'Ether100 controlled by changed Lan B port mode..
        DisableIt = IIf(num > 0 And LeftOn, False, True)
        SlotStatusL1.valrevexDisableText = DisableIt
        RcvF2L1.valrevexDisableText = DisableIt
        RcvH4L1.valrevexDisableText = DisableIt
        LocBerL1.valrevexDisableText = DisableIt
        LocCvL1.valrevexDisableText = DisableIt
        FarBerL1.valrevexDisableText = DisableIt
        FarCvL1.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 0 And RightOn, False, True)
        SlotStatusR1.valrevexDisableText = DisableIt
        RcvF2R1.valrevexDisableText = DisableIt
        RcvH4R1.valrevexDisableText = DisableIt
        LocBerR1.valrevexDisableText = DisableIt
        LocCvR1.valrevexDisableText = DisableIt
        FarBerR1.valrevexDisableText = DisableIt
        FarCvR1.valrevexDisableText = DisableIt
        ' From row 2 onward the condition adds CbwMode, so outside CBW mode rows 2 to 6 stay
        ' disabled whatever num is.
        DisableIt = IIf(num > 1 And LeftOn And CbwMode, False, True)
        SlotStatusL2.valrevexDisableText = DisableIt
        RcvF2L2.valrevexDisableText = DisableIt
        RcvH4L2.valrevexDisableText = DisableIt
        LocBerL2.valrevexDisableText = DisableIt
        LocCvL2.valrevexDisableText = DisableIt
        FarBerL2.valrevexDisableText = DisableIt
        FarCvL2.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 1 And RightOn And CbwMode, False, True)
        SlotStatusR2.valrevexDisableText = DisableIt
        RcvF2R2.valrevexDisableText = DisableIt
        RcvH4R2.valrevexDisableText = DisableIt
        LocBerR2.valrevexDisableText = DisableIt
        LocCvR2.valrevexDisableText = DisableIt
        FarBerR2.valrevexDisableText = DisableIt
        FarCvR2.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 2 And LeftOn And CbwMode, False, True)
        SlotStatusL3.valrevexDisableText = DisableIt
        RcvF2L3.valrevexDisableText = DisableIt
        RcvH4L3.valrevexDisableText = DisableIt
        LocBerL3.valrevexDisableText = DisableIt
        LocCvL3.valrevexDisableText = DisableIt
        FarBerL3.valrevexDisableText = DisableIt
        FarCvL3.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 2 And RightOn And CbwMode, False, True)
        SlotStatusR3.valrevexDisableText = DisableIt
        RcvF2R3.valrevexDisableText = DisableIt
        RcvH4R3.valrevexDisableText = DisableIt
        LocBerR3.valrevexDisableText = DisableIt
        LocCvR3.valrevexDisableText = DisableIt
        FarBerR3.valrevexDisableText = DisableIt
        FarCvR3.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 3 And LeftOn And CbwMode, False, True)
        SlotStatusL4.valrevexDisableText = DisableIt
        RcvF2L4.valrevexDisableText = DisableIt
        RcvH4L4.valrevexDisableText = DisableIt
        LocBerL4.valrevexDisableText = DisableIt
        LocCvL4.valrevexDisableText = DisableIt
        FarBerL4.valrevexDisableText = DisableIt
        FarCvL4.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 3 And RightOn And CbwMode, False, True)
        SlotStatusR4.valrevexDisableText = DisableIt
        RcvF2R4.valrevexDisableText = DisableIt
        RcvH4R4.valrevexDisableText = DisableIt
        LocBerR4.valrevexDisableText = DisableIt
        LocCvR4.valrevexDisableText = DisableIt
        FarBerR4.valrevexDisableText = DisableIt
        FarCvR4.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 4 And LeftOn And CbwMode, False, True)
        SlotStatusL5.valrevexDisableText = DisableIt
        RcvF2L5.valrevexDisableText = DisableIt
        RcvH4L5.valrevexDisableText = DisableIt
        LocBerL5.valrevexDisableText = DisableIt
        LocCvL5.valrevexDisableText = DisableIt
        FarBerL5.valrevexDisableText = DisableIt
        FarCvL5.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 4 And RightOn And CbwMode, False, True)
        SlotStatusR5.valrevexDisableText = DisableIt
        RcvF2R5.valrevexDisableText = DisableIt
        RcvH4R5.valrevexDisableText = DisableIt
        LocBerR5.valrevexDisableText = DisableIt
        LocCvR5.valrevexDisableText = DisableIt
        FarBerR5.valrevexDisableText = DisableIt
        FarCvR5.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 5 And LeftOn And CbwMode, False, True)
        SlotStatusL6.valrevexDisableText = DisableIt
        RcvF2L6.valrevexDisableText = DisableIt
        RcvH4L6.valrevexDisableText = DisableIt
        LocBerL6.valrevexDisableText = DisableIt
        LocCvL6.valrevexDisableText = DisableIt
        FarBerL6.valrevexDisableText = DisableIt
        FarCvL6.valrevexDisableText = DisableIt
        DisableIt = IIf(num > 5 And RightOn And CbwMode, False, True)
        SlotStatusR6.valrevexDisableText = DisableIt
        RcvF2R6.valrevexDisableText = DisableIt
        RcvH4R6.valrevexDisableText = DisableIt
        LocBerR6.valrevexDisableText = DisableIt
        LocCvR6.valrevexDisableText = DisableIt
        FarBerR6.valrevexDisableText = DisableIt
        FarCvR6.valrevexDisableText = DisableIt
    End Sub
#End Region
    ''' <summary>
    ''' One handler serves both status controls. Sender identity picks the side, so any sender other
    ''' than MacStatL updates the right label.
    ''' </summary>
    Private Sub MacStat_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MacStatL.BackColorChanged, MacStatR.BackColorChanged
        If sender Is MacStatL Then
            MacLft.BackColor = MacStatL.BackColor
        Else
            MacRt.BackColor = MacStatR.BackColor
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the edited MAC text into the matching display label. As above, any sender other than
    ''' MacLeft goes to the right side.
    ''' </summary>
    Private Sub MacAdr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MacLeft.TextChanged, MacRight.TextChanged
        If sender Is MacLeft Then
            MacLft.Text = MacLeft.Text
        Else
            MacRt.Text = MacRight.Text
        End If
    End Sub
    'simulate a tooltip by changing the label
#Region "Labels with tooltip behavior"
    ''' <summary>
    ''' Row 1 always shows the XmtH4L help, whatever the slot count.
    ''' </summary>
    Private Sub XmtH4L1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L1.MouseEnter
        lblHelp.Text = GetHelpDesc(XmtH4L)
    End Sub
    Private Sub XmtH4L2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L2.MouseEnter
        ' AndAlso keeps ValueTag from being called with "-". If NumSlots1 maps to 2, row 2 shows
        ' help and rows 3 to 6 show "Disabled". This test uses only NumSlots1, not the topology or
        ' CBW checks that ShowCbw applies.
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 1 Then
            lblHelp.Text = GetHelpDesc(XmtH4L)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4L3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L3.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 2 Then
            lblHelp.Text = GetHelpDesc(XmtH4L)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4L4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L4.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 3 Then
            lblHelp.Text = GetHelpDesc(XmtH4L)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4L5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L5.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 4 Then
            lblHelp.Text = GetHelpDesc(XmtH4L)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4L6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L6.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 5 Then
            lblHelp.Text = GetHelpDesc(XmtH4L)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    ''' <summary>
    ''' The right-side rows use the same NumSlots1 thresholds as the left rows: row 1 always shows
    ''' help, and row k needs a slot count above k-1.
    ''' </summary>
    Private Sub XmtH4R1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R1.MouseEnter
        lblHelp.Text = GetHelpDesc(XmtH4R)
    End Sub
    Private Sub XmtH4R2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R2.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 1 Then
            lblHelp.Text = GetHelpDesc(XmtH4R)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4R3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R3.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 2 Then
            lblHelp.Text = GetHelpDesc(XmtH4R)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4R4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R4.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 3 Then
            lblHelp.Text = GetHelpDesc(XmtH4R)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4R5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R5.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 4 Then
            lblHelp.Text = GetHelpDesc(XmtH4R)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    Private Sub XmtH4R6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R6.MouseEnter
        If NumSlots1.Text <> "-" AndAlso NumSlots1.ValueTag(NumSlots1.Text) > 5 Then
            lblHelp.Text = GetHelpDesc(XmtH4R)
        Else
            lblHelp.Text = "Disabled"
        End If
    End Sub
    ''' <summary>
    ''' Leaving any H4 row clears the help label, so the text never outlives the hover.
    ''' </summary>
    Private Sub XmtH4L_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4L1.MouseLeave, XmtH4L2.MouseLeave, XmtH4L3.MouseLeave, XmtH4L4.MouseLeave, XmtH4L5.MouseLeave, XmtH4L6.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub XmtH4R_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtH4R1.MouseLeave, XmtH4R2.MouseLeave, XmtH4R3.MouseLeave, XmtH4R4.MouseLeave, XmtH4R5.MouseLeave, XmtH4R6.MouseLeave
        lblHelp.Text = ""
    End Sub
    ''' <summary>
    ''' The status must equal "Ok" exactly, case included. Any other text adds the alert line after
    ''' the normal help.
    ''' </summary>
    Private Sub MacLft_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MacLft.MouseEnter
        If MacStatL.Text = "Ok" Then
            lblHelp.Text = GetHelpDesc(MacLeft)
        Else
            lblHelp.Text = GetHelpDesc(MacLeft) + vbCrLf + "ALERT: This is NOT the address expected. eg. if the adjacent node's Ether-100 port has been disabled (on OC-12) causing this unit to get traffic from the unit beyond the adjacent node"
        End If
    End Sub
    Private Sub MacRt_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MacRt.MouseEnter
        If MacStatR.Text = "Ok" Then
            lblHelp.Text = GetHelpDesc(MacRight)
        Else
            lblHelp.Text = GetHelpDesc(MacRight) + vbCrLf + "ALERT: This is NOT the address expected. eg. if the adjacent node's Ether-100 port has been disabled (on OC-12) causing this unit to get traffic from the unit beyond the adjacent node"
        End If
    End Sub
    Private Sub Mac_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = ""
    End Sub
#End Region

#Region " Mac table experiments"
    ''' <summary>
    ''' Enables or disables the LAN aging time, entries and clear-table controls and their two
    ''' labels together, all following m_PdlbrdForLanMac. Errors are swallowed.
    ''' </summary>
    Private Sub UpdateLanMacTable()
        'for lan jumper dropdown...see alertPdlbrd_Changed
        Try
            'no need to setttaglist for lan age time, just lie and set the number...
            LanAgingTime.valrevexDisableText = Not m_PdlbrdForLanMac
            LanEntries.valrevexDisableText = LanAgingTime.valrevexDisableText
            clrLanMacTbl.valrevexDisableText = LanAgingTime.valrevexDisableText
            Me.lblLanAgingTime.Enabled = m_PdlbrdForLanMac
            Me.lblLanEntries.Enabled = m_PdlbrdForLanMac
            'this will refresh the dropdowns cause...they are 3d?
            Me.clrLanMacTbl.Invalidate()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stores the new paddleboard LAN MAC setting and does nothing while Unit is Nothing. Value is
    ''' converted to Boolean implicitly, so a value that cannot convert throws and is reported.
    ''' </summary>
    Public Sub OnPdlbrdChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Int32)
        Try
            If Unit Is Nothing Then Exit Sub
            Dim setting As Boolean = Value
            ' Only a real change does any work. The table controls are refreshed now only if tab
            ' index 2 is showing; otherwise just the flag is updated.
            If m_PdlbrdForLanMac <> setting Then
                m_PdlbrdForLanMac = setting
                If MainTabControl.SelectedIndex = 2 Then
                    UpdateLanMacTable()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name + ".OnPdlbrdChanged")
        End Try
    End Sub
#End Region

#Region " Port Selection "
    ''' <summary>
    ''' Switches between grouped and per-port views using the paddleboard ordinal. Values below 4
    ''' mean grouped: grbEther is shown, the port-0 panel is hidden and Assigned0 is disabled.
    ''' Otherwise the port-0 panel is shown, Assigned1 to Assigned8 are disabled, and ShowPort0 sets
    ''' up the port-0 controls.
    ''' </summary>
    Private Sub UpdatePortsViewOnPbChange()
        Try
            Dim PdVal As Integer = alertPdlbrd.ValueTag(alertPdlbrd.Value)
            'PdVal = 1 means 1-8 channelized (i.e. All ports on one Ether-100)
            'PdVal = 2 means 1-4 channelized TwoPortA, and 5-8 TwoPortB
            'PdVal = 3 means channelized 1-1, ..., 8-8. (i.e. Each port separately defined)
            Dim Grouped As Boolean = (PdVal < 4)
            ' grbEther is only ever enabled here, never disabled, and only when the view is
            ' grouped.
            If Grouped And Not grbEther.Enabled Then grbEther.Enabled = True
            grbEther.Visible = Grouped
            Assigned0.valrevexDisableText = Grouped
            LanRate0.Enabled = Not Grouped
            LanMode0.Enabled = Not Grouped
            grbEtherPort0.Visible = Not Grouped

            ' All eight boxes copy Assigned1's flag. In grouped mode, the module summaries called
            ' below may disable them again per module.
            Assigned1.valrevexDisableText = Not Grouped
            Assigned2.valrevexDisableText = Assigned1.valrevexDisableText
            Assigned3.valrevexDisableText = Assigned1.valrevexDisableText
            Assigned4.valrevexDisableText = Assigned1.valrevexDisableText
            Assigned5.valrevexDisableText = Assigned1.valrevexDisableText
            Assigned6.valrevexDisableText = Assigned1.valrevexDisableText
            Assigned7.valrevexDisableText = Assigned1.valrevexDisableText
            Assigned8.valrevexDisableText = Assigned1.valrevexDisableText

            ' In grouped mode the port-0 controls are disabled outright. Module A then refreshes
            ' boxes 1 to 4 and module B boxes 5 to 8. copyP1 is enabled only for ordinal 3.
            If Grouped Then
                AlmEnable0.valrevexDisableText = Grouped
                PortStatus0.valrevexDisableText = Grouped
                VLanId0.valrevexDisableText = Grouped
                LanType0.valrevexDisableText = Grouped
                UpdatePortSumOnModAChange()
                UpdatePortSumOnModBChange()
                copyP1.Enabled = (PdVal = 3)
            Else
                ShowPort0()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name + ".UpdatePortsViewOnPbChange")
        End Try
    End Sub
    ''' <summary>
    ''' Refreshes boxes 1 to 4 for module A. When the module is not shown, the boxes are unchecked
    ''' before they are disabled. Each box is then passed to Assigned_CheckedChanged directly,
    ''' because setting Checked to its current value raises no event, yet ShowPort must still see
    ''' the new disabled flag.
    ''' </summary>
    Private Sub UpdatePortSumOnModAChange()
        Try
            If Unit Is Nothing Then Exit Sub
            Dim ShowIt As Boolean = ShowPortForPtSummary(1)
            If Not ShowIt Then
                Assigned1.Checked = False
                Assigned2.Checked = False
                Assigned3.Checked = False
                Assigned4.Checked = False
            End If
            Assigned1.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned1, Nothing)
            Assigned2.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned2, Nothing)
            Assigned3.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned3, Nothing)
            Assigned4.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned4, Nothing)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the module A version, applied to boxes 5 to 8 and alertModB.
    ''' </summary>
    Private Sub UpdatePortSumOnModBChange()
        Try
            If Unit Is Nothing Then Exit Sub
            Dim ShowIt As Boolean = ShowPortForPtSummary(2)
            If Not ShowIt Then
                Assigned5.Checked = False
                Assigned6.Checked = False
                Assigned7.Checked = False
                Assigned8.Checked = False
            End If
            Assigned5.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned5, Nothing)
            Assigned6.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned6, Nothing)
            Assigned7.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned7, Nothing)
            Assigned8.valrevexDisableText = Not ShowIt
            Assigned_CheckedChanged(Assigned8, Nothing)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the paddleboard ordinal is 3 and the chosen module's ValueTag is
    ''' between 4 and 9. A module value of 5 gives True; 3 or 10 gives False. A missing alert value,
    ''' a PdModule other than 1 or 2 (Ptal stays -1), or a caught exception all return False.
    ''' </summary>
    Private Function ShowPortForPtSummary(ByVal PdModule As Integer) As Boolean
        Try
            'True if PdModule(1 or 2) is channelized, i.e. 1-1, 2-2,...8-8
            If alertPdlbrd.Value Is Nothing Then Return False
            Dim Ordinal As Integer = alertPdlbrd.ValueTag(alertPdlbrd.Value)
            If Ordinal = 3 Then     'separately allocated for each port
                Dim Ptal As Integer = -1
                If PdModule = 1 Then
                    If alertModA.Value Is Nothing Then Return False
                    Ptal = alertModA.ValueTag(alertModA.Value)
                ElseIf PdModule = 2 Then
                    If alertModB.Value Is Nothing Then Return False
                    Ptal = alertModB.ValueTag(alertModB.Value)
                End If
                Return (Ptal > 3) And (Ptal < 10)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name + ".ShowPortForPtSummary")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Any change to Assigned0 rebuilds the port-0 view through ShowPort0, except while Unit is
    ''' Nothing.
    ''' </summary>
    Private Sub Assigned0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Assigned0.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim chk As valrevexCheckBox = sender
            ShowPort0()
        Catch ex As Exception
            TransferError(ex, Me.Name + ".Assigned0_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' PortStatus0 is set first because LanType0 and the LanMode0 and LanRate0 tags copy it. It is
    ''' disabled when Assigned0 is disabled or unchecked. Alarm enable and VLAN ID follow
    ''' Assigned0's disabled flag only.
    ''' </summary>
    Private Sub ShowPort0()
        Try
            AlmEnable0.valrevexDisableText = Assigned0.valrevexDisableText
            PortStatus0.valrevexDisableText = Assigned0.valrevexDisableText Or Not Assigned0.Checked
            VLanId0.valrevexDisableText = Assigned0.valrevexDisableText
            LanType0.valrevexDisableText = PortStatus0.valrevexDisableText
            ' The mode and rate controls get the disabled flag in their Tag rather than having it
            ' applied directly. DispLanType then runs for port 0 with False.
            LanMode0.Tag = PortStatus0.valrevexDisableText
            LanRate0.Tag = PortStatus0.valrevexDisableText
            DispLanType(0, False)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".ShowPort0")
        End Try
    End Sub
    ''' <summary>
    ''' Runs from checkbox events and from the module summary methods with e as Nothing. A sender
    ''' that is not a valrevexCheckBox fails the cast, and the error is reported through
    ''' TransferError.
    ''' </summary>
    Private Sub Assigned_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Assigned1.CheckedChanged, Assigned2.CheckedChanged, Assigned3.CheckedChanged, Assigned4.CheckedChanged, Assigned5.CheckedChanged, Assigned6.CheckedChanged, Assigned7.CheckedChanged, Assigned8.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim chk As valrevexCheckBox = sender
            Dim index As Integer = chk.valrevexDpArrayIndex
            ' A port is hidden when its box is unchecked or disabled. valrevexDpArrayIndex picks
            ' which port.
            ShowPort(index, Not chk.Checked Or chk.valrevexDisableText)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".Assigned_CheckedChanged")
        End Try
    End Sub
#End Region

End Class
