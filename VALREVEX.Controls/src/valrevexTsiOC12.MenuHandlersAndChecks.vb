Option Strict Off
Option Explicit On

Partial Public Class valrevexTsiOC12
    Inherits System.Windows.Forms.UserControl

#Region "Load/Save Values"
#End Region
#Region "Right Click Menu Handlers"
    Private Sub cmSlot_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlot.Popup
        Try
            Dim mnu As ContextMenu = DirectCast(sender, ContextMenu)

            ' Slot controls carry TabIndex 1000 plus a 12-per-group address. TabIndex 1027 gives
            ' group 2, channel 3.
            Dim addr As Integer = mnu.SourceControl.TabIndex - 1000
            Dim grp As Integer = addr \ 12
            Dim ch As Integer = addr Mod 12

            For i As Integer = 0 To 11
                If (CbwNow(grp) And &H1) = 0 And ch = 0 Then
                    'Trib is not working in drop, tie, disabled mode
                    mnu.MenuItems(i).Enabled = False
                Else
                    ' An SPE item stays enabled only when the port is present (bit &H8) and
                    ' unassigned (low three bits 7), as in &HF.
                    If (SpeNow(i) And &H8) = 0 Then         'If any SPE port requested signals from this port, but...
                        mnu.MenuItems(i).Enabled = False '...this SPE was groomed out of the system, disable the menu item.

                    ElseIf (SpeNow(i) And &H7) <> 7 Then 'If any other SPE port in the system has accepted the request
                        mnu.MenuItems(i).Enabled = False '...then disable the menu item, since it is avail
                    Else
                        mnu.MenuItems(i).Enabled = True  '...no conditions exist to disable the menu choice.
                    End If
                End If
            Next
            If (CbwNow(grp) And &H1) = 0 And ch = 0 Then
                'Trib is not working in drop, tie, disabled mode
                mnu.MenuItems(12).Enabled = False
                mnu.MenuItems(13).Enabled = False
            Else
                mnu.MenuItems(12).Enabled = True
                mnu.MenuItems(13).Enabled = True
            End If
            ' Item 15 shows the disabled state (bit 0 clear) and can be used only from channel 0
            ' of the group.
            mnu.MenuItems(15).Checked = (CbwNow(grp) And 1) = 0
            mnu.MenuItems(15).Enabled = ch = 0

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".cmSpePopup")
        End Try

    End Sub

    Private Sub cbw_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwA.SelectedValueChanged, cbwB.SelectedValueChanged, cbwC.SelectedValueChanged, cbwD.SelectedValueChanged, cbwE.SelectedValueChanged, cbwF.SelectedValueChanged
        Try
            Dim cbw As ComboBox = DirectCast(sender, ComboBox)
            Dim grp As Integer = cbw.TabIndex
            Dim lcbw As String = cbw.Text

            Dim sendmessage As Boolean = False

            'For each SPE port that requested signals from this trib, accept the GR303 CBW switch and re-instate the original value
            Dim i As Integer
            Dim j As Integer
            ' The group first goes back to its last installed SPE ports, CBW value and VT column.
            ' The selected mode is then applied on top of that, so each change starts from the
            ' installed state rather than from the previous edit.
            For i = 0 To 11
                If ((SpeNow(i) And &H7) = grp + 1) Then
                    SpeNow(i) = SpeVal(i)
                End If
            Next i

            CbwNow(grp) = CbwVal(grp)

            Dim ncol As Integer = 0
            Dim nvt As Integer = 0
            ' Current links are broken before installed links are restored, and the column is
            ' copied last. Swapping the first two would leave &HFFFF in a partner that both values
            ' point at.
            For j = 0 To NumOfVTs - 1S 'Clears any existing assignments, if necessary
                ' A cell whose value masked with &H7F7F equals &H7F7F is skipped. The unequipped
                ' value &HFFFF also masks to &H7F7F, so unequipped cells fall in this branch too
                ' and are never decoded as links.
                If ((VtNow(grp + 1, j) And &H7F7F) = &H7F7F) Then 'If this Vt was previously disabled
                    'do nothing for a disabled port
                ElseIf ((VtNow(grp + 1, j) And &H4000) <> 0) Then
                    ' Bit &H4000 marks a two-ended link. Bits 8-13 hold the partner column and
                    ' bits 0-5 hold the partner VT plus one, so &HC285 decodes to column 2, VT 4.
                    ncol = (VtNow(grp + 1, j) And &H3F00S) / &H100S
                    nvt = (VtNow(grp + 1, j) And &H3FS) - 1S
                    If ((ncol >= 0 And ncol < 7) And (nvt >= 0 And nvt < 29)) Then
                        If (VtNow(ncol, nvt) And &H7F7F) <> &H7F7F And (VtNow(ncol, nvt) And &H4000) <> 0 Then
                            VtNow(ncol, nvt) = &HFFFF
                        End If
                    End If
                End If
                If ((VtVal(grp + 1, j) And &H7F7F) = &H7F7F) Then 'If this Vt was previously disabled
                    'do nothing for a disabled port
                ElseIf ((VtVal(grp + 1, j) And &H4000) <> 0) Then
                    ncol = (VtVal(grp + 1, j) And &H3F00S) / &H100S
                    nvt = (VtVal(grp + 1, j) And &H3FS) - 1S
                    If ((ncol >= 0 And ncol < 7) And (nvt >= 0 And nvt < 29)) Then
                        ' The partner gets a back-pointer to this cell. For grp 2, j 4 that is
                        ' &H4000 + &H300 + 5 = &H4305.
                        VtNow(ncol, nvt) = &H4000 + ((grp + 1) * &H100S) + j + 1
                    End If
                End If
                VtNow(grp + 1, j) = VtVal(grp + 1, j)
            Next

            Select Case lcbw
                Case "Disabled"             'Set the group in DISABLED mode
                    ' Bit &H80 marks the group as disabled by command, and Spe_Click uses it to
                    ' choose between Silver and Gainsboro shading. Bit 0 set means the trib runs
                    ' in SPE mode.
                    CbwNow(grp) = &H81      'Group is disabled
                    For i = 0 To 11         'For each SPE port that requested signals from this trib, accept the CBW value as DISABLED
                        If (SpeNow(i) And &H7) = grp + 1 Then
                            SpeNow(i) = &HFS
                        End If
                    Next i
                    sendmessage = True
                Case "VT Drop"              'Set the group in VT DROP mode
                    For i = 0 To 11         'For each SPE port that requested signals from this trib, accept the CBW value as VT DROP
                        If (SpeNow(i) And &H7) = grp + 1 Then
                            SpeNow(i) = &HFS
                        End If
                    Next i
                    CbwNow(grp) = &H0
                    For j = 0 To NumOfVTs - 1S    'Clear out any existing assignments for all VTs in this group
                        If (VtNow(grp + 1, j) And &H7F7F) <> &H7F7F Then
                            ' Or-ing &H8080 sets the top bit of each byte and leaves the &H7F7F
                            ' fields intact. The cell therefore keeps its column and VT but
                            ' differs from VtVal in checkForConfig.
                            VtNow(grp + 1, j) = VtNow(grp + 1, j) Or &H8080
                        End If
                    Next j
                Case "VT Tie"               'Set the group in VT TIE mode
                    For i = 0 To 11         'For each SPE port that requested signals from this trib, accept the CBW value as VT TIE
                        If (SpeNow(i) And &H7) = grp + 1 Then
                            SpeNow(i) = &HFS
                        End If
                    Next i
                    CbwNow(grp) = &H6S
                    For j = 0 To NumOfVTs - 1S    'Clear out any existing assignemnts for all VTs in this group
                        If (VtNow(grp + 1, j) And &H7F7F) <> &H7F7F Then
                            VtNow(grp + 1, j) = VtNow(grp + 1, j) Or &H8080
                        End If
                    Next j
                Case "SPE Drop"
                    For i = 0 To 11
                        ' Only ports with a non-zero column nibble (&HF0) are released, so a port
                        ' assigned with column 0 keeps pointing at this trib.
                        If ((SpeNow(i) And &H7) = grp + 1 And (SpeNow(i) And &HF0S) <> 0) Then
                            SpeNow(i) = &HFS
                        End If
                    Next i
                    CbwNow(grp) = &H1
                    sendmessage = True
                Case "SPE Tie"
                    For i = 0 To 11
                        If ((SpeNow(i) And &H7) = grp + 1 And (SpeNow(i) And &HF0S) <> 0) Then
                            SpeNow(i) = &HFS
                        End If
                    Next i
                    CbwNow(grp) = &H3S
                    sendmessage = True
                ' Each CBW code keeps the installed bit 0 and puts its own value in bits 3-5
                ' (&H38, &H28, &H18 or &H8).
                Case "CBW-3"                'GR303 CBW
                    CbwNow(grp) = (CbwVal(grp) And &H1) Or (&H38)
                Case "CBW-4"                'GR303 CBW
                    CbwNow(grp) = (CbwVal(grp) And &H1) Or (&H28)
                Case "CBW-6"                'GR303 CBW
                    CbwNow(grp) = (CbwVal(grp) And &H1) Or (&H18)
                Case "CBW-12"               'GR303 CBW
                    CbwNow(grp) = (CbwVal(grp) And &H1) Or (&H8)
            End Select

            If lcbw.StartsWith("CBW") Then
                ' SPE ports installed on this trib revert to their installed values.
                For i = 0 To 11                         'For each SPE port that requested signals from this trib, 
                    If (SpeVal(i) And &H7) = grp + 1 Then
                        SpeNow(i) = SpeVal(i)           'Accept the GR303 CBW switch and re-instate the original value
                    End If
                Next i

                ' A result of &H8 means a CBW code with bit 0 clear. Then only flag bits are set
                ' in the column; otherwise the whole column is unequipped below.
                If ((CbwNow(grp) And &H9) = &H8) Then
                    For j = 0 To NumOfVTs - 1S 'Clear out any existing assignements so the Trib can load new ones into the TSI
                        If (VtNow(grp + 1, j) And &H7F7F) <> &H7F7F Then
                            VtNow(grp + 1, j) = VtNow(grp + 1, j) Or &H8080
                        End If
                    Next j
                Else
                    sendmessage = True
                End If

            End If

            If sendmessage = True Then                  'If any SPE port was Dropped or Tied, then clear out any existing...
                                                        '...assignments for all VTs in this group
                For j = 0 To NumOfVTs - 1S
                    If ((VtNow(grp + 1, j) And &H7F7F) = &H7F7F) Then 'If this Vt was previously disabled
                        'do nothing for a disabled port

                    ElseIf ((VtNow(grp + 1, j) And &H4000) <> 0) Then
                        ncol = (VtNow(grp + 1, j) And &H3F00S) / &H100S
                        nvt = (VtNow(grp + 1, j) And &H3FS) - 1S
                        If ((ncol >= 0 And ncol < 7) And (nvt >= 0 And nvt < 29)) Then
                            ' The partner is cleared only while it still holds a link, so a
                            ' partner already reassigned elsewhere is left alone.
                            If (VtNow(ncol, nvt) And &H7F7F) <> &H7F7F And (VtNow(ncol, nvt) And &H4000) <> 0 Then
                                VtNow(ncol, nvt) = &HFFFF
                            End If
                        End If
                    End If
                    ' Disabled cells keep their value and every other cell becomes &HFFFF.
                    If (VtNow(grp + 1, j) And &H7F7F) <> &H7F7F Then
                        VtNow(grp + 1, j) = &HFFFF
                    End If
                Next
            End If

            Redraw(False)
            cbw.Select(0, 0)

            m_IsEdited = checkForConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, "TSI.CbwModeChange")
        End Try

    End Sub

    Private Sub ClearPort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearPort.Click
        Try
            Dim mnu As MenuItem = DirectCast(sender, MenuItem)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            ' Cell controls use TabIndex column * 28 + VT, so TabIndex 60 gives column 2, VT 4.
            Dim grp As Integer = addr \ NumOfVTs
            Dim ch As Integer = addr Mod NumOfVTs
            Dim ncol As Integer = 0
            Dim nVT As Integer = 0
            Dim j As Integer

            For j = 0 To NumOfVTs - 1S      'Clear the entire Port
                If ((VtNow(grp, j) And &H7F7F) = &H7F7F) Then 'If this Vt was previously disabled
                    'do nothing for a disabled port

                ElseIf ((VtNow(grp, j) And &H4000) <> 0) Then
                    ncol = (VtNow(grp, j) And &H3F00S) / &H100S
                    nVT = (VtNow(grp, j) And &H3FS) - 1S
                    If ((ncol >= 0 And ncol < 7) And (nVT >= 0 And nVT < 29)) Then
                        If (VtNow(ncol, nVT) And &H7F7F) <> &H7F7F And (VtNow(ncol, nVT) And &H4000) <> 0 Then
                            VtNow(ncol, nVT) = &HFFFF       'Set the related color VT to Unequipped
                        End If
                    End If
                End If
                ' This compares the full value, unlike the masked test above, so only a cell
                ' holding exactly &H7F7F is kept.
                If (VtNow(grp, j) <> &H7F7F) Then
                    VtNow(grp, j) = &HFFFF 'Set each entry in the port to Unequipped
                End If
            Next
            If (VtNow(grp, ch) And &H7F7F) <> (VtVal(grp, ch) And &H7F7F) Then
                bulkcolor = Color.Wheat
            End If
            Redraw(False)

            ' Marks the port so checkVtForClear reports no clearable VT in it.
            DisableVt(grp) = True

            m_IsEdited = checkForConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".ClearPort")
        End Try

    End Sub

    Private Sub Sts_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Sts1.Click, Sts2.Click, Sts3.Click, Sts4.Click, Sts5.Click, Sts6.Click, Sts7.Click, Sts8.Click, Sts9.Click, Sts10.Click, Sts11.Click, Sts12.Click
        Try
            Dim mnu As MenuItem = DirectCast(sender, MenuItem)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            Dim grp As Integer = addr \ NumOfVTs
            Dim ch As Integer = addr Mod NumOfVTs

            Dim col As Integer = mnu.Index

            For i As Integer = 0 To NumOfVTs - 1S
                ' This is a one-way STS-1 code without bit &H4000, so no partner cell is written.
                ' Column 3, VT 0 gives &H8381.
                VtNow(grp, i) = &H8000 + ((col * &H100S) + (&H80S + i + 1))    'Set all VTs within a given port to STS-1 Stream
            Next

            If (VtNow(grp, ch) And &H7F7FS) <> (VtVal(grp, ch) And &H7F7FS) Then
                bulkcolor = Color.Wheat
            End If
            Redraw(False)

            DisableVt(grp) = True
            m_IsEdited = checkForConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetSTS")
        End Try

    End Sub

    Private Sub Spe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spe1.Click, spe2.Click, spe3.Click, spe4.Click, spe5.Click, spe6.Click, spe7.Click, spe8.Click, spe9.Click, spe10.Click, spe11.Click, spe12.Click, SpeClear.Click
        Try
            Dim mnu As MenuItem = DirectCast(sender, MenuItem)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            ' vside is the 1-based trib number, so TabIndex 197 gives trib 2. That is also its
            ' VtNow column and DisableVt index, while its CbwNow index is vside - 1.
            Dim vside As Integer = addr - 195S

            For i As Integer = 0 To 11                      'For each SPE port
                If ((SpeNow(i) And &H7) = vside) Then       'If the SPE port in in the selected Trib
                    ' Releasing keeps the present bit &H8 and sets the trib field to 7, which
                    ' means unassigned.
                    SpeNow(i) = (SpeNow(i) And &H8) + &H7   'Then set that SPE port to disabled
                End If
            Next


            Dim port As Integer = mnu.Index                 'Find out what pot was selected: 0 - 11 = SPE port 1 - 12, 12 = Clear All
            ' Index 12 (SpeClear) only releases ports and assigns none.
            If (port < 12) Then
                ' The present bit plus the trib number, so trib 2 gives &HA.
                SpeNow(port) = &H8S + vside                 'If 0 - 11 was selected, reassign that SPE port to the menu item selected
            End If
            If (CbwNow(vside - 1) And &H80) = 0 Then        'It was disabled by CBW command; disable that SPE port
                bulkcolor = Color.Silver
            Else                                     'Otherwise, it was disabled by user command; do not re-enable that SPE port
                bulkcolor = Color.Gainsboro           'Light Grey
            End If
            ' m_IsEdited is recomputed from the full configuration below, and OnValueChange
            ' fires once per click.
            For i As Integer = 0 To 11                      'If the current value of any SPE is different than its last installed...
                If SpeNow(i) <> SpeVal(i) Then
                    m_IsEdited = True
                    bulkcolor = Color.Wheat
                    Exit For
                End If
            Next

            Redraw(False)

            m_IsEdited = checkForConfig()
            If m_IsEdited = True Then
                DisableVt(vside) = False
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetSTS")
        End Try

    End Sub

    Private Sub Slot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles slot1.Click, slot2.Click, slot3.Click, slot4.Click, slot5.Click, slot6.Click, slot7.Click, slot8.Click, slot9.Click, slot10.Click, slot11.Click, slot12.Click, slotClear.Click, slotportclear.Click, slotvt.Click
        Try
            Dim mnu As MenuItem = DirectCast(sender, MenuItem)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex - 1000

            Dim grp As Integer = CInt(addr \ 12)
            Dim col As Integer = addr Mod 12

            ' The master code packs the slot column into bits 4-7, the present bit &H8 and trib
            ' grp + 1 into the low three bits. Column 2 of group 0 gives &H29.
            Dim val As Integer = (&H10 * col + grp + 9S)    'What is the value of the master code?

            Dim port As Integer = mnu.Index                 'Find out what pot was selected: 0 - 11 = SPE port 1 - 12, 12 = Clear All

            If (port < 12) Then
                ' Only exact matches are released, so after the assignment below only the chosen
                ' port holds this code.
                For i As Integer = 0 To 11S                    'Repoint all SPE ports that pointed to this tributary
                    If SpeNow(i) = val Then
                        SpeNow(i) = &HFS
                    End If
                Next
                SpeNow(port) = val                          'and set it to the selected port
                If SpeNow(port) = SpeVal(port) Then
                    bulkcolor = Color.Gainsboro                   'Light Grey
                End If
            ElseIf (port = 12) Then
                For i As Integer = 0 To 11S                    'If the CLEAR menu item was selected...
                    If (SpeNow(i) = val) Then
                        SpeNow(i) = &HFS                     'Remove any SPE ports that pointed to this tributary
                    End If
                Next

            ElseIf (port = 13) Then             'Disabled menu item selected: Clear out any existing assignemnts for all VTs in this group, 
                For i As Integer = 0 To 11S     'Repoint all SPE ports that pointed to this tributary
                    ' Disable releases every port on this trib, whatever its column.
                    If (SpeNow(i) And &H7) = grp + 1 Then
                        SpeNow(i) = &HFS
                    End If
                Next
            Else
                Dim ncol As Integer = 0
                Dim nvt As Integer = 0
                ' Checked clears bit 0 and restores the column from the installed values,
                ' relinking partners. Unchecked sets bit 0, restores this trib's installed SPE
                ' ports and unequips the column.
                mnu.Checked = Not mnu.Checked
                If mnu.Checked Then                 'Disabled menu option chosen
                    CbwNow(grp) = (CbwNow(grp) And &HFES)

                    'repoint all SPE ports that pointed to this tributary
                    For i As Integer = 0 To 11S
                        ' Mask &HF7 drops the present bit but keeps the column nibble, so only
                        ' ports on this trib with column 0 match.
                        If (SpeNow(i) And &HF7S) = grp + 1S Then
                            SpeNow(i) = &HFS
                        End If
                    Next i

                    'Clear out any existing assignemnts for all VTs in this group
                    For j As Integer = 0 To NumOfVTs - 1S
                        VtNow(grp + 1S, j) = VtVal(grp + 1S, j)
                        If ((VtNow(grp + 1, j) And &H7F7F) = &H7F7F) Then

                        ElseIf ((VtNow(grp + 1, j) And &H4000) <> 0) Then
                            ncol = (VtNow(grp + 1, j) And &H3F00S) / &H100S
                            nvt = (VtNow(grp + 1, j) And &H3FS) - 1S
                            If ((ncol >= 0 And ncol < 7) And (nvt >= 0 And nvt < 29)) Then
                                VtNow(ncol, nvt) = &H4000 + ((grp + 1) * &H100S) + j + 1
                            End If
                        End If
                    Next

                Else
                    CbwNow(grp) = CbwNow(grp) Or &H1S
                    For i As Integer = 0 To 11S
                        If (SpeVal(i) And &HF7S) = grp + 1S Then
                            SpeNow(i) = SpeVal(i)           'Re-establish the last-installed value for the SPE
                        End If
                    Next i

                    For j As Integer = 0 To NumOfVTs - 1S
                        If (VtNow(grp + 1, j) And &H7F7F) <> &H7F7F And (VtNow(grp + 1, j) And &H4000) <> 0 Then
                            ncol = (VtNow(grp + 1, j) And &H3F00S) / &H100S
                            nvt = (VtNow(grp + 1, j) And &H3FS) - 1S
                            If (ncol >= 0 And ncol < 7) And (nvt >= 0 And nvt < 29) Then
                                If (VtNow(ncol, nvt) And &H7F7F) <> &H7F7F And (VtNow(ncol, nvt) And &H4000) <> 0 Then
                                    VtNow(ncol, nvt) = &HFFFF      'Set the related color VT to Unequipped
                                End If
                            End If
                        End If
                        VtNow(grp + 1S, j) = &HFFFF  'Clear out any existing assignemnts for all VTs in this group
                    Next
                End If

                If (CbwNow(grp) And &H1) = (CbwVal(grp) And &H1) Then   'If the CBW value was reset to the CbwVal, then lighten the background
                    bulkcolor = Color.Gainsboro     '1. Disable occurred, user removed it by clicking on a used VT
                Else
                    bulkcolor = Color.Wheat
                End If
            End If

            For i As Integer = 0 To 11S
                If SpeNow(i) <> SpeVal(i) Then
                    If (SpeVal(i) = val) Or (SpeNow(i) = val) Then
                        bulkcolor = Color.Wheat           'Then shade the background
                    End If
                    m_IsEdited = True
                End If
            Next
            Redraw(False)

            ' The edited flag set in the loop above is replaced here by a full comparison, so only
            ' the shading depends on that loop.
            m_IsEdited = checkForConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".CBWslotclick")
        End Try
    End Sub

    Private Sub Hp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpA.Click, HpB.Click, HpC.Click, HpD.Click, HpE.Click, HpF.Click, HpX.Click
        Try
            Dim mnu As MenuItem = DirectCast(sender, MenuItem)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            Dim grp As Integer = addr \ NumOfVTs
            Dim col As Integer = mnu.Index
            Dim ch As Integer

            ' Both ends are written. For grp 1, col 4, VT 0 this cell gets &HC481 and column 4
            ' gets &HC181.
            For ch = 0 To NumOfVTs - 1S
                VtNow(grp, ch) = &HC000 + ((col * &H100S) + (&H80S + ch + 1))  'Set all VTs within a given port to HP-DS3 Stream
                If VtNow(grp, ch) <> VtVal(grp, ch) Then
                    bulkcolor = Color.Wheat
                End If
            Next

            For i As Integer = 0 To NumOfVTs - 1S
                ' The mirror column gets the back-pointer to this port.
                VtNow(col, i) = &HC000 + ((grp * &H100S) + (&H80S + i + 1))
                If VtNow(grp, i) <> VtVal(grp, i) Then
                    bulkcolor = Color.Wheat           'Then shade the background
                End If
            Next

            Redraw(False)
            DisableVt(grp) = True

            m_IsEdited = checkForConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetSTS")
        End Try

    End Sub

    Private Sub vt_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim submnu As MenuItem = DirectCast(sender, MenuItem)       'Specifies the Value of the selected VT (0-27)
            Dim mnu As MenuItem = DirectCast(submnu.Parent, MenuItem)   'Specifies the Value of the Master Bus (0-12)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            Dim shifted As Integer
            Dim grp As Integer = addr \ NumOfVTs
            Dim ch As Integer = addr Mod NumOfVTs

            ' In VB, Or binds looser than +, so the sum is formed first and &H8080 is set on it.
            ' Bus 2, VT 4 gives &H8285, which has no &H4000 bit, so no partner cell is written.
            shifted = (mnu.Index * &H100S) + (submnu.Index + &H1S) Or &H8080   'Obtain the master bus and specified VT and set code to trib assignment
            VtNow(grp, ch) = shifted

            If (VtNow(grp, ch) And &H7F7FS) <> (VtVal(grp, ch) And &H7F7FS) Then
                bulkcolor = Color.Wheat
            End If

            Redraw(False)

            m_IsEdited = checkForConfig()

            If m_IsEdited = True Then
                DisableVt(grp) = False
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Vt_Click")
        End Try

    End Sub

    Private Sub vthp_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim submnu As MenuItem = DirectCast(sender, MenuItem)       'Specifies the Value of the selected VT (0-27)
            Dim mnu As MenuItem = DirectCast(submnu.Parent, MenuItem)   'Specifies the Value of the Master Bus (0-12)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            Dim shifted As Integer
            Dim grp As Integer = addr \ NumOfVTs
            Dim ch As Integer = addr Mod NumOfVTs

            shifted = (mnu.Index * &H100S) + (submnu.Index + &H1S) Or &HC080   'Obtain the master bus and specified Trib and set code to trib assignment
            VtNow(grp, ch) = shifted

            ' The back-pointer written into the chosen column. Port 1, VT 3 picking bus 4, VT 6
            ' gives &HC487 here and &HC184 there, and each decodes to the other.
            shifted = (grp * &H100S) + (ch + &H1S) Or &HC080
            VtNow(mnu.Index, submnu.Index) = shifted                    'Shadow the same value at the intersection of the related Trib in other port

            If (VtNow(grp, ch) <> VtVal(grp, ch)) Then
                bulkcolor = Color.Wheat
            End If

            Redraw(False)

            m_IsEdited = checkForConfig()

            If m_IsEdited = True Then
                DisableVt(grp) = False
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Hp_Click")
        End Try

    End Sub

    Private Sub ClearVt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearVt.Click
        Try
            Dim mnu As MenuItem = DirectCast(sender, MenuItem)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            Dim grp As Integer = addr \ NumOfVTs
            Dim ch As Integer = addr Mod NumOfVTs
            Dim ncol As Integer = 0
            Dim nvt As Integer = 0

            If (grp >= 0 And grp < 7) And (ch >= 0 And ch < NumOfVTs) Then
                If ((VtNow(grp, ch) And &H7F7F) = &H7F7F) Then 'If this Vt was previously disabled
                    'do nothing
                ElseIf ((VtNow(grp, ch)) And &H4000) <> 0 Then
                    ncol = (VtNow(grp, ch) And &H3F00S) / &H100S
                    nvt = (VtNow(grp, ch) And &H3FS) - 1S
                    If (ncol >= 0 And ncol < 7) And (nvt >= 0 And nvt < NumOfVTs) Then
                        ' The partner is cleared only while it still holds a link.
                        If (VtNow(ncol, nvt) And &H7F7F) <> &H7F7F And (VtNow(ncol, nvt) And &H4000) <> 0 Then
                            VtNow(ncol, nvt) = &HFFFF  'Set the related color VT to Unequipped
                        End If
                    End If
                End If
                VtNow(grp, ch) = &HFFFF     'Unequip that VT; remove any existing assignments
                If (VtNow(grp, ch) And &H7F7F) <> (VtVal(grp, ch) And &H7F7F) Then
                    bulkcolor = Color.Wheat           'Then shade the background
                End If

                Redraw(False)

                m_IsEdited = checkForConfig()
                If m_IsEdited = True Then
                    DisableVt(grp) = False
                    RaiseEvent OnValueChange()
                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Vt_Clear")
        End Try

    End Sub

    Private Sub ClearTable_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearTable.Click
        Try
            Dim mnu As MenuItem = DirectCast(sender, MenuItem)
            Dim cm As ContextMenu = mnu.GetContextMenu
            Dim addr As Integer = cm.SourceControl.TabIndex

            Dim grp As Integer = addr \ NumOfVTs
            Dim ch As Integer = addr Mod NumOfVTs

            For col As Integer = 0 To 6
                For vt As Integer = 0 To NumOfVTs - 1S
                    ' Only the exact value &H7F7F survives; every other cell in all seven columns
                    ' becomes &HFFFF.
                    If VtNow(col, vt) <> &H7F7F Then
                        VtNow(col, vt) = &HFFFF  'Clear the entire group
                    End If
                    If VtNow(grp, ch) <> VtVal(grp, ch) Then
                        bulkcolor = Color.Wheat           'Then shade the background
                    End If
                Next vt
            Next col

            Redraw(False)

            ' From now on checkVtForClear returns False for every cell.
            DisableTable = True
            ' This is set without comparing to the installed table.
            m_IsEdited = True

            If m_IsEdited = True Then
                DisableVt(grp) = False
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".ClearTable_Click")
        End Try
    End Sub

#End Region

#Region "Number of Assigned VTs"
    Private Function checkPortForClear(ByVal port As Integer) As Boolean
        Try
            For i As Integer = 0 To NumOfVTs - 1S
                ' Because &HFFFF masks to &H7F7F, True means at least one cell is neither
                ' unequipped nor disabled. Any exception gives False.
                If (VtNow(port, i) And &H7F7F) <> &H7F7F Then
                    Return True
                End If
            Next
        Catch
        End Try
        Return False
    End Function
    Private Function checkVtForClear(ByVal port As Integer, ByVal VT As Integer) As Boolean
        Try
            ' The table flag and then the port flag are checked before the cell itself.
            If DisableTable = True Then Return False                    'If entire Table is disabled
            If DisableVt(port) = True Then Return False                 'If the Port has been disabled
            If (VtNow(port, VT) And &H7F7F) <> &H7F7F Then
                Return True
            Else
                Return False
            End If
        Catch
        End Try
        Return False
    End Function
    Private Function checkForConfig() As Boolean
        Try
            For i As Integer = 0 To 6S
                For j As Integer = 0 To NumOfVTs - 1S
                    ' Full values are compared, including flag bits, so a cell changed only in
                    ' &H8080 counts as edited. Any exception gives False, meaning not edited.
                    If (VtNow(i, j) <> VtVal(i, j)) Then Return True
                Next
            Next
            For i As Integer = 0 To 5
                If CbwNow(i) <> CbwVal(i) Then Return True
            Next
            For i As Integer = 0 To 11S
                If SpeNow(i) <> SpeVal(i) Then Return True
            Next
        Catch
        End Try
        Return False
    End Function
    Private Function checkVtFree(ByVal col As Integer, ByVal vt As Integer, ByVal port As Integer) As Boolean
        Try
            ' Masking with &H7F7F keeps the &H4000 bit but drops &H8000, so port 1 and port 3 give
            ' the same key. For column 2, VT 4, port 1 the key is &H4205, which matches a cell
            ' holding &HC285 but not one holding &H8285.
            Dim lvt As Integer = col * &H100S + port * &H4000S + (vt + 1)
            For i As Integer = 0 To 6S
                For j As Integer = 0 To NumOfVTs - 1S
                    If ((VtNow(i, j) And &H7F7FS) = (lvt And &H7F7FS)) Then Return False
                Next j
            Next i
        Catch
        End Try
        Return True
    End Function
#End Region



End Class
