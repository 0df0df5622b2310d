' Event handlers for the four channel groups S, R, Q and P, which grey out dependent fields by
' setting valrevexDisableText from the slot, mode, status and tie-cable selections, read through
' ValueTag. The slot drop-downs rebuild their lists from ValidSlotsArray so that no two groups can
' offer the same slot. The DS0 port radio buttons decide which DS0 channel panel is visible and
' set SelectedCollectionIndex, and RefreshDS0RadioButtons enables them from m_AssignedSlots.
' Tie-mode alerts enable the tie-cable fields and show or hide the tie group box. Each handler
' returns at once when Unit is Nothing and passes any exception to TransferError, tagged with its
' method name.
Imports Brivotec.Delta
Imports Brivotec.Delta.Controls

Partial Public Class JIFS
    Inherits UnitBaseControl

#Region " JIFS "

    ''' <summary>
    ''' A slot of "-" means no slot, and then every P field is greyed out. A real slot re-enables
    ''' only the first six fields here. The mode-dependent and status-dependent fields are left to
    ''' the three calls at the end. Empty slot text changes nothing.
    ''' </summary>
    Private Sub SlotP_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If SlotP IsNot Nothing AndAlso SlotP.Text <> "" Then
                Dim isEmptySlot As Boolean = SlotP.Text = "-"
                StatusP.valrevexDisableText = isEmptySlot
                OutputP.valrevexDisableText = isEmptySlot
                VtP.valrevexDisableText = isEmptySlot
                XmtP.valrevexDisableText = isEmptySlot
                RcvP.valrevexDisableText = isEmptySlot
                ThreshP.valrevexDisableText = isEmptySlot
                ' This block runs only for "-", where it disables these fields. For a real slot
                ' they keep their previous state until ModeP_Changed and StatusP_TextChanged
                ' recompute them below.
                If isEmptySlot Then
                    PriorityP.valrevexDisableText = isEmptySlot
                    ForceP.valrevexDisableText = isEmptySlot
                    SoyP.valrevexDisableText = isEmptySlot
                    LocBerP.valrevexDisableText = isEmptySlot
                    LocCntP.valrevexDisableText = isEmptySlot
                    FarBerP.valrevexDisableText = isEmptySlot
                    FarCntP.valrevexDisableText = isEmptySlot
                    LocBerP2.valrevexDisableText = isEmptySlot
                    LocCntP2.valrevexDisableText = isEmptySlot
                    FarBerP2.valrevexDisableText = isEmptySlot
                    FarCntP2.valrevexDisableText = isEmptySlot
                End If
                ' These calls must come after the flags above are set. StatusP_TextChanged reads
                ' StatusP's flag set above and skips if it is disabled. ModeP_Changed skips on
                ' "-", so the disabled state set for an empty slot stands.
                ModeP_Changed(ModeP, Nothing)
                StatusP_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvP, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotP_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' The combobox's position in SlotComboboxesArray is passed on. Array.IndexOf gives -1 when cb
    ''' is not an element of that array.
    ''' </summary>
    Private Sub ReassignCommPathElement(ByVal cb As valrevexComboBox)
        Try
            If Unit Is Nothing Then Return
            ClearPathElement(cb, Array.IndexOf(SlotComboboxesArray, cb))
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ReassignCommPathElement")
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for a real slot (not empty, not "-"), so it never re-enables fields that the slot
    ''' handler greyed out. A mode whose value tag is 2 disables Force and Soy and lets
    ''' CheckPriority decide Priority. For example, tag 2 gives Force and Soy disabled and
    ''' CheckPriority(PriorityS, True), while any other tag enables both and Priority.
    ''' </summary>
    Private Sub ModeS_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If ModeS.Text <> "" AndAlso SlotS.Text <> "" AndAlso SlotS.Text <> "-" Then
                Dim isDisabled As Boolean = ModeS.ValueTag(ModeS.Text) = 2
                ForceS.valrevexDisableText = isDisabled
                SoyS.valrevexDisableText = isDisabled
                CheckPriority(PriorityS, isDisabled)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ModeS_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as ModeS_Changed, applied to the R group's controls.
    ''' </summary>
    Private Sub ModeR_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If ModeR.Text <> "" AndAlso SlotR.Text <> "" AndAlso SlotR.Text <> "-" Then
                Dim isDisabled As Boolean = ModeR.ValueTag(ModeR.Text) = 2
                ForceR.valrevexDisableText = isDisabled
                SoyR.valrevexDisableText = isDisabled
                CheckPriority(PriorityR, isDisabled)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ModeR_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as ModeS_Changed, applied to the Q group's controls.
    ''' </summary>
    Private Sub ModeQ_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If ModeQ.Text <> "" AndAlso SlotQ.Text <> "" AndAlso SlotQ.Text <> "-" Then
                Dim isDisabled As Boolean = ModeQ.ValueTag(ModeQ.Text) = 2
                ForceQ.valrevexDisableText = isDisabled
                SoyQ.valrevexDisableText = isDisabled
                CheckPriority(PriorityQ, isDisabled)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ModeQ_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as ModeS_Changed, applied to the P group; SlotP_Changed also calls this directly
    ''' after a slot change.
    ''' </summary>
    Private Sub ModeP_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If ModeP.Text <> "" AndAlso SlotP.Text <> "" AndAlso SlotP.Text <> "-" Then
                Dim isDisabled As Boolean = ModeP.ValueTag(ModeP.Text) = 2
                ForceP.valrevexDisableText = isDisabled
                SoyP.valrevexDisableText = isDisabled
                CheckPriority(PriorityP, isDisabled)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ModeP_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' When IsDisabled is False, Priority is simply enabled. When it is True and Priority has no
    ''' text, Priority stays disabled. With text, Priority ends up disabled only if its value tag is
    ''' 1. For example, tag 1 gives disabled and tag 3 gives enabled.
    ''' </summary>
    Private Sub CheckPriority(ByVal Priority As valrevexComboBox, ByVal IsDisabled As Boolean)
        Try
            If IsDisabled Then
                Dim disablePriority As Boolean = IsDisabled
                If Priority.Text <> "" Then
                    ' The disable flag is cleared before ValueTag is read. The assignment below
                    ' then sets the final state either way.
                    If Priority.valrevexDisableText Then
                        Priority.valrevexDisableText = False
                    End If
                    disablePriority = Priority.ValueTag(Priority.Text) = 1
                End If
                ' Inside this branch IsDisabled is True, so the result equals disablePriority.
                Priority.valrevexDisableText = IsDisabled And disablePriority
            Else
                Priority.valrevexDisableText = IsDisabled
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".CheckPriority")
        End Try
    End Sub

    ''' <summary>
    ''' Skipped when the status field itself is disabled or empty, so the dependent fields keep what
    ''' the slot handler set. The local BER and count fields are disabled when the status tag is
    ''' below 4. The far fields are disabled only when it is exactly 8. Examples: tag 2 gives local
    ''' disabled and far enabled, 8 gives local enabled and far disabled, and 5 enables both.
    ''' </summary>
    Private Sub StatusS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If Not StatusS.valrevexDisableText AndAlso StatusS.Text <> "" Then
                Dim isDisabled As Boolean
                Dim statusValue As Integer = StatusS.ValueTag(StatusS.Text)
                isDisabled = statusValue < 4
                LocBerS.valrevexDisableText = isDisabled
                LocCntS.valrevexDisableText = isDisabled
                LocBerS2.valrevexDisableText = isDisabled
                LocCntS2.valrevexDisableText = isDisabled
                isDisabled = statusValue = 8
                FarBerS.valrevexDisableText = isDisabled
                FarCntS.valrevexDisableText = isDisabled
                FarBerS2.valrevexDisableText = isDisabled
                FarCntS2.valrevexDisableText = isDisabled
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusS_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to the R group's local and far fields.
    ''' </summary>
    Private Sub StatusR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If Not StatusR.valrevexDisableText AndAlso StatusR.Text <> "" Then
                Dim isDisabled As Boolean
                Dim statusValue As Integer = StatusR.ValueTag(StatusR.Text)
                isDisabled = statusValue < 4
                LocBerR.valrevexDisableText = isDisabled
                LocCntR.valrevexDisableText = isDisabled
                LocBerR2.valrevexDisableText = isDisabled
                LocCntR2.valrevexDisableText = isDisabled
                isDisabled = statusValue = 8
                FarBerR.valrevexDisableText = isDisabled
                FarCntR.valrevexDisableText = isDisabled
                FarBerR2.valrevexDisableText = isDisabled
                FarCntR2.valrevexDisableText = isDisabled
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusR_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to the Q group's local and far fields.
    ''' </summary>
    Private Sub StatusQ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If Not StatusQ.valrevexDisableText AndAlso StatusQ.Text <> "" Then
                Dim isDisabled As Boolean
                Dim statusValue As Integer = StatusQ.ValueTag(StatusQ.Text)
                isDisabled = statusValue < 4
                LocBerQ.valrevexDisableText = isDisabled
                LocCntQ.valrevexDisableText = isDisabled
                LocBerQ2.valrevexDisableText = isDisabled
                LocCntQ2.valrevexDisableText = isDisabled
                isDisabled = statusValue = 8
                FarBerQ.valrevexDisableText = isDisabled
                FarCntQ.valrevexDisableText = isDisabled
                FarBerQ2.valrevexDisableText = isDisabled
                FarCntQ2.valrevexDisableText = isDisabled
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusQ_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to the P group; SlotP_Changed also calls
    ''' this after setting StatusP's flag.
    ''' </summary>
    Private Sub StatusP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If Not StatusP.valrevexDisableText AndAlso StatusP.Text <> "" Then
                Dim isDisabled As Boolean
                Dim statusValue As Integer = StatusP.ValueTag(StatusP.Text)
                isDisabled = statusValue < 4
                LocBerP.valrevexDisableText = isDisabled
                LocCntP.valrevexDisableText = isDisabled
                LocBerP2.valrevexDisableText = isDisabled
                LocCntP2.valrevexDisableText = isDisabled
                isDisabled = statusValue = 8
                FarBerP.valrevexDisableText = isDisabled
                FarCntP.valrevexDisableText = isDisabled
                FarBerP2.valrevexDisableText = isDisabled
                FarCntP2.valrevexDisableText = isDisabled
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusP_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list each time it opens so that it offers only slots not held by R, Q or P.
    ''' Nothing happens when SlotS is empty or ValidSlotsArray is Nothing, and then the old items
    ''' remain.
    ''' </summary>
    Private Sub SlotS_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim slot As String
        Try
            If Unit Is Nothing Then Return
            If SlotS IsNot Nothing AndAlso SlotS.Text <> "" AndAlso ValidSlotsArray IsNot Nothing Then
                If SlotS.Items.Count > 0 Then
                    SlotS.Items.Clear()
                End If
                For Each slot In ValidSlotsArray
                    ' Case order matters here, because Select Case takes the first match. "-" is
                    ' always listed. SlotS's own current slot is kept even if another group shows
                    ' the same text. A slot held by another group hits the empty case and is
                    ' skipped. Example: valid slots "-","1","2","3" with S="1", R="2", Q="-" and
                    ' P="3" give the items "-" and "1".
                    Select Case slot
                        Case "-"
                            SlotS.Items.Add(slot)
                        Case SlotS.Text
                            SlotS.Items.Add(slot)
                        Case SlotR.Text, SlotQ.Text, SlotP.Text
                        Case Else
                            SlotS.Items.Add(slot)
                    End Select
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotS_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same list-building rules as SlotS_DropDown: slots held by S, Q or P are excluded, while "-"
    ''' and R's own slot are kept.
    ''' </summary>
    Private Sub SlotR_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim slot As String
        Try
            If Unit Is Nothing Then Return
            If SlotR IsNot Nothing AndAlso SlotR.Text <> "" AndAlso ValidSlotsArray IsNot Nothing Then
                If SlotR.Items.Count > 0 Then
                    SlotR.Items.Clear()
                End If
                For Each slot In ValidSlotsArray
                    Select Case slot
                        Case "-"
                            SlotR.Items.Add(slot)
                        Case SlotR.Text
                            SlotR.Items.Add(slot)
                        Case SlotS.Text, SlotQ.Text, SlotP.Text
                        Case Else
                            SlotR.Items.Add(slot)
                    End Select
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotR_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same list-building rules as SlotS_DropDown: slots held by S, R or P are excluded, while "-"
    ''' and Q's own slot are kept.
    ''' </summary>
    Private Sub SlotQ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim slot As String
        Try
            If Unit Is Nothing Then Return
            If SlotQ IsNot Nothing AndAlso SlotQ.Text <> "" AndAlso ValidSlotsArray IsNot Nothing Then
                If SlotQ.Items.Count > 0 Then
                    SlotQ.Items.Clear()
                End If
                For Each slot In ValidSlotsArray
                    Select Case slot
                        Case "-"
                            SlotQ.Items.Add(slot)
                        Case SlotQ.Text
                            SlotQ.Items.Add(slot)
                        Case SlotS.Text, SlotR.Text, SlotP.Text
                        Case Else
                            SlotQ.Items.Add(slot)
                    End Select
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotQ_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same list-building rules as SlotS_DropDown: slots held by S, R or Q are excluded, while "-"
    ''' and P's own slot are kept.
    ''' </summary>
    Private Sub SlotP_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim slot As String
        Try
            If Unit Is Nothing Then Return
            If SlotP IsNot Nothing AndAlso SlotP.Text <> "" AndAlso ValidSlotsArray IsNot Nothing Then
                If SlotP.Items.Count > 0 Then
                    SlotP.Items.Clear()
                End If
                For Each slot In ValidSlotsArray
                    Select Case slot
                        Case "-"
                            SlotP.Items.Add(slot)
                        Case SlotP.Text
                            SlotP.Items.Add(slot)
                        Case SlotS.Text, SlotR.Text, SlotQ.Text
                        Case Else
                            SlotP.Items.Add(slot)
                    End Select
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotP_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes m_DS0PortCheckedIndex from scratch on every change. DS0Channels, DS0Channels2 and
    ''' DS0PortRadioButtons are indexed in parallel, so they must have at least as many entries as
    ''' there are radio buttons.
    ''' </summary>
    Private Sub JvtS1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtS1.CheckedChanged, JvtR1.CheckedChanged, JvtQ1.CheckedChanged, JvtP1.CheckedChanged
        Dim i As Integer
        Dim rb As RadioButton
        Try
            If Unit Is Nothing Then Return
            m_DS0PortCheckedIndex = -1
            For i = 0 To DS0PortRadioButtons.GetUpperBound(0)
                rb = DS0PortRadioButtons(i)
                ' m_UnitLowerOption below 2 uses the DS0Channels panels and any other value uses
                ' DS0Channels2. In both cases only the checked port's panel is visible, and the
                ' other set is hidden.
                If m_UnitLowerOption < 2 Then
                    DS0Channels(i).Visible = rb.Checked
                    DS0Channels2(i).Visible = False
                Else
                    DS0Channels(i).Visible = False
                    DS0Channels2(i).Visible = rb.Checked
                End If
                If rb.Checked Then
                    m_DS0PortCheckedIndex = i
                End If
            Next
            ' With no port checked the index is 1. Otherwise it is TabCount plus the port index,
            ' which places port entries after the tab entries. For example, with 3 tabs and port 2
            ' checked it becomes 5.
            If m_DS0PortCheckedIndex < 0 Then
                SelectedCollectionIndex = 1
            Else
                SelectedCollectionIndex = MainTabControl.TabCount + m_DS0PortCheckedIndex
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Jvt_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Enables each port radio button from m_AssignedSlots at the same index, so that array must
    ''' cover every button. A checked button whose slot is unassigned is unchecked.
    ''' </summary>
    Private Sub RefreshDS0RadioButtons()
        Dim noneChecked As Boolean
        Dim i As Integer
        Dim rb As RadioButton
        Dim firstEnabled As RadioButton
        Try
            If Unit Is Nothing Then Return
            noneChecked = True
            For i = 0 To DS0PortRadioButtons.GetUpperBound(0)
                rb = DS0PortRadioButtons(i)
                rb.Enabled = m_AssignedSlots(i)
                If rb.Checked Then
                    If rb.Enabled Then
                        noneChecked = False
                        m_DS0PortCheckedIndex = i
                    Else
                        rb.Checked = False
                    End If
                End If
            Next
            ' If no enabled button stayed checked, the index is reset to -1 and the first enabled
            ' button is checked. Setting Checked to True raises that RadioButton's CheckedChanged
            ' event. The index here stays -1 unless a handler for that event updates it, and it
            ' stays -1 when no button is enabled.
            If noneChecked Then
                m_DS0PortCheckedIndex = -1
                For Each firstEnabled In DS0PortRadioButtons
                    If firstEnabled.Enabled Then
                        firstEnabled.Checked = True
                        Exit For
                    End If
                Next
            End If
            ' SelectedCollectionIndex changes only while tab 1 is selected, and it uses the same
            ' mapping as JvtS1_CheckedChanged.
            If MainTabControl.SelectedIndex = 1 Then
                If m_DS0PortCheckedIndex < 0 Then
                    SelectedCollectionIndex = 1
                Else
                    SelectedCollectionIndex = MainTabControl.TabCount + m_DS0PortCheckedIndex
                End If
            End If
            ' The "none assigned" label shows whenever no port index was found.
            lblNoAssigned1.Visible = m_DS0PortCheckedIndex < 0
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshDS0Slots")
        End Try
    End Sub

    ''' <summary>
    ''' While grbTie is enabled, the group box is shown only if at least one tie-mode alert value
    ''' converts to True, and the label is shown otherwise. While it is disabled, only the label is
    ''' made visible and grbTie.Visible is left as it was.
    ''' </summary>
    Public Sub TieGroupBoxShowHide()
        Dim anyTieMode As Boolean
        Dim i As Integer
        Try
            If Unit Is Nothing Then Return
            If grbTie.Enabled Then
                anyTieMode = False
                For i = 0 To TieModeAlertsArray.GetUpperBound(0)
                    If CBool(TieModeAlertsArray(i).Value) Then
                        anyTieMode = True
                        Exit For
                    End If
                Next
                If Not anyTieMode Then
                    lblNoTie.Visible = True
                    grbTie.Visible = False
                Else
                    lblNoTie.Visible = False
                    grbTie.Visible = True
                End If
            Else
                lblNoTie.Visible = True
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TieGroupBoxShowHide")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 to 3 maps to the S, R, Q and P tie-cable fields. Each field is enabled only when the
    ''' alert value is True and the slot at that index is assigned. For example, Value True with
    ''' m_AssignedSlots(2) False disables TieCableQ. Any other index changes no field, but the group
    ''' box is still refreshed.
    ''' </summary>
    Public Sub TieModeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Unit Is Nothing Then Return
            Select Case Index
                Case 0
                    TieCableS.valrevexDisableText = Not (CBool(Value) AndAlso m_AssignedSlots(Index))
                Case 1
                    TieCableR.valrevexDisableText = Not (CBool(Value) AndAlso m_AssignedSlots(Index))
                Case 2
                    TieCableQ.valrevexDisableText = Not (CBool(Value) AndAlso m_AssignedSlots(Index))
                Case 3
                    TieCableP.valrevexDisableText = Not (CBool(Value) AndAlso m_AssignedSlots(Index))
            End Select
            TieGroupBoxShowHide()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TieModeChangedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Skipped when the text is empty. First it recomputes TieCableS's own flag from the same two
    ''' conditions the alert handler uses for index 0. Then the ring, node and far-end fields are
    ''' disabled when the tie cable is disabled or its value tag is below 2. For example, tag 1
    ''' disables them and tag 2 enables them.
    ''' </summary>
    Private Sub TieCableS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If TieCableS IsNot Nothing AndAlso TieCableS.Text <> "" Then
                TieCableS.valrevexDisableText = Not (m_AssignedSlots(0) AndAlso CBool(TieModeAlertsArray(0).Value))
                Dim isDisabled As Boolean = False
                ' A disabled tie cable disables its dependents regardless of the value tag, so the
                ' tag is read only for an enabled cable.
                If TieCableS.valrevexDisableText Then
                    isDisabled = True
                Else
                    isDisabled = TieCableS.ValueTag(TieCableS.Text) < 2
                End If
                TieRingS.valrevexDisableText = isDisabled
                TieNodeS.valrevexDisableText = isDisabled
                FarJvtS.valrevexDisableText = isDisabled
                FarSpeS.valrevexDisableText = isDisabled
                FarVtS.valrevexDisableText = isDisabled
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TieCableS_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as TieCableS_TextChanged for the R group, using slot and alert index 1.
    ''' </summary>
    Private Sub TieCableR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            If TieCableR IsNot Nothing AndAlso TieCableR.Text <> "" Then
                ' This matches the condition TieModeChangedAlert applies for index 1, so both
                ' paths leave TieCableR with the same flag.
                TieCableR.valrevexDisableText = Not (m_AssignedSlots(1) AndAlso CBool(TieModeAlertsArray(1).Value))
                Dim isDisabled As Boolean = False
                If TieCableR.valrevexDisableText Then
                    isDisabled = True
                Else
                    isDisabled = TieCableR.ValueTag(TieCableR.Text) < 2
                End If
                TieRingR.valrevexDisableText = isDisabled
                TieNodeR.valrevexDisableText = isDisabled
                FarJvtR.valrevexDisableText = isDisabled
                FarSpeR.valrevexDisableText = isDisabled
                FarVtR.valrevexDisableText = isDisabled
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TieCableR_TextChanged")
        End Try
    End Sub

#End Region

End Class
