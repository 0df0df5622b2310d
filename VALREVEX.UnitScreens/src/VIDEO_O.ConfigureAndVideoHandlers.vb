' Runs the configuration screen of a video unit. Assigning Unit hides the tab control, removes
' unused tabs for display option 1 and shows the NTSC or PAL pair of frame-rate combos. Later
' handlers keep the dependent combos consistent. The Boot and Wanted groups each couple a
' bit-rate, a frame-rate and an interlaced combo: changing bit rate or interlaced clamps the
' visible frame-rate combo through AdjustFrameRate, and changing frame rate clamps bit rate
' through AdjustBitRate. The on/off combos for boot, wanted and remote video grey out their group,
' and the visibility handlers work that state out again when the NTSC/PAL choice swaps combos.
' Most handlers do nothing until Unit is set, and each catches its own exceptions, either passing
' them to TransferError or dropping them.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.DevExtensions
Imports VALREVEX.Service.Extensions
Imports VALREVEX.ValrevexOrCci.Base

Partial Public Class VIDEO_O
  Inherits UnitBaseControl

  <CLSCompliant(False)> _
  Protected Overrides Property Unit() As IUnit
    Get
      ' The getter passes straight through; all the work of this override is in the setter.
      Return MyBase.Unit
    End Get
    Set(ByVal value As IUnit)
      Try
        ' The tab control stays hidden while the unit loads, so its pages are not shown
        ' half-built.
        MainTabControl.Visible = False
        lblUnitName.Text = "Unit loading..."
        MyBase.Unit = value
        ' Exiting here still runs the Finally block, which leaves the tab control hidden because
        ' value is Nothing.
        If value Is Nothing Then Exit Property
        ' Only display option 1 changes the layout; option 2 and any other value keep every tab.
        Select Case value.DisplayOption
          Case 1
            DisableTabsFor01()
          Case 2
        End Select
        ' Runs after the base Unit is set, so the NTSC/PAL radio state it reads belongs to the new
        ' unit.
        UpdateFrameRateCombos()

      Catch ex As Exception
        ' The error is forwarded with a context label instead of being rethrown, so a failed load
        ' still reaches the Finally block.
        TransferError(ex, "Unit set")
      Finally
        ' The tab control is shown again for any non-null unit, even if loading threw part way
        ' through.
        MainTabControl.Visible = value IsNot Nothing

      End Try
    End Set
  End Property

  '-=< Configuration >=---------------------------------------------------------------------

  Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
    Try
      ' Rack edits only count when the unit is not local, while Shelf and Slot edits always count.
      ' The non-short-circuit And evaluates both UnitIsLocal and Rack.IsEdited.
      If (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
        ' Enforce reload - I canot Undo a change in RackShelfSlot
        Dim Msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
        ' The message is built in pieces, and the user's answer decides both ByRef outputs.
        Msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
        Msg &= "You will not be able to Undo last changes. Proceed?"
        If MsgBox(Msg, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
          ' On OK only UpdatePhysLocation is set; Cancel keeps whatever value the caller passed
          ' in.
          UpdatePhysLocation = True
        Else
          ' Declining cancels the whole configuration and clears the physical-location update
          ' request.
          Cancel = True
          UpdatePhysLocation = False
        End If
      End If
    Catch ex As Exception
      ' On any exception both outputs are cleared, so configuration goes on without a
      ' physical-location update.
      Cancel = False
      UpdatePhysLocation = False
    End Try
  End Sub

  ''' <summary>
  ''' Gives each radio button a 16-entry array of display strings, one per XTime step, and hooks the
  ''' XTime text boxes to a shared TextChanged handler.
  ''' </summary>
  Private Sub AddTagsToUpdatePeriod()
    Dim mytagsS(15) As String
    Dim mytagsL(15) As String
    Dim mytagsXL(15) As String
    Dim mytagsXXL(15) As String
    '-=< Fix long XTime tags for SB digit >=--------------------------------------------------
    mytagsS(0) = "4 ms"
    ' Each array index is one step of the XTime value; the four arrays give the same steps at four
    ' scales, from milliseconds up to weeks.
    mytagsS(1) = "14 ms"
    mytagsS(2) = "26 ms"
    mytagsS(3) = "54 ms"
    mytagsS(4) = "106 ms"
    mytagsS(5) = "214 ms"
    mytagsS(6) = "426 ms"
    mytagsS(7) = "2 sec"
    mytagsS(8) = "900 ms"
    mytagsS(9) = "3 sec"
    mytagsS(10) = "6 sec"
    mytagsS(11) = "12 sec"
    mytagsS(12) = "24 sec"
    mytagsS(13) = "48 sec"
    mytagsS(14) = "1.6 min"
    mytagsS(15) = "6.4 min"

    ' The L scale runs from "136 ms" at index 0 to "3.6 hours" at index 15.
    mytagsL(0) = "136 ms"
    mytagsL(1) = "476 ms"
    mytagsL(2) = "884 ms"
    mytagsL(3) = "2 sec"
    mytagsL(4) = "4 sec"
    mytagsL(5) = "7 sec"
    mytagsL(6) = "14 sec"
    mytagsL(7) = "58 sec"
    mytagsL(8) = "31 sec"
    mytagsL(9) = "1.7 min"
    mytagsL(10) = "3.3 min"
    mytagsL(11) = "6.8 min"
    mytagsL(12) = "13.5 min"
    mytagsL(13) = "27.2 min"
    mytagsL(14) = "54.4 min"
    mytagsL(15) = "3.6 hours"

    ' The XL scale runs from seconds at index 0 to "4.8 days" at index 15.
    mytagsXL(0) = "4 sec"
    mytagsXL(1) = "15 sec"
    mytagsXL(2) = "29 sec"
    mytagsXL(3) = "59 sec"
    mytagsXL(4) = "1.9 min"
    mytagsXL(5) = "3.9 min"
    mytagsXL(6) = "7.8 min"
    mytagsXL(7) = "31.2 min"
    mytagsXL(8) = "16.5 min"
    mytagsXL(9) = "57.7 min"
    mytagsXL(10) = "1.7 hours"
    mytagsXL(11) = "3.7 hours"
    mytagsXL(12) = "7.2 hours"
    mytagsXL(13) = "14.7 hours"
    mytagsXL(14) = "1.2 day"
    mytagsXL(15) = "4.8 days"

    ' The XXL scale runs from "2.3 min" at index 0 to "21.9 weeks" at index 15.
    mytagsXXL(0) = "2.3 min"
    mytagsXXL(1) = "8 min"
    mytagsXXL(2) = "14.9 min"
    mytagsXXL(3) = "31 min"
    mytagsXXL(4) = "1 hour"
    mytagsXXL(5) = "2 hours"
    mytagsXXL(6) = "4.1 hours"
    mytagsXXL(7) = "16.3 hours"
    mytagsXXL(8) = "8.6 hours"
    mytagsXXL(9) = "1.2 days"
    mytagsXXL(10) = "2.3 days"
    mytagsXXL(11) = "4.8 days"
    mytagsXXL(12) = "1.3 weeks"
    mytagsXXL(13) = "2.7 weeks"
    mytagsXXL(14) = "5.4 weeks"
    mytagsXXL(15) = "21.9 weeks"

    ' The rb1 buttons of all four SB blocks share one array instance, so changing an entry affects
    ' all four of them.
    rb1SB1.Tag = mytagsS
    rb1SB2.Tag = mytagsS
    rb1SB3.Tag = mytagsS
    rb1SB4.Tag = mytagsS
    ' rb2 picks the L scale, rb3 the XL scale and rb4 the XXL scale, each shared in the same way
    ' across SB1 to SB4.
    rb2SB1.Tag = mytagsL
    rb2SB2.Tag = mytagsL
    rb2SB3.Tag = mytagsL
    rb2SB4.Tag = mytagsL
    rb3SB1.Tag = mytagsXL
    rb3SB2.Tag = mytagsXL
    rb3SB3.Tag = mytagsXL
    rb3SB4.Tag = mytagsXL
    rb4SB1.Tag = mytagsXXL
    rb4SB2.Tag = mytagsXXL
    rb4SB3.Tag = mytagsXXL
    rb4SB4.Tag = mytagsXXL

    ' All four XTime boxes use the same handler, which has to tell them apart from its sender.
    AddHandler XTimeSB1.TextChanged, AddressOf XTime_TextChanged
    AddHandler XTimeSB2.TextChanged, AddressOf XTime_TextChanged
    AddHandler XTimeSB3.TextChanged, AddressOf XTime_TextChanged
    AddHandler XTimeSB4.TextChanged, AddressOf XTime_TextChanged
  End Sub

#Region " Control Handlers "

#Region " TabControl "
  Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs)
    Try
      ' With no tab selected the index is -1, so the TabPages lookup throws and the error goes to
      ' TransferError.
      Dim NewCollectionIndex As Integer = MainTabControl.SelectedIndex
      Dim Page = MainTabControl.TabPages(NewCollectionIndex)
      ' The page is hidden and the wait cursor shown only while SelectedCollectionIndex is
      ' assigned, which is the step that switches to the new collection.
      Page.Visible = False
      Me.Cursor = Cursors.WaitCursor
      SelectedCollectionIndex = NewCollectionIndex
      Me.Cursor = Cursors.Default
      Page.Visible = True
    Catch ex As Exception
      TransferError(ex, Name & ".MainTabControl_SelectedIndexChanged")
    End Try
  End Sub
  ''' <summary>
  ''' Detaches the tab-change handler while removing the audio, SB and MB pages, so forcing
  ''' SelectedIndex back to 0 does not change SelectedCollectionIndex.
  ''' </summary>
  Private Sub DisableTabsFor01()
    '-=< Remove tabs which are NOT used by v01 >=---------------------------------------------
    On Error Resume Next  'Am I'm just enthusiastically removing already removed tabs...
    ' Under On Error Resume Next a failure in any step below is skipped, so the closing AddHandler
    ' still runs and the handler is always attached again.
    RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    tpAudio.Enabled = False
    tpSB.Enabled = False
    tpMB.Enabled = False
    MainTabControl.TabPages.Remove(tpAudio)
    MainTabControl.TabPages.Remove(tpSB)
    MainTabControl.TabPages.Remove(tpMB)
    ' Removing pages can shift the selected index, so the first remaining tab is selected
    ' explicitly.
    MainTabControl.SelectedIndex = 0
    AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
  End Sub


  Private Sub VideoModeChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Ntsc.CheckedChanged, Pal.CheckedChanged
    Try
      ' The radio buttons can change while the form is built, before any unit is assigned; those
      ' changes are ignored.
      If Unit Is Nothing Then Exit Sub
      UpdateFrameRateCombos()
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Exactly one frame-rate pair is shown, matching the checked radio button; if neither is
  ''' checked, all four combos are hidden.
  ''' </summary>
  Private Sub UpdateFrameRateCombos()
    Try
      ' Changing Visible raises the VisibleChanged handlers below, which work out again whether
      ' each combo's text is disabled.
      FrameRateBootNTSC.Visible = Ntsc.Checked
      FrameRateWantedNTSC.Visible = Ntsc.Checked

      FrameRateBootPAL.Visible = Pal.Checked
      FrameRateWantedPAL.Visible = Pal.Checked
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Unlike the Wanted version, this handler has no Unit check and runs even before a unit is
  ''' assigned.
  ''' </summary>
  Private Sub FrameRateBoot_VisibleChanged(ByVal sender As System.Object, ByVal e As EventArgs) _
        Handles FrameRateBootNTSC.VisibleChanged, FrameRateBootPAL.VisibleChanged
    Try
      Dim cb As valrevexComboBox = DirectCast(sender, valrevexComboBox)
      'Is the control visible?
      If Not cb.Visible Then
        ' A hidden combo is always disabled, so only the visible standard can be edited.
        cb.valrevexDisableText = True
      Else
        'Is video enabled to be sent to Venus ON?
        If VideoBootEnabled.Text = "" Then
          cb.valrevexDisableText = True
        Else
          ' A ValueTag of 1 means the boot video is on, and only then is the combo's text enabled.
          cb.valrevexDisableText = Not (VideoBootEnabled.ValueTag(VideoBootEnabled.Text) = 1)
        End If
      End If
    Catch
    End Try
  End Sub
  Private Sub FrameRateWanted_VisibleChanged(ByVal sender As System.Object, ByVal e As EventArgs) _
        Handles FrameRateWantedNTSC.VisibleChanged, FrameRateWantedPAL.VisibleChanged
    Try
      ' Same rule as the boot handler, but for the Wanted group and only once a unit exists.
      If Unit Is Nothing Then Exit Sub
      Dim cb As valrevexComboBox = DirectCast(sender, valrevexComboBox)
      'Is the control visible?
      If Not cb.Visible Then
        cb.valrevexDisableText = True
      Else
        'Is video enabled to be sent to Venus ON?
        If VideoWantedEnabled.Text = "" Then
          cb.valrevexDisableText = True
        Else
          cb.valrevexDisableText = Not (VideoWantedEnabled.ValueTag(VideoWantedEnabled.Text) = 1)
        End If
      End If
    Catch
    End Try
  End Sub
  Private Sub VideoBootEnabled_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles VideoBootEnabled.TextChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' Empty text leaves the group as it is; no combo is enabled or disabled.
      If VideoBootEnabled.Text = "" Then
      Else
        ' Both the NTSC and PAL combos get the flag whether they are visible or not; a hidden one
        ' has it set again by its VisibleChanged handler when it appears.
        Dim Flag As Boolean = Not (VideoBootEnabled.ValueTag(VideoBootEnabled.Text) = 1)
        BitRateBoot.valrevexDisableText = Flag
        FrameRateBootNTSC.valrevexDisableText = Flag
        FrameRateBootPAL.valrevexDisableText = Flag
        InterlacedBoot.valrevexDisableText = Flag
      End If
    Catch
    End Try
  End Sub
  Private Sub VideoWantedEnabled_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles VideoWantedEnabled.TextChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' As with boot, empty text changes nothing, and ValueTag 1 enables the four Wanted combos.
      If VideoWantedEnabled.Text = "" Then
      Else
        Dim Flag As Boolean = Not (VideoWantedEnabled.ValueTag(VideoWantedEnabled.Text) = 1)
        BitRateWanted.valrevexDisableText = Flag
        FrameRateWantedNTSC.valrevexDisableText = Flag
        FrameRateWantedPAL.valrevexDisableText = Flag
        InterlacedWanted.valrevexDisableText = Flag
      End If
    Catch
    End Try
  End Sub
  Private Sub VideoRemoteEnabled_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles VideoRemoteEnabled.TextChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' The remote group compares the literal text "On" instead of a ValueTag, so any other text,
      ' including empty, disables it.
      Dim Flag As Boolean = Not (VideoRemoteEnabled.Text = "On")
      BitRateRemote.valrevexDisableText = Flag
      FrameRateRemote.valrevexDisableText = Flag
      InterlacedRemote.valrevexDisableText = Flag
    Catch
    End Try
  End Sub

  Private Sub CC1Left_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CC1Left.TextChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' The number in CC1Left sets how many leading spaces CC1 gets; see UpdateUnitIDLineLength.
      UpdateUnitIDLineLength(CC1, CC1Left.Text)
    Catch
    End Try
  End Sub

  Private Sub CC2Left_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CC2Left.TextChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' Same as for CC1, applied to the CC2 label.
      UpdateUnitIDLineLength(CC2, CC2Left.Text)
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Re-indents a label by replacing its leading spaces with as many spaces as myIndent gives. For
  ''' example, indent "3" turns "  ABC" into "   ABC".
  ''' </summary>
  Private Sub UpdateUnitIDLineLength(ByVal myLine As valrevexLabel, ByVal myIndent As String)
    Try
      ' Blank text, "-" and non-numeric text leave the label unchanged. The non-short-circuit And
      ' still calls IsNumeric on every input.
      If Not (String.IsNullOrWhiteSpace(myIndent)) And (myIndent <> "-") And (IsNumeric(myIndent)) Then
        ' A decimal such as "2.5" passes IsNumeric, and CInt rounds it with banker's rounding, to
        ' 2.
        Dim myIndentCount As Integer = CInt(myIndent)
        ' An indent outside 0 to 32 falls back to 0, which removes the existing indent.
        If myIndentCount < 0 Or myIndentCount > 32 Then myIndentCount = 0
        Dim myIndentString As String = ""
        For d As Integer = 1 To myIndentCount
          myIndentString &= " "
        Next
        Dim myText As String = myLine.Text.TrimStart(" "c)
        ' A label that is only spaces, or longer than 32 characters without its indent, is left as
        ' it is.
        If myText <> "" AndAlso myText.Length <= 32 Then myLine.Text = myIndentString & myText
      End If
    Catch
    End Try
  End Sub
#End Region

#Region " SB "
  '-=< Support >=---------------------------------------------------------------
  '  Bit Rate | Frame Rate NTSC | Interlaced => Adjusted Bit Rate
  Private Function AdjustBitRate(ByVal tagBitRate As Integer, ByVal tagFrameRate As Integer, ByVal tagInterlaced As Integer) As Integer
    ' Setting the result to Nothing makes 0 the return value if no later Return is reached.
    AdjustBitRate = Nothing   'Fool the compiler about not taking a value set to the Result variable
    ' Stays 0 when tagInterlaced is not 1 or 2, or when tagFrameRate is not 0 to 7, so those
    ' inputs return 15.
    Dim tmpBitRateVal As Integer = 0
    Select Case tagInterlaced         'Mode
      Case 1    'TV  Enabled
        Select Case tagFrameRate
          Case 0   ' 12
            ' Each case clamps the bit-rate tag into a range allowed for that frame rate: Min sets
            ' the upper bound and Max the lower one.
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 1), 0)
          Case 1   ' 15
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 2), 0)
          Case 2   ' 20
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 3), 1)
          Case 3   ' 24
            ' Example: interlaced 1, frame rate 3, bit rate 9 gives Min(9,5)=5 and then
            ' Max(5,2)=5.
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 5), 2)
          Case 4   ' 25
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 7), 3)
          Case 5   ' 29.97
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 10), 4)
          Case 6   ' 30
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 12), 5)
          Case 7   ' 50
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 15), 6)
        End Select
      Case 2
        Select Case tagFrameRate
          Case 0   ' 12
            ' In mode 2 the lowest frame rate allows only value 1, whatever bit rate is requested.
            tmpBitRateVal = 1
          Case 1   ' 15
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 2), 0)
          Case 2   ' 20
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 3), 0)
          Case 3   ' 24
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 4), 1)
          Case 4   ' 25
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 6), 2)
          Case 5   ' 29.97
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 7), 3)
          Case 6   ' 30
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 9), 4)
          Case 7   ' 50
            tmpBitRateVal = Math.Max(Math.Min(tagBitRate, 12), 5)
        End Select
    End Select
    ' Every branch above leaves a value from 0 to 15, and this table returns 15 minus it. So in
    ' the example, 5 becomes combo index 10.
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
      Case Else
        'Should never happen
    End Select
  End Function
  '  Frame Rate NTSC | Bit Rate | Interlaced => Adjusted Frame Rate
  Private Function AdjustFrameRate(ByVal tagBitRate As Integer, ByVal tagFrameRate As Integer, ByVal tagInterlaced As Integer) As Integer
    ' As in AdjustBitRate, this makes 0 the result if no Return is reached.
    AdjustFrameRate = Nothing   'Fool the compiler about not taking a value set to the Result variable
    ' Stays 0 when tagInterlaced is not 1 or 2, or when tagBitRate is not 0 to 15, and such inputs
    ' return 7.
    Dim tmpFrameRateVal As Integer = 0
    Select Case tagInterlaced         'Mode
      Case 1    'TV  Enabled
        Select Case tagBitRate
          Case 0   ' 26
            ' Here the bit-rate tag picks the case, and the frame-rate tag is clamped into that
            ' case's range.
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 1), 0)
          Case 1   ' 54
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 2), 0)
          Case 2   ' 106
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 3), 1)
          Case 3   ' 214
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 4), 2)
          Case 4   ' 426
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 5), 3)
          Case 5   ' 7.7
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 6), 3)
          Case 6, 7   ' 2S
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 4)
          Case 8, 9, 10   ' 6S
            ' Example: interlaced 1, bit rate 8, frame rate 2 gives Min(2,7)=2 and then
            ' Max(2,5)=5.
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 5)
          Case 11, 12   ' 24S
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 6)
          Case 13, 14, 15  '48S
            ' The highest bit rates in mode 1 force value 7, whatever frame rate is requested.
            tmpFrameRateVal = 7
        End Select
      Case 2
        Select Case tagBitRate
          Case 0   ' 46
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 2), 1)
          Case 1   ' 116S
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 3), 0)
          Case 2   ' 4S
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 4), 1)
          Case 3   ' 12S
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 5), 2)
          Case 4   ' 25S
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 6), 3)
          Case 5, 6  ' 1.6min
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 4)
          Case 7   ' 3.6min
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 5)
          Case 8, 9  ' 9.5min
            tmpFrameRateVal = Math.Max(Math.Min(tagFrameRate, 7), 6)
          Case 10, 11, 12, 13, 14, 15  'Not available
            ' In mode 2, bit-rate tags 10 to 15 also force value 7.
            tmpFrameRateVal = 7
        End Select
    End Select
    ' The clamped value, from 0 to 7, becomes index 7 minus it. So in the example, 5 becomes index
    ' 2.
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
      Case Else
        'Should never happen
    End Select
  End Function

  '-=< Boot >=------------------------------------------------------------------
  Private Sub BitRateBoot_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles BitRateBoot.OnCbValueChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' All inputs must have a value first; for the frame-rate combos this is only checked on the
      ' one that is visible.
      If BitRateBoot.Text = "" Then Exit Sub
      If InterlacedBoot.Text = "" Then Exit Sub
      If FrameRateBootNTSC.Visible And FrameRateBootNTSC.Text = "" Then Exit Sub
      If FrameRateBootPAL.Visible And FrameRateBootPAL.Text = "" Then Exit Sub

      Dim myBR As Integer = BitRateBoot.ValueTag(BitRateBoot.Text)
      Dim myIT As Integer = InterlacedBoot.ValueTag(InterlacedBoot.Text)
      Dim myFR As Integer = 0
      Dim myNewFR As Integer = 0
      ' Only the visible standard's combo is adjusted; the hidden one keeps its current index.
      If FrameRateBootNTSC.Visible Then
        myFR = FrameRateBootNTSC.ValueTag(FrameRateBootNTSC.Text)
        myNewFR = AdjustFrameRate(myBR, myFR, myIT)
        ' The index is assigned only when it differs, which skips a redundant set that could
        ' re-enter the frame-rate handler.
        If FrameRateBootNTSC.SelectedIndex <> myNewFR Then FrameRateBootNTSC.SelectedIndex = myNewFR
      ElseIf FrameRateBootPAL.Visible Then
        myFR = FrameRateBootPAL.ValueTag(FrameRateBootPAL.Text)
        myNewFR = AdjustFrameRate(myBR, myFR, myIT)
        If FrameRateBootPAL.SelectedIndex <> myNewFR Then FrameRateBootPAL.SelectedIndex = myNewFR
      End If
    Catch ex As Exception
      TransferError(ex, Name & ".BitRateForce_OnCbValueChanged")
    End Try
  End Sub

  ''' <summary>
  ''' Shared by both boot frame-rate combos; cb is whichever one raised the event.
  ''' </summary>
  Private Sub FrameRateBootNTSC_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles FrameRateBootNTSC.OnCbValueChanged, FrameRateBootPAL.OnCbValueChanged
    Try
      If Unit Is Nothing Then Exit Sub
      If BitRateBoot.Text = "" Then Exit Sub
      If InterlacedBoot.Text = "" Then Exit Sub
      Dim myFR As valrevexComboBox = cb
      ' A hidden combo's change is ignored, so the invisible standard cannot push the bit rate
      ' around.
      If Not myFR.Visible Then Exit Sub              'Do not react to the hidden control
      If myFR.Text = "" Then Exit Sub

      Dim myBR As Integer = BitRateBoot.ValueTag(BitRateBoot.Text)
      Dim myIT As Integer = InterlacedBoot.ValueTag(InterlacedBoot.Text)
      Dim myFrame As Integer = myFR.ValueTag(myFR.Text)
      ' The result is a combo index, compared directly against BitRateBoot.SelectedIndex below.
      Dim myNewBR = AdjustBitRate(myBR, myFrame, myIT)
      ' Assigning on a difference only keeps the bit-rate and frame-rate handlers from setting
      ' each other back and forth to the same value.
      If BitRateBoot.SelectedIndex <> myNewBR Then BitRateBoot.SelectedIndex = myNewBR
    Catch ex As Exception
      TransferError(ex, Name & ".FrameRateForceNTSC_OnCbValueChanged")
    End Try
  End Sub

  Private Sub InterlacedBoot_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles InterlacedBoot.OnCbValueChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' A change to interlaced re-runs the bit-rate handler, which adjusts the frame rate to the
      ' new mode; the bit rate itself is not changed here.
      BitRateBoot_OnCbValueChanged(BitRateBoot)
    Catch ex As Exception
      TransferError(ex, Name & ".InterlacedForce_OnCbValueChanged")
    End Try
  End Sub

  '-=< Wanted >=----------------------------------------------------------------
  Private Sub BitRateWanted_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles BitRateWanted.OnCbValueChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' Mirrors the Boot handler for the Wanted group, with the same checks for empty values and
      ' the same visible-combo choice.
      If BitRateWanted.Text = "" Then Exit Sub
      If InterlacedWanted.Text = "" Then Exit Sub
      If FrameRateWantedNTSC.Visible And FrameRateWantedNTSC.Text = "" Then Exit Sub
      If FrameRateWantedPAL.Visible And FrameRateWantedPAL.Text = "" Then Exit Sub

      Dim myBR As Integer = BitRateWanted.ValueTag(BitRateWanted.Text)
      Dim myIT As Integer = InterlacedWanted.ValueTag(InterlacedWanted.Text)
      Dim myFR As Integer = 0
      Dim myNewFR As Integer = 0
      If FrameRateWantedNTSC.Visible Then
        myFR = FrameRateWantedNTSC.ValueTag(FrameRateWantedNTSC.Text)
        myNewFR = AdjustFrameRate(myBR, myFR, myIT)
        ' The index changes only when the clamped frame rate differs from the current selection.
        If FrameRateWantedNTSC.SelectedIndex <> myNewFR Then FrameRateWantedNTSC.SelectedIndex = myNewFR
      ElseIf FrameRateWantedPAL.Visible Then
        myFR = FrameRateWantedPAL.ValueTag(FrameRateWantedPAL.Text)
        myNewFR = AdjustFrameRate(myBR, myFR, myIT)
        If FrameRateWantedPAL.SelectedIndex <> myNewFR Then FrameRateWantedPAL.SelectedIndex = myNewFR
      End If
    Catch ex As Exception
      TransferError(ex, Name & ".BitRateForce_OnCbValueChanged")
    End Try
  End Sub

  Private Sub FrameRateWantedNTSC_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles FrameRateWantedNTSC.OnCbValueChanged, FrameRateWantedPAL.OnCbValueChanged
    Try
      If Unit Is Nothing Then Exit Sub
      If BitRateWanted.Text = "" Then Exit Sub
      If InterlacedWanted.Text = "" Then Exit Sub
      Dim myFR As valrevexComboBox = cb
      ' As with boot, only the visible Wanted frame-rate combo can change the bit rate.
      If Not myFR.Visible Then Exit Sub              'Do not react to the hidden control
      If myFR.Text = "" Then Exit Sub

      Dim myBR As Integer = BitRateWanted.ValueTag(BitRateWanted.Text)
      Dim myIT As Integer = InterlacedWanted.ValueTag(InterlacedWanted.Text)
      Dim myFrame As Integer = myFR.ValueTag(myFR.Text)
      Dim myNewBR = AdjustBitRate(myBR, myFrame, myIT)
      ' The returned index is assigned only when it differs from the current bit-rate selection.
      If BitRateWanted.SelectedIndex <> myNewBR Then BitRateWanted.SelectedIndex = myNewBR
    Catch ex As Exception
      TransferError(ex, Name & ".FrameRateForceNTSC_OnCbValueChanged")
    End Try
  End Sub

  Private Sub InterlacedWanted_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles InterlacedWanted.OnCbValueChanged
    Try
      If Unit Is Nothing Then Exit Sub
      ' Like the Boot group, a change to interlaced re-clamps the Wanted frame rate through the
      ' bit-rate handler.
      BitRateWanted_OnCbValueChanged(BitRateWanted)
    Catch ex As Exception
      TransferError(ex, Name & ".InterlacedWanted_OnCbValueChanged")
    End Try
  End Sub

#End Region

#End Region

End Class
