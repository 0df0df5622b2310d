Imports System.Windows.Forms
Imports System.ComponentModel.Design
Imports System.CLSCompliantAttribute
Imports VALREVEX.Service.Data
Imports Defs.UnitBase
Imports VALREVEX.Service.Extensions

Partial Public Class VIDEO_I

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Service.Data.IUnit)
            ' The tabs stay hidden while the base loads the unit. Finally runs even after Exit
            ' Property, so assigning Nothing leaves them hidden.
            Try
                'NOTE: This section may be copied to the ConfigureUnit() method in many units
                Me.MainTabControl.Visible = False
                Me.lblUnitName.Text = "Unit loading..."  'Just to show that something is loading

                MyBase.Unit = value 'Load the properties of MyBase.unit
                If (value Is Nothing) Then Exit Property

                ' Display option 1 removes the Audio, SB and MB pages. Option 2 and all other
                ' values keep every tab.
                Select Case value.DisplayOption()
                    Case 1
                        DisableTabsFor01()
                    Case 2
                End Select

                ' Runs after loading so the shown frame rate combo matches the loaded signal
                ' format. SignalFormatChanged does nothing while Unit is Nothing.
                Call UpdateFrameRateCombos()  'Updates the FrameRateForce combos to display as NTSC or PAL depending on what signal format is selected
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                'Output screen always containing a Unit should be visible when Unit is not Nothing
                Me.MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Called just before configuration.
    ''' It's used to indicate that the Rack, Shelf or Slot
    ''' configuration has been changed by the user.
    ''' </summary>
    ''' <param name="Cancel">This parameter controls the canceled state.</param>
    ''' <param name="UpdatePhysLocation">This parameter is used to indicate the changes.</param>
    ''' <remarks>If this physical configuration has not been edited, the above parameters will remain unchanged.</remarks>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim Message As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                Message = Message & "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                Message = Message & "You will not be able to Undo last changes. Proceed?"
                ' OK requests the physical location update and leaves Cancel as it was. Cancel
                ' both cancels and clears the update.
                If MsgBox(Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch
            ' Any exception lets configuration go ahead without a physical location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try

    End Sub

    ''' <summary>
    ''' Must run only once. A second call attaches XTime_TextChanged to each combo again. All four
    ''' buttons in a group share the same array instance, with 16 entries per group.
    ''' </summary>
    Private Sub AddTagsToUpdatePeriod()
        'This sub adds Tag value to each of the XTimeSB group radio buttons.
        'RadioGroup 1 X5 seconds
        Dim Group1 As String() = {"4 ms", "14 ms", "26 ms", "54 ms", "106 ms", "214 ms", "426 ms", "2 sec", "900 ms", "3 sec", "6 sec", "12 sec", "24 sec", "48 sec", "1.6 min", "6.4 min"} 'Tag values set to correspond to Strings
        'RadioGroup 2 X15 seconds
        Dim Group2 As String() = {"136 ms", "476 ms", "884 ms", "2 sec", "4 sec", "7 sec", "14 sec", "58 sec", "31 sec", "1.7 min", "3.3 min", "6.8 min", "13.5 min", "27.2 min", "54.4 min", "3.6 hours"}
        'RadioGroup 3 X1 minute
        Dim Group3 As String() = {"4 sec", "15 sec", "29 sec", "59 sec", "1.9 min", "3.9 min", "7.8 min", "31.2 min", "16.5 min", "57.7 min", "1.7 hours", "3.7 hours", "7.2 hours", "14.7 hours", "1.2 day", "4.8 days"}
        'RadioGroup 4 X15 minutes
        Dim Group4 As String() = {"2.3 min", "8 min", "14.9 min", "31 min", "1 hour", "2 hours", "4.1 hours", "16.3 hours", "8.6 hours", "1.2 days", "2.3 days", "4.8 days", "1.3 weeks", "2.7 weeks", "5.4 weeks", "21.9 weeks"}

        Me.rb1SB1.Tag = Group1   'Set tags for radiobuttons in group one the values from group one.
        Me.rb1SB2.Tag = Group1
        Me.rb1SB3.Tag = Group1
        Me.rb1SB4.Tag = Group1

        Me.rb2SB1.Tag = Group2
        Me.rb2SB2.Tag = Group2
        Me.rb2SB3.Tag = Group2
        Me.rb2SB4.Tag = Group2

        Me.rb3SB1.Tag = Group3
        Me.rb3SB2.Tag = Group3
        Me.rb3SB3.Tag = Group3
        Me.rb3SB4.Tag = Group3

        Me.rb4SB1.Tag = Group4
        Me.rb4SB2.Tag = Group4
        Me.rb4SB3.Tag = Group4
        Me.rb4SB4.Tag = Group4

        'Handles the changing of the text value of the XTimeSBx comboboxes so that the radiobuttons can follow.
        AddHandler Me.XTimeSB1.TextChanged, AddressOf XTime_TextChanged
        AddHandler Me.XTimeSB2.TextChanged, AddressOf XTime_TextChanged
        AddHandler Me.XTimeSB3.TextChanged, AddressOf XTime_TextChanged
        AddHandler Me.XTimeSB4.TextChanged, AddressOf XTime_TextChanged
    End Sub

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Index As Integer = MainTabControl.SelectedIndex
            ' With no pages SelectedIndex is -1, and indexing throws into the Catch below.
            Dim CurrentTab As TabPage = MainTabControl.TabPages(Index)
            ' The page is hidden while SelectedCollectionIndex is applied and shown again
            ' afterwards.
            CurrentTab.Visible = False
            Me.Cursor = Cursors.WaitCursor    'Change the cursor to Wait
            Me.SelectedCollectionIndex = Index
            Me.Cursor = Cursors.Default       'Change the cursor back to Default
            CurrentTab.Visible = True
            Me.lblHelp.Text = ""
        Catch ex As Exception
            TransferError(ex, Me.Name & "MainTabControl_SelectedIndexChanged")
        End Try
    End Sub

    Private Sub DisableTabsFor01()
        Try
            Dim TabCount As Integer = 0
            'Syntax is "0, 1, 2, 3, 4, 5" begining with tabs that could be disabled/hidden (...depending on UnitMods)
            '...First TabPage starts at index 0

            'Stops the SelectedIndexChanged Sub from firing every time below is executed
            RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

            'disables the tabs that should be disabled
            'Audio, SB, MB
            tpAudio.Enabled = False
            tpSB.Enabled = False
            tpMB.Enabled = False

            'removes the marked tabs from the MainTabControl
            MainTabControl.TabPages.Remove(tpAudio)
            MainTabControl.TabPages.Remove(tpSB)
            MainTabControl.TabPages.Remove(tpMB)

            'Reselects the first tab
            MainTabControl.SelectedIndex = 0

            'ReEnables the tabpage changed event routine
            AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        Catch
            'Does nothing
        End Try
    End Sub

    Private Sub SignalFormatChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Ntsc.CheckedChanged, Pal.CheckedChanged
        Try
            If (Unit Is Nothing) Then Exit Sub
            Call UpdateFrameRateCombos()   'Changes the combos from NTSC and PAL display options
        Catch
            'Does nothing
        End Try
    End Sub

    Private Sub UpdateFrameRateCombos()
        Try
            FrameRateForceNTSC.Visible = Ntsc.Checked
            FrameRateForcePAL.Visible = Pal.Checked
        Catch
            'Does nothing
        End Try
    End Sub

    Private Sub MotionMessagesEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MotionMessagesEnabled.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            lblMotionMessageCount.Visible = MotionMessagesEnabled.Checked
            MotionMessageCount.Visible = MotionMessagesEnabled.Checked
            MotionMessageDestType.Visible = MotionMessagesEnabled.Checked
        Catch
        End Try
    End Sub

    Private Sub DestinationCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbVNA.CheckedChanged, rbBroadcast.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            MotionMessageVnaNum.valrevexDisableText = Not rbVNA.Checked
            MotionMessageVportVNA.valrevexDisableText = Not rbVNA.Checked

            MotionMessageVnaBrdc.valrevexDisableText = Not rbBroadcast.Checked
            ' A nonzero broadcast VNA number also disables the broadcast port.
            ' MotionMessageVnaBrdc_ValueChanged keeps the same rule.
            MotionMessageVportBrdc.valrevexDisableText = Not rbBroadcast.Checked OrElse MotionMessageVnaBrdc.Value > 0
        Catch
        End Try
    End Sub

    Private Sub VideoWantedEnabled_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles VideoWantedEnabled.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim disabled As Boolean = VideoWantedEnabled.Text <> "On"
            BitRateWanted.valrevexDisableText = disabled
            FrameRateWanted.valrevexDisableText = disabled
            InterlacedWanted.valrevexDisableText = disabled
        Catch
            'Does nothing
        End Try
    End Sub

    Private Sub VideoForceEnabled_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles VideoForceEnabled.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' Force modes compare the value tag, where 1 means forced. The Wanted and Now modes
            ' compare the text "On" instead.
            Dim disabled As Boolean = VideoForceEnabled.ValueTag(VideoForceEnabled.Text) <> 1
            BitRateForce.valrevexDisableText = disabled
            FrameRateForceNTSC.valrevexDisableText = disabled
            FrameRateForcePAL.valrevexDisableText = disabled
            InterlacedForce.valrevexDisableText = disabled
        Catch
            'Does nothing
        End Try
    End Sub

    ''' <summary>
    ''' Visible is also False while any parent is hidden, so hiding the tab disables this combo too.
    ''' It is re-enabled from VideoForceEnabled when it shows again.
    ''' </summary>
    Private Sub FrameRateForce_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles FrameRateForceNTSC.VisibleChanged, FrameRateForcePAL.VisibleChanged
        'This handles the change from one FrameRateForce to another when changing display format.
        Try
            If Unit Is Nothing Then Exit Sub
            'Creates a temp combo from the current sender
            Dim tempComboBox As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            'If the current sender combo is not visible...
            If tempComboBox.Visible = False Then
                'disable current tempComboBox
                tempComboBox.valrevexDisableText = True
                Exit Sub    'Do not continue
            End If
            ' Follows the same rule as VideoForceEnabled_SelectedIndexChanged.
            tempComboBox.valrevexDisableText = VideoForceEnabled.ValueTag(VideoForceEnabled.Text) <> 1
        Catch
            'Does nothing
        End Try
    End Sub

    Private Sub VideoNowEnabled_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles VideoNowEnabled.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim disabled As Boolean = VideoNowEnabled.Text <> "On"
            BitRateNow.valrevexDisableText = disabled
            FrameRateNow.valrevexDisableText = disabled
            InterlacedNow.valrevexDisableText = disabled
        Catch
            'Does nothing
        End Try
    End Sub

    ''' <summary>
    ''' Set the backcolor tot red if the motion now is gretaer than or equal to the motion theshold
    '''  in other words motion alarm is triggered
    ''' </summary>
    Private Sub MotionNow_ValueChanged(sender As Object, e As System.EventArgs) _
        Handles MotionNow.TextChanged
        Try
            If MyBase.Unit Is Nothing Then Exit Sub

            ' The color changes only when the alarm is enabled and the alarm message shows red.
            ' Otherwise MotionNow keeps its current back color.
            If MotionAlarmEnabled.Checked Then
                If MotionAlarmMessage.BackColor.Equals(Color.Red) Then
                    Try
                        ' Both values are compared as integers. Empty or non-numeric text throws
                        ' and resets the color to Control.
                        If CInt(MotionNow.Text) >= CInt(MotionThreshold.Text) Then
                            MotionNow.BackColor = System.Drawing.Color.Red
                        Else
                            MotionNow.BackColor = SystemColors.Control
                        End If
                    Catch
                        MotionNow.BackColor = SystemColors.Control
                    End Try
                End If
            End If
        Catch
            'Does nothing
        End Try
    End Sub


    Private Sub MotionMessageVnaBrdc_ValueChanged(sender As System.Object, e As System.EventArgs) _
        Handles MotionMessageVnaBrdc.ValueChanged
        Try
            If Unit Is Nothing Then Exit Sub

            ' While the broadcast number is itself disabled, the port keeps the state
            ' DestinationCheckedChanged gave it.
            If Not MotionMessageVnaBrdc.valrevexDisableText Then
                MotionMessageVportBrdc.valrevexDisableText = (MotionMessageVnaBrdc.Value > 0)
            End If

        Catch
            'Does nothing
        End Try
    End Sub

    Private Sub LinePosition1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CC1Line.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            Dim value As Short = CC1Line.ValueTag(CC1Line.Text)
            ' Line position tags 1 and 4 disable both the caption text and its indent.
            CC1.valrevexDisableText = (value = 1) Or (value = 4)
            CC1Left.valrevexDisableText = (value = 1) Or (value = 4)

        Catch
            'do nothing
        End Try
    End Sub

    Private Sub LinePosition2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CC2Line.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            Dim value As Short = CC2Line.ValueTag(CC2Line.Text)
            CC2.valrevexDisableText = (value = 1) Or (value = 4)
            CC2Left.valrevexDisableText = (value = 1) Or (value = 4)

        Catch
            'do nothing
        End Try
    End Sub

    Private Sub CC1Left_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CC1Left.SelectedIndexChanged
        Try
            If Unit Is Nothing Then Exit Sub

            UpdateUnitIDLineLength(CC1, CC1Left.Text)

        Catch
            'do nothing
        End Try
    End Sub

    Private Sub CC2Left_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CC2Left.SelectedIndexChanged
        Try
            If Unit Is Nothing Then Exit Sub

            UpdateUnitIDLineLength(CC2, CC2Left.Text)

        Catch
            'do nothing.
        End Try
    End Sub

    Private Sub UpdateUnitIDLineLength(ByVal myLine As valrevexTextBox, ByVal myIndent As String)
        'First the User selects the length of indented text by using the CCID1 control drop down.
        'Then the maxlength of the CCID line then size is given 32 - the number of entered indents.
        'If the CCID line then size is greater than the maxlength property of the CCID line the extra data or extra text is removed.

        'Sets the MaxLength property of the CCID line OR LINE1 text box handed to it.
        Try
            If Unit Is Nothing Then Exit Sub
            'Checks for null or negative numbers. 
            If myIndent <> "" And myIndent <> "-" And IsNumeric(myIndent) Then
                ' The caption line holds 32 characters minus the indent. For example, an indent of
                ' "5" allows 27. An indent above 32 gives a negative MaxLength, which TextBox
                ' rejects, so the Catch falls back to 32.
                myLine.MaxLength = 32 - CInt(myIndent)
            Else        'all other cases
                ' An empty, "-" or non-numeric indent allows the full 32 characters.
                myLine.MaxLength = 32
            End If
        Catch
            myLine.MaxLength = 32
        End Try
    End Sub

    ''' <summary>
    ''' Clamps the forced bit rate into the range allowed for the given frame rate and interlace
    ''' tags, and returns a SelectedIndex for BitRateForce, not a tag. If Unit is Nothing it exits
    ''' and returns the Integer default 0.
    ''' </summary>
    Private Function AdjustBitRate(ByVal tagBitRate As Integer, ByVal tagFrameRate As Integer, ByVal tagInterlaced As Integer) As Integer
        'Takes in three tag values BitRateForce, FrameRateForce, and Interlaced in that
        'order. It returns the new bit rate to be used as a tag value.
        'This function was created instead of using Select...Case statements to update comboboxes in successive routines.
        'This avoids recursive updating of comboboxes, in other words once the user accepts the new values for each
        'of Interlaced, FrameRateForce, and BitRateForce the correct ValrevexSetCmd command is sent only once.

        If Unit Is Nothing Then Exit Function

        'Both casses will be 0 (first item in the interlaced or frame rate wanted/force/now combobox) or any other number.
        'in other words zero for case of Not interlaced and First item in frame rate was seleced or 
        'in the case of interlaced
        Dim tmpBitRateVal As Integer = 0            'valtag at tag will become SelectedIndex - 1.
        ' Interlaced tag 1 is the non-interlaced table and 2 the interlaced one. Any other
        ' interlace tag, or a frame rate tag outside 0 to 7, leaves tmpBitRateVal at 0, which
        ' gives index 15.
        Select Case tagInterlaced
            Case 1
                'Not Interlaced
                Select Case tagFrameRate
                    Case 0
                        ' Each case caps the bit rate tag at the first number and raises it to at
                        ' least the second. For example, with frame tag 3, a bit rate tag of 8
                        ' becomes Min(8,5)=5, then Max(5,2)=5.
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 1), 0)
                    Case 1
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 2), 0)
                    Case 2
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 3), 1)
                    Case 3
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 5), 2)
                    Case 4
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 7), 3)
                    Case 5
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 10), 4)
                    Case 6
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 12), 5)
                    Case 7
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 15), 6)
                End Select
            Case 2
                'Interlaced
                Select Case tagFrameRate
                    Case 0
                        ' Interlaced at the first frame rate ignores the incoming bit rate and
                        ' always yields 1, so the result is index 14.
                        tmpBitRateVal = 1
                    Case 1
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 2), 0)        '-> 0
                    Case 2
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 3), 0)           '-> 0 
                    Case 3
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 4), 1)        '-> 1 
                    Case 4
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 6), 2)            '-> 2 
                    Case 5
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 7), 3)         '-> 3 
                    Case 6
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 9), 4)         '-> 4 
                    Case 7
                        tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 12), 5)         '-> 5 
                End Select
        End Select

        ' The result is 15 minus the clamped value. For example, a clamped 5 returns 10, and a
        ' clamped 0 returns 15. Every value reached here lies in 0 to 15, so one of these cases
        ' always returns.
        Select Case tmpBitRateVal
            Case 0
                Return 15

            Case 1
                Return 14

            Case 2
                Return 13

            Case 3
                Return 12

            Case 4
                Return 11

            Case 5
                Return 10

            Case 6
                Return 9

            Case 7
                Return 8

            Case 8
                Return 7

            Case 9
                Return 6

            Case 10
                Return 5

            Case 11
                Return 4

            Case 12
                Return 3

            Case 13
                Return 2

            Case 14
                Return 1

            Case 15
                Return 0

        End Select
    End Function

    ''' <summary>
    ''' Same scheme as AdjustBitRate with the roles swapped. It clamps the frame rate tag by the bit
    ''' rate tag and returns a SelectedIndex for the visible frame rate combo. If Unit is Nothing it
    ''' returns 0.
    ''' </summary>
    Private Function AdjustFrameRate(ByVal tagBitRate As Integer, ByVal tagFrameRate As Integer, ByVal tagInterlaced As Integer) As Integer
        'Takes in three tag values BitRateForce, FrameRateForce, and Interlaced in that
        'order. It returns the new frame rate to be used as a tag value.
        'This function was created instead of using Select...Case statements to update comboboxes in successive routines.
        'This avoids recursive updating of comboboxes, in other words once the user accepts the new values for each
        'of Interlaced, FrameRateForce, and BitRateForce the correct ValrevexSetCmd command is sent only once.

        If Unit Is Nothing Then Exit Function

        Dim tmpFrameRateVal As Integer = 0  'Valtag at tag will become SelectedIndex - 1

        Select Case tagInterlaced
            Case 1
                Select Case tagBitRate
                    Case 0 ' 25
                        ' The first number caps the frame rate tag and the second is its floor.
                        ' For example, non-interlaced with bit rate tag 4 and frame tag 1 gives
                        ' Max(Min(1,5),3)=3.
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 1), 0)    '-> 0
                    Case 1 ' 24
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 2), 0)    '-> 0
                    Case 2 ' 23
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 3), 1)    '-> 1
                    Case 3 ' 22
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 4), 2)    '-> 2
                    Case 4 ' 21
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 5), 3)    '-> 3
                    Case 5 ' 20
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 6), 3)    '-> 3
                    Case 6, 7
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 4)    '-> 4
                    Case 8, 9, 10
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 5)    '-> 5
                    Case 11, 12
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 6)    '-> 6
                    Case 13, 14, 15
                        tmpFrameRateVal = 7
                End Select
            Case 2
                Select Case tagBitRate
                    Case 0  ' 23
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 2), 1)            '-> 1
                    Case 1 ' 22
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 3), 0)            '-> 0
                    Case 2 ' 21
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 4), 1)            '-> 1
                    Case 3 ' 20
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 5), 2)            '-> 2
                    Case 4 ' 19
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 6), 3)            '-> 3
                    Case 5, 6 ' bitrate 18, 17
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 4)            '-> 4
                    Case 7 ' bitrate 16
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 5)            '-> 5
                    Case 8, 9 ' bitrate 15, 14
                        tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 6)            '-> 6
                    Case 10, 11, 12, 13, 14, 15
                        tmpFrameRateVal = 7
                End Select
        End Select
        ' The result is 7 minus the clamped value. In the example above, 3 returns 4. An interlace
        ' tag other than 1 or 2 leaves 0 and returns 7.
        Select Case tmpFrameRateVal
            Case 0
                Return 7
            Case 1
                Return 6
            Case 2
                Return 5
            Case 3
                Return 4
            Case 4
                Return 3
            Case 5
                Return 2
            Case 6
                Return 1
            Case 7
                Return 0
        End Select
    End Function

    Private Sub BitRateForce_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles BitRateForce.OnCbValueChanged
        'This code is similar to the Video_I version with the new combo box input 
        'and the output that of the VIDEO_U version
        'this function was created instead of using Select...Case statements to update comboboxes in successive routines.
        'This avoids recursive updating of comboboxes, in other words once the user accepts the new values for each
        'of Interlaced, FrameRateForce, and BitRateForce the correct ValrevexSetCmd command is sent only once.
        'This version assumes the Video-U version and its 8575 PAL frame rates do not need to be taken into account

        Try
            If Unit Is Nothing Then Exit Sub

            ' Any empty combo means the values are not loaded yet, so nothing is adjusted. A frame
            ' rate combo only counts when it is the visible one.
            If BitRateForce.Text = "" Then Exit Sub
            If InterlacedForce.Text = "" Then Exit Sub
            If FrameRateForceNTSC.Visible And FrameRateForceNTSC.Text = "" Then Exit Sub
            If FrameRateForcePAL.Visible And FrameRateForcePAL.Text = "" Then Exit Sub

            'use valuetag since class valrevexComboBox inherits class 'SelectItemList.  See MODULE: SelectItem.vb \valrevexComponentsUI\SelectItem.vb
            Dim BitRateTag As Integer = BitRateForce.ValueTag(BitRateForce.Text)    'This inherits from SELECTITEM class in SelectItem.vb
            Dim InterlacedTag As Integer = InterlacedForce.ValueTag(InterlacedForce.Text) 'This inherits from SELECTITEM class in SelectItem.vb
            Dim FrameRateTag As Integer = 0
            Dim NewFrameRateSelection As Integer = 0

            ' Visible reads False for both combos while the control or the tab is hidden, as
            ' during Unit loading, so no frame rate is adjusted then. NTSC takes precedence if
            ' both show.
            If FrameRateForceNTSC.Visible Then
                'NTSC version
                FrameRateTag = FrameRateForceNTSC.ValueTag(FrameRateForceNTSC.Text)
                NewFrameRateSelection = AdjustFrameRate(BitRateTag, FrameRateTag, InterlacedTag)
                ' The selection is assigned only when it differs. This way a bit rate change that
                ' already fits the frame rate leaves the frame rate combo alone and does not start
                ' the frame rate handler.
                If FrameRateForceNTSC.SelectedIndex <> NewFrameRateSelection Then
                    FrameRateForceNTSC.SelectedIndex = NewFrameRateSelection
                End If
            ElseIf FrameRateForcePAL.Visible Then
                'PAL version
                FrameRateTag = FrameRateForcePAL.ValueTag(FrameRateForcePAL.Text)
                NewFrameRateSelection = AdjustFrameRate(BitRateTag, FrameRateTag, InterlacedTag)
                If FrameRateForcePAL.SelectedIndex <> NewFrameRateSelection Then FrameRateForcePAL.SelectedIndex = NewFrameRateSelection
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".BitRateForce_OnCbValueChanged")
        End Try
    End Sub

    Private Sub FrameRateForceNTSC_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles FrameRateForceNTSC.OnCbValueChanged, FrameRateForcePAL.OnCbValueChanged
        'Handles the NTSC and PAL versions of the frame rate combos
        'This code is similar to the Video_I version with the new combo box input and the output that of the VIDEO_U version

        Try
            If Unit Is Nothing Then Exit Sub

            If BitRateForce.Text = "" Then Exit Sub
            If InterlacedForce.Text = "" Then Exit Sub
            ' This handler serves both NTSC and PAL combos through cb. The hidden one is ignored
            ' so that only the shown signal format drives the bit rate.
            If Not cb.Visible OrElse cb.Text = "" Then Exit Sub

            Dim BitRate, Frame, lace, tmpBitRateVal As Integer

            BitRate = BitRateForce.ValueTag(BitRateForce.Text)                  'This inherits from SELECTITEM class in SelectItem.vb
            lace = InterlacedForce.ValueTag(InterlacedForce.Text)               'This inherits from SELECTITEM class in SelectItem.vb
            Frame = cb.ValueTag(cb.Text)                                        'This inherits from SELECTITEM class in SelectItem.vb

            'Just looks at the last tag value sent for tmpBitRateVal
            tmpBitRateVal = AdjustBitRate(BitRate, Frame, lace)

            'The second line tests for when the change comes from Bit Rate to Frame Rate
            If BitRateForce.SelectedIndex <> tmpBitRateVal Then BitRateForce.SelectedIndex = tmpBitRateVal

        Catch ex As Exception
            TransferError(ex, Me.Name & ".FrameRateForceNTSC_OnCbValueChanged")
        End Try
    End Sub

    Private Sub InterlacedForce_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles InterlacedForce.OnCbValueChanged
        'this version assumes the Video-U version and its 8575 PAL frame rates do not need to be taken into account

        Try
            If Unit Is Nothing Then Exit Sub

            ' An interlace change goes through the bit rate path, so it is the frame rate that
            ' gets moved to fit the new interlace setting.
            BitRateForce_OnCbValueChanged(BitRateForce)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".InterlacedForce_OnCbValueChanged")
        End Try
    End Sub

    Private Sub AudioForce_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AudioForce.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' Tag 1 enables the forced audio settings. Any other tag disables all four.
            Dim disabled As Boolean = AudioForce.ValueTag(AudioForce.Text) <> 1
            FrequencyResponseForce.valrevexDisableText = disabled
            QuantizationForce.valrevexDisableText = disabled
            StereoForce.valrevexDisableText = disabled
            GainForce.valrevexDisableText = disabled
        Catch
            'do nothing
        End Try
    End Sub

    Private Sub AddressModeChangedMB(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AddressModeMB1.TextChanged, AddressModeMB2.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            Dim NewMode As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            Dim Tag As Integer = NewMode.ValueTag(NewMode.Text)
            ' Dispatches on the control's Name string. A renamed combo or any other sender is
            ' ignored.
            Select Case NewMode.Name
                Case "AddressModeMB1"
                    SelectAddrModeGrpBoxToShow(Tag, Me.AssignedModeTypeMB1, Me.grbEchoMB1, Me.grbDynamicMB1)
                Case "AddressModeMB2"
                    SelectAddrModeGrpBoxToShow(Tag, Me.AssignedModeTypeMB2, Me.grbEchoMB2, Me.grbDynamicMB2)
            End Select

        Catch
            'Does nothing
        End Try

    End Sub

End Class
