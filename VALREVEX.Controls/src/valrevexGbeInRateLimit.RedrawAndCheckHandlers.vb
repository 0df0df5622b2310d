' Keeps the rate-limit panel's checkboxes and combo boxes in step with the per-row, per-port
' working values held in the ...Now tables, and marks where those differ from the stored ...Val
' values. Redraw walks every child control, decodes its row and column from its TabIndex, and
' loads checked state, text, Tag description and colour. It then calls EnableFrameTypes, which
' disables frame-type and queue checkboxes whose choice would clash with another row on the same
' port. The CheckedChanged handlers work the other way: they write the clicked box back into the
' Now tables, call Redraw so the clash rules are applied again across all three rows, and then ask
' checkForConfig whether to raise OnValueChange. Redraw detaches each handler while it sets a
' control's value, so loading values does not feed back into the tables.
Imports ValrevexObjects
Imports valrevexTools
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

Partial Public Class valrevexGbeInRateLimit
    Inherits System.Windows.Forms.UserControl

    '---------------This Method redraws the Frame---------------------------
    Public Sub Redraw()
        ' TabIndex minus one is read as a two-digit code. The tens digit picks the row (res, 0 to
        ' 2) and the units digit picks the column, so TabIndex 23 gives 22, which is row 2, column
        ' 2: the broadcast checkbox of the third row.
        Dim res As Integer
        Dim q As Integer
        Dim r As Windows.Forms.Control
        Dim b As CheckboxClr
        Dim a As String

        Try
            ' Columns 0, 1 and 2 are the unicast, multicast and broadcast checkboxes, columns 5 to
            ' 8 are the checkboxes for queues 0 to 3, and column 9 is the row's rate combo box;
            ' columns 3 and 4 match no case and are left alone.
            For Each r In Me.Controls ' Bezug auf alle Controls im Frame
                q = r.TabIndex - 1 ' tab index
                ' Only codes below 30 are handled. A TabIndex of 0 gives -1, which integer
                ' division and Mod turn into row 0, column -1, so it matches no case and is
                ' skipped as well.
                If q < 30 Then
                    res = q \ 10
                    q = q Mod 10
                    a = ""
                    Select Case q
                        Case 0 ' nur checkboxen enable behandeln
                            ' DirectCast throws if a control in this column is not a CheckboxClr;
                            ' the Catch below reports it through PassError, and the rest of the
                            ' loop, ChangeBucketLabels and EnableFrameTypes are then not run.
                            b = DirectCast(r, CheckboxClr)
                            ' The handler is detached before Checked is set so that loading the
                            ' stored value does not run LimitUni_CheckedChanged, which would write
                            ' back into LimitUniNow and call Redraw again. It is reattached at the
                            ' end of the case.
                            RemoveHandler b.CheckedChanged, AddressOf LimitUni_CheckedChanged
                            ' Each checkbox is first enabled whenever the panel is active;
                            ' EnableFrameTypes later narrows this for the frame-type and queue
                            ' boxes.
                            EnableCheckbox(b, Not IsNotActive, False)
                            ' A Nothing value compares as an empty string in Visual Basic, so it
                            ' leaves the box unchecked rather than throwing.
                            b.Checked = LimitUniNow(res, m_Port) = "Enabled"
                            ' Tag gets the description of the current value, looked up by its
                            ' index in the row's datapoint. It stays empty when dpLimitUni1 is
                            ' missing or the working value is Nothing.
                            If dpLimitUni1 Is Nothing OrElse LimitUniNow(res, m_Port) Is Nothing Then
                                b.Tag = ""
                            Else
                                Select Case res
                                    Case 0
                                        b.Tag = dpLimitUni1.AllowedValueDescription(dpLimitUni1.AllowedValueIndex(LimitUniNow(res, m_Port)))
                                    Case 1
                                        b.Tag = dpLimitUni2.AllowedValueDescription(dpLimitUni2.AllowedValueIndex(LimitUniNow(res, m_Port)))
                                    Case 2
                                        b.Tag = dpLimitUni3.AllowedValueDescription(dpLimitUni3.AllowedValueIndex(LimitUniNow(res, m_Port)))
                                    Case Else
                                        b.Tag = ""
                                End Select
                            End If
                            ' Colour rule shared by the checkbox columns: control colour when
                            ' disabled, wheat when the working value differs from the stored one,
                            ' and window colour when they agree.
                            If Not b.Enabled Then
                                b.CheckBoxColor = SystemColors.Control
                            ElseIf LimitUniNow(res, m_Port) <> LimitUniVal(res, m_Port) Then
                                b.CheckBoxColor = Color.Wheat
                            Else
                                b.CheckBoxColor = SystemColors.Window
                            End If
                            AddHandler b.CheckedChanged, AddressOf LimitUni_CheckedChanged
                        ' Same steps as column 0 for multicast, using LimitMultiNow, LimitMultiVal
                        ' and the dpLimitMulti datapoints.
                        Case 1
                            b = DirectCast(r, CheckboxClr)
                            RemoveHandler b.CheckedChanged, AddressOf LimitMulti_CheckedChanged
                            EnableCheckbox(b, Not IsNotActive, False)
                            b.Checked = LimitMultiNow(res, m_Port) = "Enabled"
                            If dpLimitMulti1 Is Nothing OrElse LimitMultiNow(res, m_Port) Is Nothing Then
                                b.Tag = ""
                            Else
                                Select Case res
                                    Case 0
                                        b.Tag = dpLimitMulti1.AllowedValueDescription(dpLimitMulti1.AllowedValueIndex(LimitMultiNow(res, m_Port)))
                                    Case 1
                                        b.Tag = dpLimitMulti2.AllowedValueDescription(dpLimitMulti2.AllowedValueIndex(LimitMultiNow(res, m_Port)))
                                    Case 2
                                        b.Tag = dpLimitMulti3.AllowedValueDescription(dpLimitMulti3.AllowedValueIndex(LimitMultiNow(res, m_Port)))
                                    Case Else
                                        b.Tag = ""
                                End Select
                            End If
                            If Not b.Enabled Or IsNotActive Then
                                b.CheckBoxColor = SystemColors.Control
                            ElseIf LimitMultiNow(res, m_Port) <> LimitMultiVal(res, m_Port) Then
                                b.CheckBoxColor = Color.Wheat
                            Else
                                b.CheckBoxColor = SystemColors.Window
                            End If
                            AddHandler b.CheckedChanged, AddressOf LimitMulti_CheckedChanged
                        ' Same steps for broadcast, using LimitBroadNow, LimitBroadVal and the
                        ' dpLimitBroad datapoints.
                        Case 2
                            b = DirectCast(r, CheckboxClr)
                            RemoveHandler b.CheckedChanged, AddressOf Me.LimitBroad_CheckedChanged
                            EnableCheckbox(b, Not IsNotActive, False)
                            b.Checked = LimitBroadNow(res, m_Port) = "Enabled"
                            If dpLimitBroad1 Is Nothing OrElse LimitBroadNow(res, m_Port) Is Nothing Then
                                b.Tag = ""
                            Else
                                Select Case res
                                    Case 0
                                        b.Tag = dpLimitBroad1.AllowedValueDescription(dpLimitBroad1.AllowedValueIndex(LimitBroadNow(res, m_Port)))
                                    Case 1
                                        b.Tag = dpLimitBroad2.AllowedValueDescription(dpLimitBroad2.AllowedValueIndex(LimitBroadNow(res, m_Port)))
                                    Case 2
                                        b.Tag = dpLimitBroad3.AllowedValueDescription(dpLimitBroad3.AllowedValueIndex(LimitBroadNow(res, m_Port)))
                                    Case Else
                                        b.Tag = ""
                                End Select
                            End If
                            If Not b.Enabled Or IsNotActive Then
                                b.CheckBoxColor = SystemColors.Control
                            ElseIf LimitBroadNow(res, m_Port) <> LimitBroadVal(res, m_Port) Then
                                b.CheckBoxColor = Color.Wheat
                            Else
                                b.CheckBoxColor = SystemColors.Window
                            End If
                            AddHandler b.CheckedChanged, AddressOf Me.LimitBroad_CheckedChanged
                        ' Columns 5 to 8 are the queue checkboxes for queues 0 to 3. LimitQueueNow
                        ' takes the queue number as its middle index, and each row and queue pair
                        ' has its own datapoint, from dpLimit10 (row 0, queue 0) to dpLimit33 (row
                        ' 2, queue 3). All four columns share LimitQueue_CheckedChanged, which
                        ' recovers the queue number from TabIndex.
                        Case 5
                            b = DirectCast(r, CheckboxClr)
                            RemoveHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                            EnableCheckbox(b, Not IsNotActive, False)
                            b.Checked = LimitQueueNow(res, 0, m_Port) = "Enabled"
                            ' Tag is cleared first so that a row outside 0 to 2 keeps an empty
                            ' Tag, because the Select below has no Case Else.
                            b.Tag = ""
                            Select Case res
                                Case 0
                                    If dpLimit10 Is Nothing OrElse LimitQueueNow(res, 0, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit10.AllowedValueDescription(dpLimit10.AllowedValueIndex(LimitQueueNow(res, 0, m_Port)))
                                    End If
                                Case 1
                                    If dpLimit20 Is Nothing OrElse LimitQueueNow(res, 0, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit20.AllowedValueDescription(dpLimit20.AllowedValueIndex(LimitQueueNow(res, 0, m_Port)))
                                    End If
                                Case 2
                                    If dpLimit30 Is Nothing OrElse LimitQueueNow(res, 0, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit30.AllowedValueDescription(dpLimit30.AllowedValueIndex(LimitQueueNow(res, 0, m_Port)))
                                    End If
                            End Select
                            If Not b.Enabled Or IsNotActive Then
                                b.CheckBoxColor = SystemColors.Control
                            ElseIf LimitQueueNow(res, 0, m_Port) <> LimitQueueVal(res, 0, m_Port) Then
                                b.CheckBoxColor = Color.Wheat
                            Else
                                b.CheckBoxColor = SystemColors.Window
                            End If
                            AddHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                        ' Queue 1, same steps with dpLimit11, dpLimit21 and dpLimit31.
                        Case 6
                            b = DirectCast(r, CheckboxClr)
                            RemoveHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                            EnableCheckbox(b, Not IsNotActive, False)
                            b.Checked = LimitQueueNow(res, 1, m_Port) = "Enabled"
                            b.Tag = ""
                            Select Case res
                                Case 0
                                    If dpLimit11 Is Nothing OrElse LimitQueueNow(res, 1, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit11.AllowedValueDescription(dpLimit11.AllowedValueIndex(LimitQueueNow(res, 1, m_Port)))
                                    End If
                                Case 1
                                    If dpLimit21 Is Nothing OrElse LimitQueueNow(res, 1, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit21.AllowedValueDescription(dpLimit21.AllowedValueIndex(LimitQueueNow(res, 1, m_Port)))
                                    End If
                                Case 2
                                    If dpLimit31 Is Nothing OrElse LimitQueueNow(res, 1, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit31.AllowedValueDescription(dpLimit31.AllowedValueIndex(LimitQueueNow(res, 1, m_Port)))
                                    End If
                            End Select
                            If Not b.Enabled Or IsNotActive Then
                                b.CheckBoxColor = SystemColors.Control
                            ElseIf LimitQueueNow(res, 1, m_Port) <> LimitQueueVal(res, 1, m_Port) Then
                                b.CheckBoxColor = Color.Wheat
                            Else
                                b.CheckBoxColor = SystemColors.Window
                            End If
                            AddHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                        ' Queue 2, same steps with dpLimit12, dpLimit22 and dpLimit32.
                        Case 7
                            b = DirectCast(r, CheckboxClr)
                            RemoveHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                            EnableCheckbox(b, Not IsNotActive, False)
                            b.Checked = LimitQueueNow(res, 2, m_Port) = "Enabled"
                            b.Tag = ""
                            Select Case res
                                Case 0
                                    If dpLimit12 Is Nothing OrElse LimitQueueNow(res, 2, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit12.AllowedValueDescription(dpLimit12.AllowedValueIndex(LimitQueueNow(res, 2, m_Port)))
                                    End If
                                Case 1
                                    If dpLimit22 Is Nothing OrElse LimitQueueNow(res, 2, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit22.AllowedValueDescription(dpLimit22.AllowedValueIndex(LimitQueueNow(res, 2, m_Port)))
                                    End If
                                Case 2
                                    If dpLimit32 Is Nothing OrElse LimitQueueNow(res, 2, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit32.AllowedValueDescription(dpLimit32.AllowedValueIndex(LimitQueueNow(res, 2, m_Port)))
                                    End If
                            End Select
                            If Not b.Enabled Or IsNotActive Then
                                b.CheckBoxColor = SystemColors.Control
                            ElseIf LimitQueueNow(res, 2, m_Port) <> LimitQueueVal(res, 2, m_Port) Then
                                b.CheckBoxColor = Color.Wheat
                            Else
                                b.CheckBoxColor = SystemColors.Window
                            End If
                            AddHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                        ' Queue 3, same steps with dpLimit13, dpLimit23 and dpLimit33.
                        Case 8
                            b = DirectCast(r, CheckboxClr)
                            RemoveHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                            EnableCheckbox(b, Not IsNotActive, False)
                            b.Checked = LimitQueueNow(res, 3, m_Port) = "Enabled"
                            b.Tag = ""
                            Select Case res
                                Case 0
                                    If dpLimit13 Is Nothing OrElse LimitQueueNow(res, 3, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit13.AllowedValueDescription(dpLimit13.AllowedValueIndex(LimitQueueNow(res, 3, m_Port)))
                                    End If
                                Case 1
                                    If dpLimit23 Is Nothing OrElse LimitQueueNow(res, 3, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit23.AllowedValueDescription(dpLimit23.AllowedValueIndex(LimitQueueNow(res, 3, m_Port)))
                                    End If
                                Case 2
                                    If dpLimit33 Is Nothing OrElse LimitQueueNow(res, 3, m_Port) Is Nothing Then
                                        b.Tag = ""
                                    Else
                                        b.Tag = dpLimit33.AllowedValueDescription(dpLimit33.AllowedValueIndex(LimitQueueNow(res, 3, m_Port)))
                                    End If
                            End Select
                            If Not b.Enabled Or IsNotActive Then
                                b.CheckBoxColor = SystemColors.Control
                            ElseIf LimitQueueNow(res, 3, m_Port) <> LimitQueueVal(res, 3, m_Port) Then
                                b.CheckBoxColor = Color.Wheat
                            Else
                                b.CheckBoxColor = SystemColors.Window
                            End If
                            AddHandler b.CheckedChanged, AddressOf Me.LimitQueue_CheckedChanged
                        Case 9
                            ' CType throws for a control of another type in column 9, and the
                            ' error goes to PassError.
                            Dim CW As ComboBox = CType(r, ComboBox)
                            ' Detaching SelectedValueChanged keeps the Text assignment below from
                            ' running InRateLimit_SelectedValueChanged.
                            RemoveHandler CW.SelectedValueChanged, AddressOf Me.InRateLimit_SelectedValueChanged
                            CW.Enabled = Not IsNotActive
                            CW.Text = InRateLimitNow(res, m_Port)
                            ' An empty or missing text leaves Tag empty instead of looking up a
                            ' description.
                            If dpInRateLimit1 Is Nothing OrElse CW.Text Is Nothing OrElse CW.Text = "" Then
                                CW.Tag = ""
                            Else
                                Select Case res
                                    Case 0
                                        CW.Tag = dpInRateLimit1.AllowedValueDescription(dpInRateLimit1.AllowedValueIndex(CW.Text))
                                    Case 1
                                        CW.Tag = dpInRateLimit2.AllowedValueDescription(dpInRateLimit2.AllowedValueIndex(CW.Text))
                                    Case 2
                                        CW.Tag = dpInRateLimit3.AllowedValueDescription(dpInRateLimit3.AllowedValueIndex(CW.Text))
                                    Case Else
                                        CW.Tag = ""
                                End Select
                            End If
                            ' Unlike the checkboxes, the combo box is not given the control colour
                            ' when the panel is inactive; only the changed or unchanged colour is
                            ' applied.
                            If InRateLimitNow(res, m_Port) <> InRateLimitVal(res, m_Port) Then
                                CW.BackColor = Color.Wheat
                            Else
                                CW.BackColor = SystemColors.Window
                            End If
                            AddHandler CW.SelectedValueChanged, AddressOf Me.InRateLimit_SelectedValueChanged
                    End Select
                End If
            Next
            ' These calls run after the loop. EnableFrameTypes recomputes the enabled state and
            ' colour of every frame-type and queue checkbox, replacing what the loop set for them.
            ChangeBucketLabels(EtherTypeOverrideVal)
            EnableFrameTypes()
        Catch ex As Exception
            ' Any exception, such as a failed cast, is passed on through PassError with the method
            ' name instead of being thrown to the caller.
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub
    '----------------This method en/dis-ables checkboxes depending frame type 
    Private Sub EnableFrameTypes()
        ' For each of the 12 queue checkboxes (3 rows by 4 queues), and then each of the 9
        ' frame-type checkboxes (3 rows by 3 types), a box stays enabled only if the clash check
        ' passes for every value on the other axis. Its colour shows whether its own value was
        ' edited.
        Dim checked As Boolean
        Dim changed As Boolean
        Dim ck As CheckboxClr
        Dim rr, ftype, queue As Integer
        '-loop through the checkboxes and determine whether they should be en- or disabled and whether changed
        For rr = 0 To 2
            For queue = 0 To 3
                ck = getqCheckbox(rr, queue)
                ' ftype -1 tells checkChanged to compare the queue value rather than a frame-type
                ' value.
                changed = checkChanged(rr, -1, queue, m_Port)
                ' checked starts True and is ANDed with checkQueue for each frame type, so a
                ' single clash for unicast, multicast or broadcast is enough to disable the queue
                ' box.
                checked = True
                For ftype = 0 To 2
                    checked = checked And checkQueue(rr, ftype, queue, m_Port)
                Next
                ' EnableCheckbox changes only Enabled and colour, not Checked, so no
                ' CheckedChanged handler runs here.
                EnableCheckbox(ck, checked, changed)
            Next
        Next
        ' Second pass, for the frame-type boxes. Each is tested against all four queues with
        ' checkFrameType, and queue -1 makes checkChanged compare the frame-type value.
        For rr = 0 To 2
            For ftype = 0 To 2
                ck = getfCheckbox(rr, ftype)
                changed = checkChanged(rr, ftype, -1, m_Port)
                checked = True
                For queue = 0 To 3
                    checked = checked And checkFrameType(rr, ftype, queue, m_Port)
                Next
                EnableCheckbox(ck, checked, changed)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Enables the box only when State holds and the panel is active. An enabled box is wheat when
    ''' changed and window-coloured otherwise; a disabled box gets the control colour whatever
    ''' changed says.
    ''' </summary>
    Private Sub EnableCheckbox(ByVal myckbox As CheckboxClr, ByVal State As Boolean, ByVal changed As Boolean)
        Dim temp As Boolean
        temp = State And Not IsNotActive
        myckbox.Enabled = temp
        If temp Then
            If changed Then myckbox.CheckBoxColor = Color.Wheat Else myckbox.CheckBoxColor = SystemColors.Window
        Else
            myckbox.CheckBoxColor = SystemColors.Control
        End If
    End Sub

    '--------------This function returns the correct queue checkbox-----
    Private Function getqCheckbox(ByVal res As Integer, ByVal queue As Integer) As CheckboxClr
        ' Maps row and queue to the named queue checkbox. Any queue above 2 gives the queue 3
        ' boxes and any row above 1 gives the third-row box, so this lookup never returns Nothing.
        Select Case queue
            Case 0
                Select Case res
                    Case 0
                        Return PQ0_1
                    Case 1
                        Return PQ0_2
                    Case Else
                        Return PQ0_3
                End Select
            Case 1
                Select Case res
                    Case 0
                        Return PQ1_1
                    Case 1
                        Return PQ1_2
                    Case Else
                        Return PQ1_3
                End Select
            Case 2
                Select Case res
                    Case 0
                        Return PQ2_1
                    Case 1
                        Return PQ2_2
                    Case Else
                        Return PQ2_3
                End Select
            Case Else
                Select Case res
                    Case 0
                        Return PQ3_1
                    Case 1
                        Return PQ3_2
                    Case Else
                        Return PQ3_3
                End Select
        End Select
    End Function
    Private Function getfCheckbox(ByVal res As Integer, ByVal ftype As Integer) As CheckboxClr
        ' Maps row and frame type (0 unicast, 1 multicast, 2 broadcast) to its checkbox. Rows
        ' above 1 fall to the third row, while a frame type outside 0 to 2 reaches the final
        ' Return Nothing.
        Select Case res
            Case 0
                Select Case ftype
                    Case 0
                        Return Unicast1
                    Case 1
                        Return Multicast1
                    Case 2
                        Return Broadcast1
                End Select
            Case 1
                Select Case ftype
                    Case 0
                        Return Unicast2
                    Case 1
                        Return Multicast2
                    Case 2
                        Return Broadcast2
                End Select
            Case Else
                Select Case ftype
                    Case 0
                        Return Unicast3
                    Case 1
                        Return Multicast3
                    Case 2
                        Return Broadcast3
                End Select
        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' Decides whether row rr's checkbox for frame type ftype may stay enabled, judged for one
    ''' queue. A type already enabled in the row is always allowed, so the user can clear it.
    ''' Otherwise it is refused when row rr and another row both use this queue and that other row
    ''' already limits the same frame type.
    ''' </summary>
    Private Function checkFrameType(ByVal rr As Integer, ByVal ftype As Integer, ByVal queue As Integer, ByVal port As Integer) As Boolean
        Dim qu As Integer
        Dim res As Integer
        If FrameChecked(rr, ftype, port) Then Return True
        For res = 1 To 2
            ' (rr + res) Mod 3 with res 1 and 2 yields the two other rows; for rr = 2 that is row
            ' 0 and then row 1.
            qu = (rr + res) Mod 3
            ' Example: with queue 1 enabled in rows 0 and 2 and multicast enabled in row 2,
            ' checkFrameType(0, 1, 1, port) returns False, and EnableFrameTypes disables
            ' Multicast1.
            If QueueChecked(rr, queue, port) AndAlso QueueChecked(qu, queue, port) AndAlso FrameChecked(qu, ftype, port) Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' Mirror of checkFrameType for the queue boxes. A queue already enabled in row rr is always
    ''' allowed. Otherwise it is refused when row rr and another row both limit frame type ftype and
    ''' that other row already uses this queue.
    ''' </summary>
    Private Function checkQueue(ByVal rr As Integer, ByVal ftype As Integer, ByVal queue As Integer, ByVal port As Integer) As Boolean
        Dim qu As Integer
        Dim res As Integer
        If LimitQueueNow(rr, queue, port) = "Enabled" Then Return True
        For res = 1 To 2
            qu = (rr + res) Mod 3
            ' The three cases apply the same test. An ftype outside 0 to 2 matches none of them
            ' and leaves the queue allowed.
            Select Case ftype
                Case 0
                    'unicast, queue checked, other queue has unicast: disable
                    If FrameChecked(rr, ftype, port) And FrameChecked(qu, ftype, port) Then
                        If QueueChecked(qu, queue, port) Then Return False
                    End If
                Case 1
                    'multicast, queue checked, other queue has multicast: disable 
                    If FrameChecked(rr, ftype, port) And FrameChecked(qu, ftype, port) Then
                        'It's Multicast on both, so disable if right other queue is the same
                        If QueueChecked(qu, queue, port) Then Return False
                    End If
                Case 2
                    'broadcast, queue checked, other queue has broadcast: disable
                    If FrameChecked(rr, ftype, port) And FrameChecked(qu, ftype, port) Then
                        If QueueChecked(qu, queue, port) Then Return False
                    End If
            End Select
        Next
        Return True
    End Function

    ''' <summary>
    ''' Reads the working value of one frame type in a row. For an ftype outside 0 to 2 no Return
    ''' runs, so the function yields the Boolean default, False.
    ''' </summary>
    Private Function FrameChecked(ByVal rr As Integer, ByVal ftype As Integer, ByVal port As Integer) As Boolean
        Select Case ftype
            Case 0
                Return LimitUniNow(rr, port) = "Enabled"
            Case 1
                Return LimitMultiNow(rr, port) = "Enabled"
            Case 2
                Return LimitBroadNow(rr, port) = "Enabled"
        End Select
    End Function

    ''' <summary>
    ''' True only when the queue's working value is exactly Enabled; a dash or Nothing counts as
    ''' unchecked.
    ''' </summary>
    Private Function QueueChecked(ByVal rr As Integer, ByVal queue As Integer, ByVal port As Integer) As Boolean
        QueueChecked = LimitQueueNow(rr, queue, port) = "Enabled"
    End Function

    ''' <summary>
    ''' ftype -1 selects the queue comparison, which uses the queue argument. For ftype 0 to 2 the
    ''' queue argument is ignored, and any other ftype reports the value as unchanged.
    ''' </summary>
    Private Function checkChanged(ByVal rr As Integer, ByVal ftype As Integer, ByVal queue As Integer, ByVal port As Integer) As Boolean
        Select Case ftype
            Case -1
                Return LimitQueueNow(rr, queue, port) <> LimitQueueVal(rr, queue, port)
            Case 0
                Return LimitUniNow(rr, port) <> LimitUniVal(rr, port)
            Case 1
                Return LimitMultiNow(rr, port) <> LimitMultiVal(rr, port)
            Case 2
                Return LimitBroadNow(rr, port) <> LimitBroadVal(rr, port)
            Case Else
                Return False
        End Select
    End Function

    '----------------------------------------
    'POPUP Personal
    '----------------------------------------
    Private Sub InRateLimit_Dropdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        InRateLimit1.Enter, InRateLimit2.Enter, InRateLimit3.Enter
        ' Runs when one of the three rate combo boxes gains focus, not when its list drops down,
        ' and rebuilds its item list from the datapoint of the matching row.
        Dim i As Integer
        Dim thisValue As String
        Dim thisCombo As ComboBox
        Dim DP As IDatapoint
        Dim EtOver As Boolean

        thisCombo = DirectCast(sender, ComboBox)
        ' On ports above 5, every allowed value is offered; on other ports, only values whose
        ' ValueTag is below 13 are offered.
        EtOver = m_Port > 5

        If sender Is InRateLimit1 Then
            DP = dpInRateLimit1
        ElseIf sender Is InRateLimit2 Then
            DP = dpInRateLimit2
        ElseIf sender Is InRateLimit3 Then
            DP = dpInRateLimit3
        Else : DP = Nothing
        End If

        ' With no matching datapoint, or a datapoint with no allowed values, the existing items
        ' are left untouched.
        If DP IsNot Nothing Then
            Dim allowedValues As Array = DP.AllowedValues
            If allowedValues IsNot Nothing Then
                ' Items are rebuilt on every entry, so the filter always follows the current
                ' m_Port.
                thisCombo.Items.Clear()
                For i = 0 To allowedValues.Length - 1
                    thisValue = allowedValues.GetValue(i).ToString
                    If DP.ValueTag(thisValue) < 13 Or EtOver Then thisCombo.Items.Add(thisValue)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the clicked unicast box back into LimitUniNow for its row, storing Enabled for
    ''' checked and a dash for unchecked.
    ''' </summary>
    Private Sub LimitUni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCB As CheckboxClr
        Dim rr As Integer
        Try
            myCB = DirectCast(sender, CheckboxClr)
            ' The row comes from the tens digit of TabIndex minus one, as in Redraw; TabIndex 11
            ' gives 10, which is row 1.
            rr = (myCB.TabIndex - 1) \ 10 ' res
            If myCB.Checked Then LimitUniNow(rr, m_Port) = "Enabled" Else LimitUniNow(rr, m_Port) = "-"
            ' The colour is set at once by the same changed rule, and Redraw below recomputes it
            ' along with every other box.
            If LimitUniNow(rr, m_Port) <> LimitUniVal(rr, m_Port) Then myCB.CheckBoxColor = Color.Wheat _
            Else myCB.CheckBoxColor = SystemColors.Window
            ' Redraw is needed because this change can enable or disable queue and frame-type
            ' boxes in the other rows. It detaches and reattaches this handler while it refreshes,
            ' so it does not re-enter this handler.
            Redraw()

            ' checkForConfig decides whether the panel now counts as edited; OnValueChange is
            ' raised only in that case.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            ' Errors from the cast, the table writes or Redraw are reported through PassError
            ' instead of being thrown.
            RaiseEvent PassError(ex, Me.Name & ".LimitUni_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as LimitUni_CheckedChanged for multicast, writing LimitMultiNow and comparing with
    ''' LimitMultiVal.
    ''' </summary>
    Private Sub LimitMulti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCB As CheckboxClr
        Dim rr As Integer
        Try
            myCB = DirectCast(sender, CheckboxClr)
            rr = (myCB.TabIndex - 1) \ 10
            If myCB.Checked Then LimitMultiNow(rr, m_Port) = "Enabled" Else LimitMultiNow(rr, m_Port) = "-"
            If LimitMultiNow(rr, m_Port) <> LimitMultiVal(rr, m_Port) Then myCB.CheckBoxColor = Color.Wheat _
            Else myCB.CheckBoxColor = SystemColors.Window
            Redraw()

            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LimitMulti_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for broadcast, writing LimitBroadNow and comparing with LimitBroadVal.
    ''' </summary>
    Private Sub LimitBroad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCB As CheckboxClr
        Dim rr As Integer
        Try
            myCB = DirectCast(sender, CheckboxClr)
            rr = (myCB.TabIndex - 1) \ 10
            If myCB.Checked Then LimitBroadNow(rr, m_Port) = "Enabled" Else LimitBroadNow(rr, m_Port) = "-"
            If LimitBroadNow(rr, m_Port) <> LimitBroadVal(rr, m_Port) Then myCB.CheckBoxColor = Color.Wheat _
            Else myCB.CheckBoxColor = SystemColors.Window
            Redraw()

            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LimitBroad_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Shared by all twelve queue checkboxes. It recovers both row and queue from TabIndex before
    ''' writing LimitQueueNow.
    ''' </summary>
    Private Sub LimitQueue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCB As CheckboxClr
        Dim qe As Integer
        Dim rr As Integer
        Try
            myCB = DirectCast(sender, CheckboxClr)
            rr = (myCB.TabIndex - 1) \ 10
            ' The queue number is the units digit minus 5, because the queue boxes sit in columns
            ' 5 to 8. For example, TabIndex 18 gives 17, which is row 1, queue 2.
            qe = ((myCB.TabIndex - 1) Mod 10) - 5
            If myCB.Checked Then LimitQueueNow(rr, qe, m_Port) = "Enabled" Else LimitQueueNow(rr, qe, m_Port) = "-"
            If LimitQueueNow(rr, qe, m_Port) <> LimitQueueVal(rr, qe, m_Port) Then myCB.CheckBoxColor = Color.Wheat _
            Else myCB.CheckBoxColor = SystemColors.Window
            ' Redraw reapplies the clash rules, because enabling a queue here can disable the same
            ' queue or frame type in the other two rows.
            Redraw()

            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LimitQueue_CheckedChanged")
        End Try
    End Sub

End Class
