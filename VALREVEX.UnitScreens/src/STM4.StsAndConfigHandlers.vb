' Event handlers for the STM4 screen do four jobs. They rebuild the SSM drop-down from the
' SyncType mode, and they show help text on hover, taken from the datapoint bound to a control.
' They enable or disable dependent error-insertion controls from the value tags the user picks,
' and they keep TIF port mode bitmasks in step with the rate combos. Visibility of the backup
' configuration tab depends on three fields that the alert handlers share: m_BackupAllowed,
' m_FlashVersion and m_AllowConfigTwo. Each alert handler stores its value and then calls
' UpdateBackupConfigTab, which adds or removes tabConfig.
Option Explicit On
Option Strict On

Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class STM4
    Inherits UnitBaseControl

    '******************************************************************
    'Build Version 16a13: Support for STM4 Single Link Mux/Demux
    '**********************************************************************
    Private Sub SsmInternal_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles SsmInternal.DropDown
        Try
            ' SyncType must show a selection, because its tag decides which header entry and which
            ' filter are used; while it is blank the SSM list is left as it was.
            If SyncType.Text <> "" Then
                If SsmInternal.valrevexGrpIndex > 0 Then
                    Dim curPoint As IDatapoint
                    Dim TifPortMode As Integer
                    Dim Values As Array
                    Dim I As Integer
                    Dim J As Integer

                    ' valrevexGrpIndex counts from 1 and only values above 0 get here, while
                    ' DatapointByName takes the group counting from 0, hence the minus one.
                    curPoint = Unit.DatapointByName(SsmInternal.valrevexGrpIndex - 1, "SsmInternal")

                    If curPoint Is Nothing = False Then
                        ' The mode is the tag behind the selected SyncType text, not its position
                        ' in the list; tags 1 to 8 are handled, and any other tag leaves the list
                        ' cleared and empty.
                        TifPortMode = SyncType.ValueTag(SyncType.Text)
                        I = 0
                        ' The list is cleared before filling, so each drop-down rebuilds it from
                        ' scratch; in mode 1 it therefore stays empty.
                        SsmInternal.Items.Clear()
                        ' AllowedValues is used by position: entries 0 to 6 are per-mode headers,
                        ' of which at most one is shown, and entries 7 onward form a common tail
                        ' filtered by tag; a list of seven or fewer entries gives only the header
                        ' or makes GetValue throw into the Catch below.
                        Values = curPoint.AllowedValues
                        Select Case TifPortMode
                            Case 1  'Traffic Interface Controller is disable
                                'Do Nothing
                            Case 2  'Mode is set to Line
                                ' Mode 2 shows the header at position 6, then every tail entry
                                ' except those tagged 8; for tail tags 8, 9 and 11 that gives the
                                ' header plus the entries tagged 9 and 11.
                                SsmInternal.Items.Add(Values.GetValue(6))
                                For J = 7 To Values.Length - 1
                                    I = curPoint.ValueTag(Convert.ToString(Values.GetValue(J)))
                                    'should allow the ability to send different type of SSM message
                                    'to the other end so that the functionality of my tester
                                    'would not disturb the other end.
                                    If I <> 8 Then
                                        SsmInternal.Items.Add(Values.GetValue(J))
                                    End If
                                Next J
                            ' Mode 3 is the only mode whose header is entry 0, and it adds the
                            ' whole tail unfiltered, so entries tagged 8 and 11 both appear.
                            Case 3  'Local Frame Generation Mode needs ability to send DNU
                                SsmInternal.Items.Add(Values.GetValue(0))
                                For J = 7 To Values.Length - 1
                                    SsmInternal.Items.Add(Values.GetValue(J))
                                Next J
                            ' Modes 4 to 8 share one pattern: the header sits at position mode
                            ' minus 3 (mode 4 gives entry 1, mode 8 gives entry 5), followed by
                            ' the tail without tags 8 and 11; for tail tags 8, 9 and 11 only the
                            ' tag 9 entry follows the header.
                            Case 4  'STM-4 Link Mode
                                SsmInternal.Items.Add(Values.GetValue(1))
                                For J = 7 To Values.Length - 1
                                    I = curPoint.ValueTag(Convert.ToString(Values.GetValue(J)))
                                    ' And evaluates both comparisons here, and the entry is added
                                    ' only when its tag is neither 8 nor 11.
                                    If I <> 8 And I <> 11 Then SsmInternal.Items.Add(Values.GetValue(J))
                                Next J
                            Case 5  'SDH STM-16 Link Mode
                                SsmInternal.Items.Add(Values.GetValue(2))
                                For J = 7 To Values.Length - 1
                                    I = curPoint.ValueTag(Convert.ToString(Values.GetValue(J)))
                                    If I <> 8 And I <> 11 Then SsmInternal.Items.Add(Values.GetValue(J))
                                Next J
                            Case 6  'SONET STM-16/OC-48 *this option is not available in the GUI unless it is on the 2xOC-48 unit.
                                SsmInternal.Items.Add(Values.GetValue(3))
                                For J = 7 To Values.Length - 1
                                    I = curPoint.ValueTag(Convert.ToString(Values.GetValue(J)))
                                    If I <> 8 And I <> 11 Then SsmInternal.Items.Add(Values.GetValue(J))
                                Next J
                            Case 7  'SONET OC-192
                                SsmInternal.Items.Add(Values.GetValue(4))
                                For J = 7 To Values.Length - 1
                                    I = curPoint.ValueTag(Convert.ToString(Values.GetValue(J)))
                                    If I <> 8 And I <> 11 Then SsmInternal.Items.Add(Values.GetValue(J))
                                Next J
                            Case 8     'STM-4 PRTL mode
                                SsmInternal.Items.Add(Values.GetValue(5))
                                For J = 7 To Values.Length - 1
                                    I = curPoint.ValueTag(Convert.ToString(Values.GetValue(J)))
                                    If I <> 8 And I <> 11 Then SsmInternal.Items.Add(Values.GetValue(J))
                                Next J
                        End Select
                    End If
                End If
            End If
        Catch exp As Exception
            ' A failure is reported under this method's name, and the list keeps whatever items
            ' were added before the error.
            TransferError(exp, Name & ".SsmInternal_DropDown")
        End Try
    End Sub

    Private Sub LineOffset1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' The help text comes from the LineOffset control's datapoint binding; any error is
            ' swallowed and the label keeps its previous text.
            lblHelp.Text = GetHelpDesc(LineOffset.valrevexDpName, LineOffset.valrevexGrpIndex, LineOffset.valrevexDpArrayIndex)
        Catch
        End Try
    End Sub

    Private Sub LineOffset1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clearing on leave means the help text shows only while the pointer is over the control.
        lblHelp.Text = ""
    End Sub

    Private Sub CompOffset1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(CompOffset.valrevexDpName, CompOffset.valrevexGrpIndex, CompOffset.valrevexDpArrayIndex)
        Catch
        End Try
    End Sub

    Private Sub compOffset1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = ""
    End Sub

    'This function will return description of the control selected 
    Private Function GetHelpDesc(ByVal dpName As String, ByVal grpIndex As Int32, _
        ByVal dpArrayIndex As Int32) As String
        Try
            ' Description starts empty, so every path that finds no group, datapoint or value
            ' returns an empty string.
            Dim Description As String = ""

            ' grpIndex counts from 1, like the other bindings in this class; 0 or below means
            ' unbound and yields empty text.
            If grpIndex > 0 Then

                Dim point As IDatapoint = Unit.DatapointByName(grpIndex - 1, dpName)

                If Not (point Is Nothing) Then

                    ' dpArrayIndex picks the element of an array datapoint; callers of
                    ' single-value points pass 0.
                    Dim value As Object = point.Value(dpArrayIndex)

                    If Not (value Is Nothing) Then

                        ' The current value is matched against the allowed list by its string
                        ' form; a negative index means no match and falls back to the point's
                        ' general description.
                        Dim valueIndex As Int32 = point.AllowedValueIndex(Convert.ToString(value))

                        If valueIndex < 0 Then

                            Description = point.Description

                        Else

                            ' The description of the specific value is preferred; for example, if
                            ' value "2" is found but its description is blank, point.Description
                            ' is used instead.
                            Description = point.AllowedValueDescription(valueIndex)

                            If Description Is Nothing OrElse Description = "" Then

                                Description = point.Description

                            End If
                        End If
                    End If
                End If
            End If

            GetHelpDesc = Description
        Catch exp As Exception
            ' On failure the error is reported and an empty string is returned, so callers can
            ' assign the result straight to lblHelp.
            TransferError(exp, Name & ": Help Description not available")
            GetHelpDesc = ""
        End Try
    End Function

    Private Sub SsmCbwRcv_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles SsmCbwRcv.MouseEnter
        Try
            ' The help text is read through the companion label lblSsmCbwRcv's binding, always at
            ' array element 0.
            lblHelp.Text = GetHelpDesc(lblSsmCbwRcv.valrevexDpName, lblSsmCbwRcv.valrevexGrpIndex, 0)
        Catch exp As Exception
            TransferError(exp, Name & ".SsmCbwRcv_MouseEnter")
        End Try
    End Sub

    Private Sub SsmCbwRcv_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles SsmCbwRcv.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

#Region "Backup Configuration"

    Public Sub OnFirmwareVerAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' CType throws if Value cannot convert; the Catch reports it and m_FlashVersion keeps
            ' its old value.
            Dim v As Integer = CType(Value, Integer)
            ' The tab is updated only when the version changes, so repeated alerts with the same
            ' value do nothing; a version of 0 or below removes the backup tab.
            If v <> m_FlashVersion Then
                m_FlashVersion = v
                UpdateBackupConfigTab()
            End If
        Catch exp As Exception
            TransferError(exp, Name & ".OnFirmwareVerAlert")
        End Try
    End Sub

    Private Sub ActiveConfig_OnCbValuePasted(ByVal cb As valrevexComboBox) Handles ActiveConfig.OnCbValuePasted
        Try
            ' This handler only sets the flag; reading and resetting m_ActiveConfigPasted is left
            ' to other members of the class.
            m_ActiveConfigPasted = True
        Catch
        End Try
    End Sub

    Private Sub Vc4Bypass_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vc4Bypass1.SelectedValueChanged, Vc4Bypass2.SelectedValueChanged, Vc4Bypass3.SelectedValueChanged, Vc4Bypass4.SelectedValueChanged
        Try
            Dim cb As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            ' Blank text means no selection, and nothing is changed.
            If cb.Text = "" Then Return

            ' A tag above 1 disables the four controls of the matching group, while tags 0 and 1
            ' enable them; tag 2, for example, disables them.
            Dim bDisableAU3 As Boolean = cb.ValueTag(cb.Text) > 1
            ' The array index 0 to 3 selects the group, whose Sts and Vc control numbers are the
            ' index plus one; any other index changes nothing.
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    Sts1Stat.valrevexDisableText = bDisableAU3
                    Vc1Type1.valrevexDisableText = bDisableAU3
                    Vc1Type2.valrevexDisableText = bDisableAU3
                    Vc1Type3.valrevexDisableText = bDisableAU3
                Case 1
                    Sts2Stat.valrevexDisableText = bDisableAU3
                    Vc2Type1.valrevexDisableText = bDisableAU3
                    Vc2Type2.valrevexDisableText = bDisableAU3
                    Vc2Type3.valrevexDisableText = bDisableAU3
                Case 2
                    Sts3Stat.valrevexDisableText = bDisableAU3
                    Vc3Type1.valrevexDisableText = bDisableAU3
                    Vc3Type2.valrevexDisableText = bDisableAU3
                    Vc3Type3.valrevexDisableText = bDisableAU3
                Case 3
                    Sts4Stat.valrevexDisableText = bDisableAU3
                    Vc4Type1.valrevexDisableText = bDisableAU3
                    Vc4Type2.valrevexDisableText = bDisableAU3
                    Vc4Type3.valrevexDisableText = bDisableAU3
                Case Else
                    Return
            End Select

        Catch exp As Exception
            TransferError(exp, Name & ".Vc4Bypass_SelectedValueChanged")
        End Try
    End Sub

    Private Sub lblSection_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles lblSection.MouseEnter, lblSection.MouseHover
        Try
            lblHelp.Text = "Regenerator Section"
        Catch
        End Try
    End Sub

    Private Sub lblSection_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles lblSection.MouseLeave, lblLine.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblLine_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles lblLine.MouseEnter, lblLine.MouseHover
        Try
            lblHelp.Text = "Multiplexer Section"
        Catch
        End Try
    End Sub

#End Region

#Region "Multiplexer Section Tab"

    Private Sub Vc4Loopback_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles Sts1Loopback.DropDown, Sts2Loopback.DropDown, Sts3Loopback.DropDown, Sts4Loopback.DropDown
        Try
            Dim cbo As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            ' An unbound combo (group 0 or below) keeps its existing items.
            If cbo.valrevexGrpIndex <= 0 Then Return
            Dim Point As IDatapoint = Unit.DatapointByName(cbo.valrevexGrpIndex - 1, cbo.valrevexDpName)
            If Point Is Nothing = False Then
                Dim Values() As Object = Point.AllowedValues
                Dim Tags() As Byte = Point.AllowedTags
                cbo.Items.Clear()
                For i As Integer = 0 To UBound(Values)
                    ' Values tagged 2 or more are offered only when the unit is local, and tags 0
                    ' and 1 are always offered. Tags must be at least as long as Values. Or does
                    ' not short-circuit, so IsLocal is read for every entry. If that read
                    ' fails, the list stays cleared because the exception is swallowed.
                    If Tags(i) < 2 Or Unit.IsLocal Then
                        cbo.Items.Add(CStr(Values(i)))
                    End If
                Next
            End If
        Catch
        End Try
    End Sub

    Private Sub TifportRate_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TifportRate1.SelectedValueChanged, TifportRate2.SelectedValueChanged, TifportRate3.SelectedValueChanged
        Try
            ' The three rate combos share this handler, and each owns one bit of
            ' TIFportMain.valrevexTifPortMode: index 0 owns &H1, index 1 owns &H2 and index 2 owns
            ' &H4.
            Dim Cbo As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            If Cbo.Text = "" Then Return
            ' The current mode is read first so that the other two bits survive the change.
            Dim CurMode As Integer = TIFportMain.valrevexTifPortMode
            Dim NewMode As Integer = Cbo.ValueTag(Cbo.Text)
            Select Case Cbo.valrevexDpArrayIndex
                Case 0
                    ' A tag above 1 clears this combo's bit and a tag of 0 or 1 sets it; starting
                    ' from mode 7, index 1 with tag 2 gives 7 And 5 = 5, and switching back to tag
                    ' 1 gives 5 Or 2 = 7.
                    If NewMode > 1 Then
                        TIFportMain.valrevexTifPortMode = CurMode And &H6
                    Else
                        TIFportMain.valrevexTifPortMode = CurMode Or &H1
                    End If
                Case 1
                    If NewMode > 1 Then
                        TIFportMain.valrevexTifPortMode = CurMode And &H5
                    Else
                        TIFportMain.valrevexTifPortMode = CurMode Or &H2
                    End If
                Case 2
                    If NewMode > 1 Then
                        TIFportMain.valrevexTifPortMode = CurMode And &H3
                    Else
                        TIFportMain.valrevexTifPortMode = CurMode Or &H4
                    End If
            End Select
        Catch
        End Try
    End Sub

    Private Sub StsSection_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsSection.TextChanged
        Try
            If StsSection.Text <> "" Then
                Dim StsVal As Short = StsSection.ValueTag(StsSection.Text)
                ' Tags below 5 disable BerS and CvS, and 5 or above enables them; tag 3, for
                ' example, disables both.
                Dim NewState As Boolean = (StsVal < 5)     'Disable all the section error control if the section is not present
                BerS.valrevexDisableText = NewState
                CvS.valrevexDisableText = NewState
            End If
        Catch
        End Try
    End Sub

    Private Sub StsLine_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsLine.TextChanged
        Try
            If StsLine.Text <> "" Then
                Dim NewState As Boolean

                Dim StsVal As Short = StsLine.ValueTag(StsLine.Text)
                ' The line uses a lower threshold than the section: tags 0 and 1 disable the four
                ' line controls, and tag 2 or above enables them.
                NewState = (StsVal < 2)     'Disable all the section error control if the line is not present
                BerL.valrevexDisableText = NewState
                CvL.valrevexDisableText = NewState
                BerLfeL.valrevexDisableText = NewState
                CvLfeL.valrevexDisableText = NewState
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Path Layer Tab"

    Private Sub StsPath_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts1.TextChanged, Sts2.TextChanged, Sts3.TextChanged, Sts4.TextChanged
        Try
            Dim StsPath As valrevexLabel = DirectCast(sender, valrevexLabel)
            ' A disabled label is skipped, so a text change cannot re-enable controls that
            ' OnBypassStatusAlert has disabled.
            If StsPath.Text <> "" AndAlso StsPath.valrevexDisableText = False Then
                ' Per path, tags 4 and 7 disable the near-end Ber/Cv pair, and any non-zero tag
                ' disables the far-end pair, so only tag 0 leaves all four enabled; tag 4 disables
                ' all four, while tag 2 disables only the far-end pair.
                Dim StsVal As Integer = StsPath.ValueTag(StsPath.Text)
                'A2, Y2: If sts is terminated [Connection Type = 4; PRTL or 7; 2-fiber unprotected] it should be disable
                'A1, Y1: If sts is terminated and also LFE terminate
                Select Case StsPath.valrevexDpArrayIndex
                    Case 0
                        BerP1.valrevexDisableText = (StsVal = 4 Or StsVal = 7)                'Terminate
                        CvP1.valrevexDisableText = (StsVal = 4 Or StsVal = 7)                 'Terminate
                        BerPfe1.valrevexDisableText = (StsVal <> 0)          'P1 LFE
                        CvPfe1.valrevexDisableText = (StsVal <> 0)           'P1 LFE
                    Case 1
                        BerP2.valrevexDisableText = (StsVal = 4 Or StsVal = 7)                'Terminate
                        CvP2.valrevexDisableText = (StsVal = 4 Or StsVal = 7)                 'Terminate
                        BerPfe2.valrevexDisableText = (StsVal <> 0)          'P2 LFE
                        CvPfe2.valrevexDisableText = (StsVal <> 0)           'P2 LFE
                    Case 2
                        BerP3.valrevexDisableText = (StsVal = 4 Or StsVal = 7)               'Terminate
                        CvP3.valrevexDisableText = (StsVal = 4 Or StsVal = 7)                'Terminate
                        BerPfe3.valrevexDisableText = (StsVal <> 0)          'P3 LFE
                        CvPfe3.valrevexDisableText = (StsVal <> 0)           'P3 LFE
                    Case 3
                        BerP4.valrevexDisableText = (StsVal = 4 Or StsVal = 7)                'Terminate
                        CvP4.valrevexDisableText = (StsVal = 4 Or StsVal = 7)                 'Terminate
                        BerPfe4.valrevexDisableText = (StsVal <> 0)          'P4 LFE
                        CvPfe4.valrevexDisableText = (StsVal <> 0)           'P4 LFE
                End Select

            End If
        Catch
        End Try
    End Sub

    'This function will disable bypass portion error control
    Public Sub OnBypassStatusAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' CBool maps Value to one flag that is applied to the Sts label and six error controls
            ' of path Index plus one (0 maps to path 1); an index outside 0 to 3 changes nothing.
            ' While the flag is True, StsPath_TextChanged skips the disabled label and cannot undo
            ' this.
            Dim NewState As Boolean = CBool(Value)
            Select Case Index
                Case 0
                    Sts1.valrevexDisableText = NewState
                    BerP1.valrevexDisableText = NewState                 'Path Layer Tab
                    CvP1.valrevexDisableText = NewState                  'Path Layer Tab
                    EsP1.valrevexDisableText = NewState                  'Path Layer Tab
                    SesP1.valrevexDisableText = NewState                 'Path Layer Tab
                    BerPfe1.valrevexDisableText = NewState               'Path Layer Tab
                    CvPfe1.valrevexDisableText = NewState                'Path Layer Tab
                Case 1
                    Sts2.valrevexDisableText = NewState
                    BerP2.valrevexDisableText = NewState                 'Path Layer Tab
                    CvP2.valrevexDisableText = NewState                  'Path Layer Tab
                    EsP2.valrevexDisableText = NewState                  'Path Layer Tab
                    SesP2.valrevexDisableText = NewState                 'Path Layer Tab
                    BerPfe2.valrevexDisableText = NewState               'Path Layer Tab
                    CvPfe2.valrevexDisableText = NewState                'Path Layer Tab
                Case 2
                    Sts3.valrevexDisableText = NewState
                    BerP3.valrevexDisableText = NewState                 'Path Layer Tab
                    CvP3.valrevexDisableText = NewState                  'Path Layer Tab
                    EsP3.valrevexDisableText = NewState                  'Path Layer Tab
                    SesP3.valrevexDisableText = NewState                 'Path Layer Tab
                    BerPfe3.valrevexDisableText = NewState               'Path Layer Tab
                    CvPfe3.valrevexDisableText = NewState                'Path Layer Tab
                Case 3
                    Sts4.valrevexDisableText = NewState
                    BerP4.valrevexDisableText = NewState                 'Path Layer Tab
                    CvP4.valrevexDisableText = NewState                  'Path Layer Tab
                    EsP4.valrevexDisableText = NewState                  'Path Layer Tab
                    SesP4.valrevexDisableText = NewState                 'Path Layer Tab
                    BerPfe4.valrevexDisableText = NewState               'Path Layer Tab
                    CvPfe4.valrevexDisableText = NewState                'Path Layer Tab
            End Select
        Catch exp As Exception
            TransferError(exp, Name & ".OnBypassStatusAlert")
        End Try
    End Sub

    Private Sub Vc4BypassB_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Vc4BypassB1.SelectedValueChanged, Vc4BypassB2.SelectedValueChanged, Vc4BypassB3.SelectedValueChanged, Vc4BypassB4.SelectedValueChanged
        Try
            Dim cb As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            If cb.Text = "" Then Return

            ' The backup side follows the same tag rule as Vc4Bypass_SelectedValueChanged, but it
            ' touches only the three B type controls per group and no Sts label.
            Dim bDisableAU3 As Boolean = cb.ValueTag(cb.Text) > 1
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    Vc1TypeB1.valrevexDisableText = bDisableAU3
                    Vc1TypeB2.valrevexDisableText = bDisableAU3
                    Vc1TypeB3.valrevexDisableText = bDisableAU3
                Case 1
                    Vc2TypeB1.valrevexDisableText = bDisableAU3
                    Vc2TypeB2.valrevexDisableText = bDisableAU3
                    Vc2TypeB3.valrevexDisableText = bDisableAU3
                Case 2
                    Vc3TypeB1.valrevexDisableText = bDisableAU3
                    Vc3TypeB2.valrevexDisableText = bDisableAU3
                    Vc3TypeB3.valrevexDisableText = bDisableAU3
                Case 3
                    Vc4TypeB1.valrevexDisableText = bDisableAU3
                    Vc4TypeB2.valrevexDisableText = bDisableAU3
                    Vc4TypeB3.valrevexDisableText = bDisableAU3
                Case Else
                    Return
            End Select

        Catch exp As Exception
            TransferError(exp, Name & ".Vc4BypassB_SelectedValueChanged")
        End Try
    End Sub

    Private Sub TifportRateB_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TifportRateB1.SelectedValueChanged, TifportRateB2.SelectedValueChanged, TifportRateB3.SelectedValueChanged
        Try
            Dim Cbo As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            If Cbo.Text = "" Then Return
            ' The bit scheme is the same as in TifportRate_SelectedValueChanged, applied to
            ' TIFportBackup instead of TIFportMain.
            Dim CurMode As Integer = TIFportBackup.valrevexTifPortMode
            Dim NewMode As Integer = Cbo.ValueTag(Cbo.Text)
            Select Case Cbo.valrevexDpArrayIndex
                Case 0
                    If NewMode > 1 Then
                        TIFportBackup.valrevexTifPortMode = CurMode And &H6
                    Else
                        TIFportBackup.valrevexTifPortMode = CurMode Or &H1
                    End If
                Case 1
                    If NewMode > 1 Then
                        TIFportBackup.valrevexTifPortMode = CurMode And &H5
                    Else
                        TIFportBackup.valrevexTifPortMode = CurMode Or &H2
                    End If
                Case 2
                    If NewMode > 1 Then
                        TIFportBackup.valrevexTifPortMode = CurMode And &H3
                    Else
                        TIFportBackup.valrevexTifPortMode = CurMode Or &H4
                    End If
            End Select
        Catch
        End Try
    End Sub

    'This is for backup config tab visibility
    Private Sub RemoveBackupTab()
        Try
            ' More than seven tabs means tabConfig is present as the eighth tab (index 7); with
            ' seven or fewer there is nothing to remove.
            If MainTabControl.TabPages.Count > 7 Then
                Dim s As Integer = MainTabControl.SelectedIndex
                ' The handler is detached during removal and reselection, so
                ' MainTabControl_SelectedIndexChanged does not run for the index shifts that the
                ' removal causes.
                RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                MainTabControl.TabPages.Remove(tabConfig)
                ' SetCollectionEnblState is passed 7, matching the config tab's position, with
                ' False as the tab leaves.
                SetCollectionEnblState(7, False)
                AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                ' The previous selection is restored, and if the config tab itself was selected
                ' (index 7), the first tab is chosen instead.
                MainTabControl.SelectedIndex = s
                If s = 7 Then MainTabControl.SelectedIndex = 0
            End If
        Catch exp As Exception
            TransferError(exp, Name & "RemoveBackupTab")
        End Try
    End Sub

    'This is for backup config tab visibility
    Private Sub UpdateBackupConfigTab()
        Try
            ' The tab is shown only when all three conditions hold: backup is allowed, the flash
            ' version is above 0, and config two is allowed; any failed check removes it and
            ' stops.
            If m_BackupAllowed = False Then RemoveBackupTab() : Return
            If m_FlashVersion <= 0 Then RemoveBackupTab() : Return
            If m_AllowConfigTwo = False Then RemoveBackupTab() : Return
            ' The count guard means the tab is added only once; calls made while it is present do
            ' nothing. Add appends it, so it lands at index 7 only when exactly seven tabs are
            ' already there.
            If MainTabControl.TabPages.Count < 8 Then
                SetCollectionEnblState(7, True)
                MainTabControl.TabPages.Add(tabConfig)
            End If
        Catch exp As Exception
            TransferError(exp, Name & ".UpdateBackupConfigTab")
        End Try
    End Sub

    Private Sub OnActiveConfigChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' The title changes only when backup is supported and the firmware version is
            ' positive; a Value of 2, for example, gives "Config 2".
            If CBool(Me.m_BackupAllowed) = False Then Return
            If CInt(Me.m_FlashVersion) <= 0 Then Return
            If Me.tabConfig Is Nothing Then Return
            Dim s As String = Convert.ToString(Value)
            Me.tabConfig.Text = "Config " & s
        Catch exp As Exception
            TransferError(exp, Name & ".OnActiveConfigChanged")
        End Try
    End Sub

    Public Sub OnAllowConfigTwoAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' When the card does not support backup, alerts are ignored, so m_AllowConfigTwo keeps
            ' its value and the tab stays as UpdateBackupConfigTab last left it.
            If m_BackupAllowed = False Then Return  'If card can't support backup config, always set to false
            Dim v As Boolean = CType(Value, Boolean)
            ' Only a real change triggers a tab update, so repeated identical alerts cost nothing.
            If v <> m_AllowConfigTwo Then
                m_AllowConfigTwo = v
                UpdateBackupConfigTab()
            End If
        Catch exp As Exception
            TransferError(exp, Name & ".OnAllowConfigTwoAlert")
        End Try
    End Sub

    Private Sub AllowConfigTwo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' And evaluates both operands. When backup is supported, the checkbox picks which
            ' control shows: checked shows ActiveConfig enabled and hides and disables
            ' ActiveConfigR, and unchecked does the reverse. Each control's Visible and
            ' valrevexDisableText are always set opposite.
            If m_FlashVersion > 0 And m_BackupAllowed Then
                ActiveConfigR.Visible = Not AllowConfigTwo.Checked
                ActiveConfigR.valrevexDisableText = AllowConfigTwo.Checked
                ActiveConfig.Visible = AllowConfigTwo.Checked
                ActiveConfig.valrevexDisableText = Not AllowConfigTwo.Checked
            Else
                ' Without support, ActiveConfigR is forced visible, both controls are disabled,
                ' and ActiveConfig is hidden, whatever the checkbox says.
                ActiveConfigR.Visible = True
                ActiveConfigR.valrevexDisableText = True
                ActiveConfig.Visible = False
                ActiveConfig.valrevexDisableText = True
                If AllowConfigTwo.Checked Then
                    ' The handler is detached while the box is unchecked, so the forced change
                    ' does not re-enter this method.
                    RemoveHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                    AllowConfigTwo.Checked = False
                    AddHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                End If
            End If
        Catch exp As Exception
            TransferError(exp, Name & ".AllowConfigTwo_CheckedChanged")
        End Try
    End Sub
#End Region

End Class
