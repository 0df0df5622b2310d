' Keeps a grid of 50 slots, each a QVLAN ID up-down and an output-tagging combo box, in step with
' the pending arrays QVLanNow and EModeNow, which are compared against the committed QVLanVal and
' EModeVal. User edits arrive through SelectedItemChanged, CellIndexChanged or the copy button and
' go into the pending arrays. Redraw then repaints every slot, and checkForConfig sets m_IsEdited,
' raising OnValueChange when any slot differs. CheckSkipConfigure and CheckCollision find changed
' slots that reuse another slot's QVID and let the user keep, revert or cancel them before
' configuring.
Imports VALREVEX.Service.Extensions

Partial Public Class valrevexGbeQvLanMembers
    Inherits System.Windows.Forms.UserControl
Implements DatapointCustomControl

    ''' <summary>
    ''' Repaints all 50 slots and the default QVID label from the pending and committed arrays;
    ''' every edit handler calls it after updating state.
    ''' </summary>
    Private Sub Redraw()
        Try
            Dim used As Boolean = False
            For slot As Integer = 0 To 49
                ' On older units (option below 2 and firmware below 64) every slot is editable; on
                ' newer ones slots start disabled and the mode checks below re-enable them.
                If m_UnitOption >= 2 Or m_FirmwareVersion >= 64 Then
                    used = False
                Else
                    used = True
                End If
                ' Q-Trunk enables all 50 slots on newer units, while Q-Access enables only slot 0.
                If (m_PortMode = "Q-Trunk") And (m_UnitOption > 1 Or m_FirmwareVersion > 63) Then
                    used = True
                End If
                '10/29/2012 the Q-Access port on Q-Act TBs now supports double tagging
                If (m_PortMode = "Q-Access" And slot = 0) And (m_UnitOption > 1 Or m_FirmwareVersion > 63) Then
                    used = True
                End If
                Dim UpDown As Windows.Forms.DomainUpDown
                Dim Cbox As Windows.Forms.ComboBox
                UpDown = DomainUpDownArray(slot)

                ' The handler is detached while values are written, since setting SelectedItem or
                ' Text would otherwise fire SelectedItemChanged, which calls Redraw again and
                ' would recurse.
                RemoveHandler UpDown.SelectedItemChanged, AddressOf SelectedItemChanged
                If used = True Then
                    UpDown.Enabled = True
                    UpDown.Font = NormalFont
                    If isNotActive Then
                        UpDown.SelectedIndex = TotalNumberOfQvids
                    ElseIf QVLanNow(slot) > 0 And QVLanNow(slot) <= TotalNumberOfQvids Then
                        UpDown.SelectedItem = QVLanNow(slot)
                    ElseIf QVLanNow(slot) = 0 Then
                        UpDown.SelectedItem = "-"
                    Else
                        UpDown.Text = QVLanNow(slot)
                    End If
                    ' Wheat marks a slot whose pending QVID differs from the committed one; the
                    ' conflict highlight is only applied to unchanged slots.
                    If QVLanNow(slot) <> QVLanVal(slot) Then
                        UpDown.BackColor = Color.Wheat
                    Else
                        SetBackAndForeColor(UpDown, slot)
                        If ((m_UnitOption > 1 Or m_FirmwareVersion > 63) And ConflictVal(slot) = "Conflict") Then
                            UpDown.Font = BoldFont
                            UpDown.ForeColor = Color.Red
                        End If
                    End If
                Else
                    UpDown.Font = NormalFont
                    UpDown.ForeColor = Color.Black
                    UpDown.BackColor = Color.FromKnownColor(KnownColor.Control)
                    UpDown.Text = ""
                    UpDown.Enabled = False
                End If
                AddHandler UpDown.SelectedItemChanged, AddressOf SelectedItemChanged

                Cbox = ComboboxesArray(slot)
                ' This test uses a firmware cut-off of 32, not the 64 used elsewhere, so it
                ' decides which units get a read-only Simple box with no handler toggling.
                If m_UnitOption < 2 And m_FirmwareVersion < 32 Then
                    Cbox.DropDownStyle = ComboBoxStyle.Simple
                    If used = True Then
                        If EModeNow(slot) = "" Or isNotActive Or QVLanNow(slot) = 0 Then
                            Cbox.Text = "-"
                            Cbox.Enabled = False
                        Else
                            Cbox.Text = EModeNow(slot)
                        End If
                    Else
                        Cbox.Text = ""
                        Cbox.Enabled = False
                    End If
                Else
                    Cbox.DropDownStyle = ComboBoxStyle.DropDown
                    ' The handler is detached for the same reason as the up-down's, because
                    ' writing Text can raise SelectedIndexChanged.
                    RemoveHandler Cbox.SelectedIndexChanged, AddressOf CellIndexChanged
                    If used = True Then
                        Cbox.Enabled = True
                        ' From here, used means the slot has a nonzero pending QVID, so tagging
                        ' stays disabled for slots showing "-".
                        used = QVLanNow(slot) > 0
                        If EModeNow(slot) = "" Or isNotActive Or Not used Then
                            Cbox.Text = "-"
                            Cbox.Enabled = False
                        Else
                            Cbox.Text = EModeNow(slot)
                        End If
                        If EModeNow(slot) <> EModeVal(slot) Then
                            Cbox.BackColor = Color.Wheat
                        Else
                            SetBackAndForeColor(Cbox, slot)
                        End If
                    Else
                        Cbox.Text = ""
                        Cbox.Enabled = False
                    End If
                    AddHandler Cbox.SelectedIndexChanged, AddressOf CellIndexChanged
                End If

            Next slot

            DefaultQvid.Font = NormalFont
            DefaultQvid.ForeColor = Color.Black
            ' Exit Sub skips the conflict styling, so a disabled default stays in normal black
            ' text.
            If m_DefaultId = 0 Or isNotActive Then
                DefaultQvid.Text = "-"
                Exit Sub
            ElseIf m_DefaultId = 65537 Then
                m_DefaultId = 65538                                       'VALREVEX Q-TAG
            ElseIf m_DefaultId = 65538 Then
                m_DefaultId = QVLanVal(0)
                DefaultQvid.Text = m_DefaultId.ToString
            Else
                DefaultQvid.Text = m_DefaultId.ToString
            End If

            If (m_UnitOption > 1 Or m_FirmwareVersion > 63) And ConflictVal(0) = "Conflict" Then
                DefaultQvid.Font = BoldFont
                DefaultQvid.ForeColor = Color.Red
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".Redraw")
        End Try
    End Sub
    ''' <summary>
    ''' Sets the neutral colours for an unchanged cell, using the greyed Control colour when the
    ''' control is read-only or inactive and the Window colour when it is editable.
    ''' </summary>
    Private Sub SetBackAndForeColor(ByVal myControl As Windows.Forms.Control, ByVal index As Integer)
        Try
            myControl.ForeColor = Color.Black
            If IsReadOnly Or isNotActive Then
                myControl.BackColor = Color.FromKnownColor(KnownColor.Control)
            Else
                myControl.BackColor = Color.FromKnownColor(KnownColor.Window)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".SetBackAndForeColor")
        End Try
    End Sub
    ''' <summary>
    ''' Runs only on older units, where the copy button applies. When slot 0 has a nonzero QVID, its
    ''' egress mode is copied to every other slot whose up-down does not show "-".
    ''' </summary>
    Private Sub Preset_EgressModes() Handles cmdCopyOutputTags.Click
        Try
            If m_UnitOption < 2 And m_FirmwareVersion < 64 Then
                Dim QvidZero As Integer = QVLanNow(0)
                ' Indexed by slot, which is TabIndex - 1 and runs 0 to 49.
                Dim Actives(50) As Boolean
                If QvidZero > 0 Then
                    Dim UpDown As Windows.Forms.DomainUpDown
                    For Each UpDown In DomainUpDownArray
                        ' The slot is recovered from TabIndex, so the up-downs must carry TabIndex
                        ' 1 to 50.
                        Actives(UpDown.TabIndex - 1) = Not (UpDown.Text = "-")
                    Next
                    For idx As Integer = 1 To 49
                        If Actives(idx) Then
                            EModeNow(idx) = EModeNow(0)
                        End If
                    Next
                End If
                ' Redraw and the change check run even when slot 0 has no QVID and nothing was
                ' copied.
                Redraw()
                m_IsEdited = checkForConfig()
                If m_IsEdited Then RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".Preset_EgressModes")
        End Try
    End Sub
    Private Sub cmdMode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCopyOutputTags.MouseEnter
        RaiseEvent OnHelpDescriptionChange("Click to copy default QVLAN output tagging to all other QVLANs for this port")
    End Sub
    Private Sub cmdMode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCopyOutputTags.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
    ''' <summary>
    ''' Turns the up-down's selection or typed text into a pending QVID for the slot given by
    ''' TabIndex - 1, then repaints and re-evaluates the edited state.
    ''' </summary>
    Private Sub SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If blanked Then Exit Sub
        Dim slot As Integer
        Dim UpDown As Windows.Forms.DomainUpDown
        Dim tmpSpecificValue As Integer
        Try
            UpDown = CType(sender, Global.System.Windows.Forms.DomainUpDown)
            slot = UpDown.TabIndex - 1
            ' List items below TotalNumberOfQvids are taken directly. "-" means 0. Typed numbers
            ' from 0 to TotalNumberOfQvids are accepted, so typing 5 with 4000 QVIDs stores 5,
            ' while 9999 reverts the text to the previous pending value.
            If UpDown.SelectedIndex > -1 And UpDown.SelectedIndex < TotalNumberOfQvids Then
                QVLanNow(slot) = UpDown.SelectedItem
            ElseIf UpDown.Text.Trim = "-" Then
                QVLanNow(slot) = 0
            ElseIf IsNumeric(UpDown.Text) Then
                tmpSpecificValue = UpDown.Text
                If tmpSpecificValue <= TotalNumberOfQvids And tmpSpecificValue > -1 Then
                    QVLanNow(slot) = tmpSpecificValue
                Else
                    UpDown.Text = QVLanNow(slot)
                End If
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".SelectedItemChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when configuration should be skipped. When changed slots collide, it asks once:
    ''' Yes keeps them, No reverts only the conflicting slots and skips only if nothing else
    ''' changed, and Cancel reverts every slot.
    ''' </summary>
    Private Function CheckSkipConfigure() As Boolean
        Dim Skipped As Boolean = False
        Dim Warning As String = "The following slots contain duplicate QVLAN IDs:" + vbCrLf
        Try
            Dim Conflictive(50) As Integer
            Dim MsgResult As Integer
            For i As Integer = 0 To 49
                If CheckCollision(i) Then
                    Conflictive(i) = i
                    ' Slot numbers are shown one-based, so a conflict in index 4 appears as 5.
                    Warning = Warning + " " + (i + 1).ToString
                    Skipped = True
                Else
                    Conflictive(i) = -1
                End If
            Next
            If Skipped Then
                Warning = Warning + vbCrLf + "Yes to configure anyway, No to configure non-conflicting settings" + vbCrLf
                Warning = Warning + "Cancel to skip configuration" + vbCrLf
                ' Once DoneOne is set, no dialog appears and conflicts are configured as they
                ' stand.
                If Not DoneOne Then
                    MsgResult = MsgBox(Warning, MsgBoxStyle.YesNoCancel, "QVLAN warning - Duplicate QVIDs selected")
                    If MsgResult = MsgBoxResult.Yes Then
                        Skipped = False
                    ElseIf MsgResult = MsgBoxResult.No Then
                        For z As Integer = 0 To 49
                            If Conflictive(z) <> -1 Then
                                QVLanNow(z) = QVLanVal(z)
                            End If
                        Next
                        Redraw()
                        Skipped = Not checkForConfig()
                    ElseIf MsgResult = MsgBoxResult.Cancel Then
                        For i As Integer = 0 To 49
                            QVLanNow(i) = QVLanVal(i)
                        Next
                        Redraw()
                        Skipped = True
                    End If
                Else
                    Skipped = False
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".CheckSkipConfigure")
        End Try
        Return Skipped
    End Function
    ''' <summary>
    ''' Flags a slot only if its pending QVID is nonzero, differs from its committed value and
    ''' equals another slot's pending QVID. If slot 3 changes to 7 while slot 10 already holds 7,
    ''' slot 3 collides but the unchanged slot 10 does not.
    ''' </summary>
    Private Function CheckCollision(ByVal idx As Integer) As Boolean
        Try
            For qvIdx As Integer = 0 To 49
                If QVLanNow(idx) <> 0 And idx <> qvIdx Then
                    If QVLanNow(idx) <> QVLanVal(idx) Then
                        If QVLanNow(idx) = QVLanNow(qvIdx) Then
                            CheckCollision = True
                            Exit Function
                        End If
                    End If
                End If
            Next
            CheckCollision = False
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".CheckCollision")
        End Try
    End Function
    ''' <summary>
    ''' Combo boxes carry TabIndex 101 to 150, so subtracting 101 gives slot 0 to 49. Any exception
    ''' is swallowed silently here.
    ''' </summary>
    Private Sub CellIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim slot As Integer
            Dim ctrl As Windows.Forms.ComboBox
            ctrl = CType(sender, System.Windows.Forms.ComboBox)
            slot = ctrl.TabIndex - 101
            EModeNow(slot) = ctrl.Text
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Marks every keystroke handled, so the tagging text can only be chosen from the list and
    ''' never typed.
    ''' </summary>
    Private Sub EMode_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub QVlan_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If myUnit Is Nothing Then Exit Sub
            If blanked Then Exit Sub
            Dim UpDown As Windows.Forms.DomainUpDown
            Dim Hs As String
            UpDown = CType(sender, System.Windows.Forms.DomainUpDown)
            Hs = String.Empty
            If isNotActive Then
                Hs = "Disabled"
            ElseIf dpQVLan IsNot Nothing Then
                Hs = dpQVLan.Description
            End If
            RaiseEvent OnHelpDescriptionChange(Hs)
        Catch
        End Try
    End Sub
    Private Sub OutputTagging_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If myUnit Is Nothing Then Exit Sub
            If blanked Then Exit Sub
            Dim ctrl As Windows.Forms.ComboBox
            Dim Hs As String
            ctrl = CType(sender, System.Windows.Forms.ComboBox)
            Hs = String.Empty
            If ctrl.Text = "" Or isNotActive Then
                Hs = "Disabled"
            Else
                ' Looks up the help text by finding the current text's position among dpEMode's
                ' allowed values.
                Hs = dpEMode.AllowedValueDescription(dpEMode.AllowedValueIndex(ctrl.Text))
            End If
            RaiseEvent OnHelpDescriptionChange(Hs)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The default QVID label shows "Disabled" help under the same conditions in which Redraw shows
    ''' "-".
    ''' </summary>
    Private Sub DefaultQvid_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If myUnit Is Nothing Then Exit Sub
            If blanked Then Exit Sub
            Dim UpDown As Windows.Forms.Label
            Dim Hs As String
            UpDown = CType(sender, Windows.Forms.Label)
            Hs = String.Empty
            If m_DefaultId = 0 Or isNotActive Then
                Hs = "Disabled"
            ElseIf dpQVLan Is Nothing Then
                Hs = ""
            Else
                Hs = dpQVLan.Description
            End If
            RaiseEvent OnHelpDescriptionChange(Hs)
        Catch
        End Try
    End Sub
    Private Sub Cell_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If blanked Then Exit Sub
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Returns True at the first slot where either the pending QVID or the pending egress mode
    ''' differs from its committed value, and False when all 50 slots match or an error is raised.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            For idx As Integer = 0 To 49
                If QVLanNow(idx) <> QVLanVal(idx) Then
                    Return True
                End If
                If EModeNow(idx) <> EModeVal(idx) Then
                    Return True
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".checkForConfig")
        End Try
        Return False
    End Function
End Class
