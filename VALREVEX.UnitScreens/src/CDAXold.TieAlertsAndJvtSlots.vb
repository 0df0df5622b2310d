' Keeps the unit screen's Tie, channel-port and VT slot controls in step with per-port and
' per-slot state arrays, which alert callbacks and control events both read and write. Alert
' handlers such as TiePortModeAlert and OnPortAssignedAlert store a flag in m_PortFormatTie or
' m_AssignedPorts only when it changes, and refresh controls only while the matching tab is
' selected. Radio-button handlers record the chosen port or slot in m_DS0PortCheckedIndex or
' m_VTSlotCheckedIndex and move SelectedCollectionIndex or the group indexes so the data controls
' follow the choice. Cross-connect settings (E1/T1 mode, slots assigned, PRBS test, channel
' unassign and restore) are pushed to entries of xConnectCols. Most methods pass exceptions to
' TransferError tagged with their own name, UpdateVTSlotsView discards them, and
' RefreshJvtDataTable relies on its calling handler's Catch.
Option Strict On
Option Explicit On

Imports Errs = VALREVEX.ErrHandler

Partial Public Class CDAXold
    Inherits UnitBaseControl

#Region "Property Change Alert(s)"

    ''' <summary>
    ''' Index 0 to 3 selects the port flag in m_PortFormatTie. Nothing happens when the flag is
    ''' unchanged, so repeated identical alerts cause no UI work. An Index beyond the array's bounds
    ''' throws and is reported through TransferError.
    ''' </summary>
    Public Sub TiePortModeAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim boolTrue As Boolean = CBool(Value)
            If m_PortFormatTie(Index) <> boolTrue Then
                m_PortFormatTie(Index) = boolTrue
                ' Only if we are selected tab, do we want to update the Tie's Text DisableText.
                If MainTabControl.SelectedIndex = TabPageKey.Ties Then
                    ' The order 0 = S, 1 = R, 2 = Q, 3 = P matches valrevexDpArrayIndex in
                    ' TieCable_TextChanged. When another tab is selected the label is not touched
                    ' here, and TieCable_TextChanged recomputes it from m_PortFormatTie on its
                    ' next text change.
                    Select Case Index
                        Case 0 : TieCableS.valrevexDisableText = Not CBool(Value)
                        Case 1 : TieCableR.valrevexDisableText = Not CBool(Value)
                        Case 2 : TieCableQ.valrevexDisableText = Not CBool(Value)
                        Case 3 : TieCableP.valrevexDisableText = Not CBool(Value)
                    End Select
                End If
                ' Call Sub to verify it we need to Show or Hide the Tie GroupBox.
                TieGroupBoxShowHide()
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".TiePortModeAlert")
        End Try
    End Sub
    ''' <summary>
    ''' The group box is shown when at least one port is in Tie format, and otherwise lblNoTie
    ''' replaces it. For example, flags {False, False, True, False} end the loop at idx 2, so grbTie
    ''' is shown and the label hidden.
    ''' </summary>
    Public Sub TieGroupBoxShowHide()
        Try
            If grbTie.Enabled Then
                Dim showGrpBox As Boolean = False
                Dim idx As Integer
                ' The loop ends at the first True, so only "any flag set" matters, not how many.
                For idx = 0 To m_PortFormatTie.GetUpperBound(0)
                    If m_PortFormatTie(idx) Then
                        showGrpBox = True
                        Exit For
                    End If
                Next
                If Not showGrpBox Then
                    lblNoTie.Visible = True
                    grbTie.Visible = False
                Else
                    lblNoTie.Visible = False
                    grbTie.Visible = True
                End If
            Else
                ' When grbTie is disabled only the label is forced visible, and grbTie.Visible
                ' keeps whatever value it had.
                lblNoTie.Visible = True
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".TieGroupBoxShowHide")
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves all four Tie cable labels, and each label's valrevexDpArrayIndex tells
    ''' which port's Ring, Node and far-end fields it governs.
    ''' </summary>
    Private Sub TieCable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TieCableP.TextChanged, TieCableQ.TextChanged, TieCableR.TextChanged, TieCableS.TextChanged
        Try
            Dim tieCable As valrevexLabel = CType(sender, valrevexLabel)
            ' CType throws for a sender that is not a valrevexLabel, so this check only catches a
            ' null sender. Empty text returns early, leaving the dependent fields as they were.
            If tieCable Is Nothing OrElse tieCable.Text = "" Then
                Return
            End If

            ' valrevexDpArrayIndex 0 to 3 selects the port flag. The same index chooses the S, R, Q or
            ' P field set below.
            tieCable.valrevexDisableText = Not m_PortFormatTie(tieCable.valrevexDpArrayIndex)

            ' Dependent fields are disabled when the port is not in Tie format, or when the tag of
            ' the current text is below 2. For example, with the port flag True, a ValueTag of 1
            ' disables them and a ValueTag of 2 enables them.
            Dim disableValue As Boolean = False
            If tieCable.valrevexDisableText Then
                disableValue = True
            Else
                disableValue = (tieCable.ValueTag(tieCable.Text) < 2)
            End If

            ' There is no Case Else, so an index outside 0 to 3 changes no fields.
            Select Case tieCable.valrevexDpArrayIndex
                Case 0
                    TieRingS.valrevexDisableText = disableValue
                    TieNodeS.valrevexDisableText = disableValue
                    FarJvtS.valrevexDisableText = disableValue
                    FarSpeS.valrevexDisableText = disableValue
                    FarVtS.valrevexDisableText = disableValue
                    FarJifPortS.valrevexDisableText = disableValue
                Case 1
                    TieRingR.valrevexDisableText = disableValue
                    TieNodeR.valrevexDisableText = disableValue
                    FarJvtR.valrevexDisableText = disableValue
                    FarSpeR.valrevexDisableText = disableValue
                    FarVtR.valrevexDisableText = disableValue
                    FarJifPortR.valrevexDisableText = disableValue
                Case 2
                    TieRingQ.valrevexDisableText = disableValue
                    TieNodeQ.valrevexDisableText = disableValue
                    FarJvtQ.valrevexDisableText = disableValue
                    FarSpeQ.valrevexDisableText = disableValue
                    FarVtQ.valrevexDisableText = disableValue
                    FarJifPortQ.valrevexDisableText = disableValue
                Case 3
                    TieRingP.valrevexDisableText = disableValue
                    TieNodeP.valrevexDisableText = disableValue
                    FarJvtP.valrevexDisableText = disableValue
                    FarSpeP.valrevexDisableText = disableValue
                    FarVtP.valrevexDisableText = disableValue
                    FarJifPortP.valrevexDisableText = disableValue
            End Select
        Catch ex As Exception : TransferError(ex, Me.Name & ".TieCable_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Value True selects E1 and False selects T1. Each enabled column gets the mode, and
    ''' ColumnChNums gets the matching row count. If no column is enabled, the row count is left
    ''' unchanged. The sender and Index arguments are not used.
    ''' </summary>
    Public Sub PdhValueAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            For Each xcol As valrevexCrossConnectOld In Me.xConnectCols
                If xcol.Enabled Then
                    ' The conversion runs inside the loop, so a Value that CBool cannot convert
                    ' throws at the first enabled column, leaves every column unchanged and goes
                    ' to TransferError.
                    Dim IsE1 As Boolean = CBool(Value)
                    If IsE1 Then
                        xcol.UnitMode() = valrevexCrossConnectOld.UnitModes.E1
                        ' E1 Mode
                        Me.ColumnChNums.NumberOfRows = Me.NumOfRowsE1
                    Else
                        xcol.UnitMode() = valrevexCrossConnectOld.UnitModes.T1
                        ' DS1 Mode
                        Me.ColumnChNums.NumberOfRows = Me.NumOfRowsT1
                    End If
                End If
            Next
        Catch ex As Exception : TransferError(ex, Me.Name & ".PdhValueAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Every enabled column takes the same flag, and disabled columns keep their previous
    ''' SlotsAssigned value.
    ''' </summary>
    Public Sub OnSlotsAssgndAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            For Each xcol As valrevexCrossConnectOld In Me.xConnectCols
                If xcol.Enabled Then
                    xcol.SlotsAssigned = CBool(Value)
                End If
            Next
        Catch ex As Exception : TransferError(ex, Me.Name & ".OnSlotsAssgndAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the PRBS mode of column Index from the tag of the alert's text. Empty text gives None,
    ''' tag 2 gives Channel, tags 3 and 4 give All, and any other tag gives None. A Nothing Value
    ''' throws at ToString and is reported through TransferError.
    ''' </summary>
    Public Sub OnPRBSChanTestAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim s As String = Value.ToString()
            If s Is Nothing OrElse s = "" Then
                Me.xConnectCols(Index).PrbsTest = valrevexCrossConnectOld.PrbsTestModes.None
            Else
                ' For example, text whose tag is 3 selects All, and a tag of 1 falls to Case Else
                ' and selects None.
                Select Case sender.ValueTag(s)
                    Case 2 : Me.xConnectCols(Index).PrbsTest = valrevexCrossConnectOld.PrbsTestModes.Channel
                    Case 3, 4 : Me.xConnectCols(Index).PrbsTest = valrevexCrossConnectOld.PrbsTestModes.All
                    Case Else : Me.xConnectCols(Index).PrbsTest = valrevexCrossConnectOld.PrbsTestModes.None
                End Select
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".OnPRBSChanTestAlert")
        End Try
    End Sub

#End Region
#Region "Port or Ptm Changed"

    ''' <summary>
    ''' Here ch is a 0-based channel index, and ports outside 0 to 3 are ignored. A non-terminated
    ''' PTM channel is linked to a far channel, which is handled together with it. Clearing
    ''' unassigns the far end first and then the local channel, while restoring does the local
    ''' channel first and then the far end.
    ''' </summary>
    Private Overloads Sub PortModeChanged(ByVal port As Integer, ByVal ch As Integer, ByVal clear As Boolean)
        Try
            If port >= 0 And port < 4 Then
                Dim xPtmChan As PortChannel = Me.xConnectCols(port).Port.Channel(ch)
                If clear Then ' Clearing Far end
                    If xPtmChan.Mode = PortChannelMode.Ptm AndAlso Not xPtmChan.PtmTerminate Then
                        ' ToPort and ToChan are 1-based, hence the -1. For example, ToPort 3 and
                        ' ToChan 5 give farPort 2 and chan 4, and a zero link gives -1, which the
                        ' guard skips.
                        Dim farPort As Integer = xPtmChan.ToPort - 1
                        Dim chan As Integer = xPtmChan.ToChan - 1
                        If farPort >= 0 And farPort < 4 And chan >= 0 Then
                            Me.xConnectCols(farPort).UnassignChannel(chan)
                        End If
                        Me.xConnectCols(port).UnassignChannel(ch)
                    Else
                        Me.xConnectCols(port).UnassignChannel(ch)
                    End If
                Else ' Restoring Far End
                    Me.xConnectCols(port).RestoreChannel(ch)
                    If xPtmChan.Mode = PortChannelMode.Ptm AndAlso Not xPtmChan.PtmTerminate Then
                        Dim farPort As Integer = xPtmChan.ToPort - 1
                        Dim chan As Integer = xPtmChan.ToChan - 1
                        If farPort >= 0 And farPort < 4 And chan >= 0 Then
                            Me.xConnectCols(farPort).RestoreChannel(chan)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".PortModeChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Unlike PortModeChanged, ch here is 1-based, so Channel(ch - 1) is read. The text is built
    ''' only for ports 0, 2 and 3 with PtmChannel A or B, and any other case leaves just "Port X, Ch
    ''' n" in lblHelp.
    ''' </summary>
    Private Overloads Sub PtmHelpChanged(ByVal port As Integer, ByVal ch As Integer)
        Try
            If port >= 0 And port < 4 Then
                Dim msg As String = "Port " & valrevexCrossConnectOld.GetPortLetter(port) & ", Ch " & ch
                Dim thisChan As PortChannel = Me.xConnectCols(port).Port.Channel(ch - 1)
                If thisChan.PtmChannel = PtmChannels.A Then
                    Select Case port
                        Case 0 : msg &= " is receiving data from Port P, Ch " & thisChan.ToChan & " and sending data to Port Q, Ch " & thisChan.ToChan & ". Used as a Channel " & thisChan.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                        Case 2 : msg &= " is receiving data from Port S, Ch " & thisChan.ToChan & " and sending data to Port P, Ch " & ch & ". Used as a Channel " & thisChan.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                        Case 3 ' Port P
                            ' For port P on channel A, the S-side channel number takes two hops:
                            ' follow ToPort/ToChan to the linked channel and show that channel's
                            ' ToChan. For example, ToPort 3 and ToChan 4 read Channel(3) of column
                            ' 2. A link outside the valid range shows 0.
                            Dim p As Integer = thisChan.ToPort - 1
                            Dim c As Integer = thisChan.ToChan - 1
                            Dim chanS As Integer = 0
                            If p >= 0 And p < 4 And c >= 0 Then
                                Dim nextChan As PortChannel = Me.xConnectCols(p).Port.Channel(c)
                                chanS = nextChan.ToChan
                            End If
                            msg &= " is receiving data from Port Q, Ch " & thisChan.ToChan & " and sending data to Port S, Ch " & chanS & ". Used as a Channel " & thisChan.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    End Select
                ElseIf thisChan.PtmChannel = PtmChannels.B Then
                    Select Case port
                        Case 0 : msg &= " is receiving data from Port Q, Ch " & thisChan.ToChan & " and sending data to Port P, Ch " & thisChan.ToChan & ". Used as a Channel " & thisChan.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                        Case 2 ' Port Q
                            ' This is the same two-hop lookup as port P channel A, used here for
                            ' port Q on channel B, and it also shows 0 when the link is outside
                            ' the valid range.
                            Dim p As Integer = thisChan.ToPort - 1
                            Dim c As Integer = thisChan.ToChan - 1
                            Dim chanS As Integer = 0
                            If p >= 0 And p < 4 And c >= 0 Then
                                Dim nextChan As PortChannel = Me.xConnectCols(p).Port.Channel(c)
                                chanS = nextChan.ToChan
                            End If
                            msg &= " is receiving data from Port P, Ch " & thisChan.ToChan & " and sending data to Port S, Ch " & chanS & ". Used as a Channel " & thisChan.PtmChannel.ToString & " for an intermediate Data-PTM unit."

                        Case 3 : msg &= " is receiving data from Port S, Ch " & thisChan.ToChan & " and sending data to Port Q, Ch " & ch & ". Used as a Channel " & thisChan.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    End Select
                End If
                Me.lblHelp.Text = msg
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".PtmHelpChanged")
        End Try
    End Sub

#End Region
#Region "Tab Changed Alert"

    ''' <summary>
    ''' The flag is stored only when it changes. The radio buttons are rebuilt only while the
    ''' CDAXchnls tab is showing, and otherwise the stored flag is applied on the next refresh.
    ''' </summary>
    Public Sub OnPortAssignedAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim boolTrue As Boolean = CBool(Value)
            If m_AssignedPorts(Index) <> boolTrue Then
                m_AssignedPorts(Index) = boolTrue
                If Me.MainTabControl.SelectedIndex = TabPageKey.CDAXchnls Then
                    RefreshDS0RadioButtons()
                End If
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".OnPortAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Each port's DS0Channels panel is visible only while its radio button is checked. Switching
    ''' buttons raises CheckedChanged on both the old and the new button, and each call recomputes
    ''' from all buttons, so the final state does not depend on which call runs last.
    ''' </summary>
    Private Sub Jvt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtPortS.CheckedChanged, JvtPortR.CheckedChanged, JvtPortQ.CheckedChanged, JvtPortP.CheckedChanged
        ' Jvt Port A
        Try
            ' Turnoff unused Channels
            If DS0PortRadioButtons Is Nothing Then Return
            ' This reset keeps a stale index from surviving when no button is checked.
            m_DS0PortCheckedIndex = -1
            Dim portIdx As Integer
            For portIdx = 0 To Me.DS0PortRadioButtons.GetUpperBound(0)
                Dim rbJvt As RadioButton = Me.DS0PortRadioButtons(portIdx)
                Me.DS0Channels(portIdx).Visible = rbJvt.Checked
                If rbJvt.Checked Then m_DS0PortCheckedIndex = portIdx
            Next
            ' In order to update the Data Controls DisableText values.
            If m_DS0PortCheckedIndex < 0 Then
                ' With no port checked the collection falls back to 2, and otherwise it is
                ' TabCount plus the port index. For example, if TabCount is 6, port index 1 gives
                ' 7.
                Me.SelectedCollectionIndex = 2
            Else
                Me.SelectedCollectionIndex = Me.MainTabControl.TabCount + m_DS0PortCheckedIndex
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".Jvt_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Each button is enabled from m_AssignedPorts, so that array must have at least as many
    ''' entries as DS0PortRadioButtons. A checked button that became disabled is unchecked. If none
    ''' remains checked, the first enabled button is checked, and if no port is assigned the index
    ''' stays -1.
    ''' </summary>
    Private Sub RefreshDS0RadioButtons()
        Try
            Dim noneChecked As Boolean = True
            Dim portIdx As Integer
            For portIdx = 0 To Me.DS0PortRadioButtons.GetUpperBound(0)
                Dim rbJvt As RadioButton = Me.DS0PortRadioButtons(portIdx)
                rbJvt.Enabled = m_AssignedPorts(portIdx)
                If rbJvt.Checked Then
                    If rbJvt.Enabled Then
                        noneChecked = False
                        m_DS0PortCheckedIndex = portIdx
                    Else
                        ' Changing Checked raises Jvt_CheckedChanged, which updates the panels and
                        ' the collection index during this loop.
                        rbJvt.Checked = False
                    End If
                End If
            Next
            If noneChecked Then
                m_DS0PortCheckedIndex = -1
                For Each rbJvt As RadioButton In Me.DS0PortRadioButtons
                    If rbJvt.Enabled Then
                        ' Checking a button here raises Jvt_CheckedChanged, which sets
                        ' m_DS0PortCheckedIndex after the -1 reset above.
                        rbJvt.Checked = True
                        Exit For
                    End If
                Next
            End If

            ' This uses the same formula as Jvt_CheckedChanged, applied only while the channels
            ' tab is selected.
            If Me.MainTabControl.SelectedIndex = TabPageKey.CDAXchnls Then
                ' In order to update the Data Controls DisableText values.
                If m_DS0PortCheckedIndex < 0 Then
                    Me.SelectedCollectionIndex = 2
                Else
                    Me.SelectedCollectionIndex = Me.MainTabControl.TabCount + m_DS0PortCheckedIndex
                End If
            End If
        Catch ex As Exception : TransferError(ex, Me.Name & ".RefreshDS0RadioButtons")
        End Try
    End Sub
    ''' <summary>
    ''' An enabled slot with a count above 0 shows the count after the label. For example, Index 2
    ''' with CurrentVtOrTuLabel "VT" and a count of 5 gives "Slot 3 (VT5)", and a count of 0 gives
    ''' "Slot 3 (VT)". Errors such as a bad Index are discarded.
    ''' </summary>
    Private Sub UpdateVTSlotsView(ByVal Index As Integer)
        Try
            If Me.VTSlotRadioButtons(Index).Enabled AndAlso Me.m_AssignedVts(Index) > 0 Then
                Me.VTSlotRadioButtons(Index).Text = "Slot " & (Index + 1).ToString & " (" & CurrentVtOrTuLabel & m_AssignedVts(Index).ToString & ")"
            Else
                Me.VTSlotRadioButtons(Index).Text = "Slot " & (Index + 1).ToString & " (" & CurrentVtOrTuLabel & ")"
            End If
        Catch ' Ignore Errors
        End Try
    End Sub
    ''' <summary>
    ''' Slots 1 to 7 pass group indexes 6 to 12, and RefreshJvtDataTable subtracts 6 to get the
    ''' 0-based slot.
    ''' </summary>
    Private Sub JvtSlot1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot1.CheckedChanged
        ' Jvt V1
        Try
            Me.RefreshJvtDataTable(JvtSlot1, 6)
        Catch ex As Exception : TransferError(ex, Me.Name & ".JvtSlot1_CheckedChanged")
        End Try
    End Sub
    Private Sub JvtSlot2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot2.CheckedChanged
        ' Jvt V2
        Try
            Me.RefreshJvtDataTable(JvtSlot2, 7)
        Catch ex As Exception : TransferError(ex, Me.Name & ".JvtSlot2_CheckedChanged")
        End Try
    End Sub
    Private Sub JvtSlot3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot3.CheckedChanged
        ' Jvt V3
        Try
            Me.RefreshJvtDataTable(JvtSlot3, 8)
        Catch ex As Exception : TransferError(ex, Me.Name & ".JvtSlot3_CheckedChanged")
        End Try
    End Sub
    Private Sub JvtSlot4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot4.CheckedChanged
        ' Jvt V4
        Try
            Me.RefreshJvtDataTable(JvtSlot4, 9)
        Catch ex As Exception : TransferError(ex, Me.Name & ".JvtSlot4_CheckedChanged")
        End Try
    End Sub
    Private Sub JvtSlot5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot5.CheckedChanged
        ' Jvt V5
        Try
            Me.RefreshJvtDataTable(JvtSlot5, 10)
        Catch ex As Exception : TransferError(ex, Me.Name & ".JvtSlot5_CheckedChanged")
        End Try
    End Sub
    Private Sub JvtSlot6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot6.CheckedChanged
        ' Jvt V6
        Try
            Me.RefreshJvtDataTable(JvtSlot6, 11)
        Catch ex As Exception : TransferError(ex, Me.Name & ".JvtSlot6_CheckedChanged")
        End Try
    End Sub
    Private Sub JvtSlot7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot7.CheckedChanged
        ' Jvt V7
        Try
            Me.RefreshJvtDataTable(JvtSlot7, 12)
        Catch ex As Exception : TransferError(ex, Me.Name & ".JvtSlot7_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' The index is reset to -1 on every call, so a call for an unchecked button leaves it at -1.
    ''' The data table, the seven VT and slot alerts, and ResetCollection(5, True) are updated only
    ''' while the JVT tab is selected. This method has no Try block, so errors reach the calling
    ''' handler's Catch.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            m_VTSlotCheckedIndex = grpIndex - 6
            If Me.MainTabControl.SelectedIndex = TabPageKey.JvtData Then ' JVT Tab
                ' Update the Data Controls Group Index and the Data Tables DisableText
                jvtDataTable.valrevexGrpIndex = grpIndex
                Dim idx As Integer
                ' The fixed range 0 to 6 requires VtAlertsArray and SlotAlertsArray to have at
                ' least seven entries.
                For idx = 0 To 6
                    VtAlertsArray(idx).SetGroupIndex(grpIndex)
                    SlotAlertsArray(idx).SetGroupIndex(grpIndex)
                Next
                ' Refresh the collection with the current slot data.
                Me.ResetCollection(5, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds slot enablement, the checked slot and the visibility of the data table, the legend
    ''' and the "none assigned" label, in that order.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim noneChecked As Boolean = True
            Dim slotIdx As Integer
            For slotIdx = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim vttu As Byte
                Dim r As RadioButton = VTSlotRadioButtons(slotIdx)
                vttu = Me(slotIdx)
                ' A slot is enabled when it is assigned and Me(slotIdx) is Byte.MaxValue or lies
                ' between 1 and 28. For example, 0 or 29 disables the slot, while 28 or 255
                ' enables it.
                r.Enabled = m_AssignedSlots(slotIdx) AndAlso (vttu = Byte.MaxValue OrElse (vttu > 0 AndAlso vttu < 29))

                If r.Checked Then
                    If r.Enabled Then
                        noneChecked = False
                        m_VTSlotCheckedIndex = slotIdx
                    ElseIf r.Checked Then
                        r.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next

            If noneChecked Then
                m_VTSlotCheckedIndex = -1
                For slotIdx = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    Dim r As RadioButton = VTSlotRadioButtons(slotIdx)
                    If r.Enabled Then
                        ' Checking a button raises its JvtSlotN_CheckedChanged handler, which
                        ' calls RefreshJvtDataTable. The assignment that follows keeps the index
                        ' set whatever that call did.
                        r.Checked = True
                        m_VTSlotCheckedIndex = slotIdx
                        Exit For
                    End If
                Next
            End If
            ' The visibility of the table, the legend and lblNoAssigned follows only the final
            ' checked index.
            Dim vtOrTuAssigned As Boolean = m_VTSlotCheckedIndex >= 0
            Me.jvtDataTable.Visible = vtOrTuAssigned
            Me.pnlLegend.Visible = vtOrTuAssigned
            Me.lblNoAssigned.Visible = Not vtOrTuAssigned
        Catch ex As Exception : TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub
    Private Sub cmSlot_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlot.Popup
        Try
            ' The menu's entries are set by SetAvailableSlots each time it pops up, not once when
            ' it is created.
            Me.SetAvailableSlots(cmSlot)
        Catch ex As Exception : TransferError(ex, Me.Name & ".cmSlot_Popup")
        End Try
    End Sub


#End Region

End Class
