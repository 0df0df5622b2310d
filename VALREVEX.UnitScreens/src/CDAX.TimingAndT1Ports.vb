' Keeps the CDAX unit screen's timing-mode box and its four port columns in step with values
' reported by the unit and with the user's choices. Alert handlers store the firmware version, the
' PDH timing-disable flag, each port's format and each port's T1-bits flag in member fields. While
' tab index 3 is selected they push those fields into the controls through UpdateT1Ports, which
' finishes by calling UpdateFramingView. Port index 0, 1, 2 and 3 always map to the controls
' suffixed S, R, Q and P. The ForceAis, Loopback and PRBSTest combos of a port exclude each other,
' and the PdhTiming drop-downs hide priorities that the other ports already show.
Imports VALREVEX
Partial Public Class CDAX : Inherits UnitBaseControl

#Region "Timing Mode Tab Code"

''' <summary>
''' Shows TimingMode when no slot checkbox is checked and TimingMode3 when one is, then rewrites
''' TimingMode's text from the slot edit state. resetEdited lets the no-slot-edit branch discard a
''' pending TimingMode edit. hasBeenEdited clears the selection before the drop-ports message is
''' written. Every exception is swallowed by the empty Catch, so a failure just leaves the controls
''' half updated.
''' </summary>
Private Sub UpdateTimingMode(ByVal resetEdited As Boolean, Optional ByVal hasBeenEdited As Boolean = False)
    Try
        Debug.Assert(TimingMode IsNot Nothing, "TimingMode is Nothing")
        Dim hasPdh As Boolean = AnySlotChecked()

        '--- protect from unterminated exception during database load
        TimingMode.Visible = Not hasPdh
        TimingMode3.Visible = hasPdh

        Dim aSlotIsEdited As Boolean = False
        ' Only whether any checkbox is edited matters, so the scan stops at the first one found.
        For Each cb As valrevexCheckBox In SlotCheckboxesArray
            If cb.IsEdited Then
                aSlotIsEdited = True
                Exit For
            End If
        Next

        ' Checked slots with no slot edits throw away any pending TimingMode edit and return at
        ' once, so TimingMode3's pending edit is left as it is on this path.
        If hasPdh And Not aSlotIsEdited Then
            If TimingMode.IsEdited Then
                DirectCast(TimingMode, DatapointCustomControl).Cancel()
            End If
            Return
        End If

        ' Empty text means no value is loaded yet, so no message is written and TimingMode3 is not
        ' touched.
        If TimingMode.Text = "" Then
            Return
        End If

        ' Three cases. Slot edits with nothing checked show the drop-ports message and tick the
        ' drop box unless the unit is local. Slot edits with a checked slot show the other message
        ' and untick the box. With no slot edits, the early return above means nothing is checked,
        ' so only the optional cancel and untick are done.
        If aSlotIsEdited And Not hasPdh Then
            If hasBeenEdited Then
                TimingMode.SelectedIndex = -1
            End If
            TimingMode.Text = m_msgDropPorts
            If Not m_IsLocal Then
                TimingModeDrop.Checked = True
            End If
        ElseIf aSlotIsEdited And hasPdh Then
            TimingMode.Text = m_msgJifPort
            TimingModeDrop.Checked = False
        Else
            If resetEdited Then
                If TimingMode.IsEdited Then
                    DirectCast(TimingMode, DatapointCustomControl).Cancel()
                End If
            End If
            TimingModeDrop.Checked = False
        End If
        ' Every path that gets this far discards a pending edit on TimingMode3.
        If TimingMode3.IsEdited Then
            DirectCast(TimingMode3, DatapointCustomControl).Cancel()
        End If
    Catch
    End Try
End Sub

''' <summary>
''' Converts the alert value with CInt, so a value that cannot be converted goes to TransferError.
''' The combo is rebound and reset only when the version really changes.
''' </summary>
Public Sub OnFirmwareVerAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
    Try
        Dim newFlashVer As Integer = CInt(Value)
        If newFlashVer <> m_FlashVersion Then
            m_FlashVersion = newFlashVer
            UpdateTimingModeDp(True)
        End If
    Catch ex As Exception
        TransferError(ex, Name & ".OnFirmwareVerAlert")
    End Try
End Sub

''' <summary>
''' Picks the datapoint by firmware version. For example, 4 or 32 selects "TimingMode", while 5 or
''' 31 selects "TimingModeInt". With doReset the control is reset and re-initialised so it reads the
''' new datapoint.
''' </summary>
Private Sub UpdateTimingModeDp(Optional ByVal doReset As Boolean = False)
    Try
        '-- update timing mode's datapoint for firmware version
        If (m_FlashVersion < 5) OrElse (m_FlashVersion = 32) Then
            TimingMode.valrevexDpName = "TimingMode"
        Else
            TimingMode.valrevexDpName = "TimingModeInt"
        End If

        If doReset Then
            With TimingMode
                ' Reset and Init are private implementations of the combo box: called the way the host calls them.
                .GetType().GetMethod("Reset", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(TimingMode, Nothing)
                ' Init runs after Reset so the control loads fresh from the unit under the name
                ' just assigned.
                DirectCast(TimingMode, valrevexCustomControl).Init(Unit, Nothing)
            End With
        End If
    Catch ex As Exception
        TransferError(ex, Name & ".UpdateTimingModeDp")
    End Try
End Sub

#End Region

#Region "Datapoint Custom State Change Events"

''' <summary>
''' Labels that are not text-disabled turn light blue for any value except "-", which turns them
''' back to the control colour. Empty text leaves the colour unchanged.
''' </summary>
Private Sub RcvTestByte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestByte1.TextChanged, RcvTestByte2.TextChanged, RcvTestByte3.TextChanged, RcvTestByte4.TextChanged, RcvTestByte5.TextChanged, RcvTestByte6.TextChanged, RcvTestByte7.TextChanged
    Try
        Dim ctrl As valrevexLabel = DirectCast(sender, valrevexLabel)
        If Not ctrl.valrevexDisableText Then
            If ctrl.Text <> "" Then
                If ctrl.Text <> "-" Then
                    ctrl.BackColor = Color.LightSkyBlue
                Else
                    ctrl.BackColor = SystemColors.Control
                End If
            End If
        End If
    Catch ex As Exception
        TransferError(ex, Name & ".RcvTestByte1_TextChanged")
    End Try
End Sub

Private Sub Mode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModeP.TextChanged, ModeQ.TextChanged, ModeR.TextChanged, ModeS.TextChanged
    Try
        Dim cbMode As valrevexLabel = DirectCast(sender, valrevexLabel)
        If cbMode.Text = "" Then Return
        ' ValueTag turns the shown text into its numeric mode. Mode 2 through 6 enables Status and
        ' Output, and only mode 2 enables Soy, Priority and Force. For example, mode 3 gives
        ' disableUnitType False and disableSOY True.
        Dim newMode As Integer = cbMode.ValueTag(cbMode.Text)
        Dim disableUnitType As Boolean = ((newMode < 2) Or (newMode > 6))
        Dim disableSOY As Boolean = (newMode <> 2)
        ' The array index runs opposite to the letter order, so index 0 drives the S controls and
        ' index 3 drives the P controls.
        Select Case cbMode.valrevexDpArrayIndex
            Case 0    'Unit 1
                StatusS.valrevexDisableText = disableUnitType
                OutputS.valrevexDisableText = disableUnitType
                SoyS.valrevexDisableText = disableSOY
                PriorityS.valrevexDisableText = disableSOY
                ForceS.valrevexDisableText = disableSOY
            Case 1    'Unit 2
                StatusR.valrevexDisableText = disableUnitType
                OutputR.valrevexDisableText = disableUnitType
                SoyR.valrevexDisableText = disableSOY
                PriorityR.valrevexDisableText = disableSOY
                ForceR.valrevexDisableText = disableSOY
            Case 2    'Unit 3
                StatusQ.valrevexDisableText = disableUnitType
                OutputQ.valrevexDisableText = disableUnitType
                SoyQ.valrevexDisableText = disableSOY
                PriorityQ.valrevexDisableText = disableSOY
                ForceQ.valrevexDisableText = disableSOY
            Case 3    'Unit 4
                StatusP.valrevexDisableText = disableUnitType
                OutputP.valrevexDisableText = disableUnitType
                SoyP.valrevexDisableText = disableSOY
                PriorityP.valrevexDisableText = disableSOY
                ForceP.valrevexDisableText = disableSOY
        End Select
    Catch ex As Exception
        TransferError(ex, Name & ".Mode_TextChanged")
    End Try

End Sub

#End Region

#Region "PDH localization Code"

''' <summary>
''' The flag is always stored, but the four PdhTiming boxes are recalculated only while tab 3 is
''' selected.
''' </summary>
Public Sub OnTimingModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
    Try
        Dim newDisableVal As Boolean = CBool(Value)
        m_PdhTimingDisable = newDisableVal

        'If the custom UnitName Control is visible, then update the Pdh Local boxes
        If MainTabControl.SelectedIndex = 3 Then
            ' Not covers only the first group. A port's box is enabled when its format is T1, the
            ' PDH mode is T1, timing is not disabled and its T1 bits flag is clear. For example, a
            ' T1 port whose bits flag is True is disabled.
            PdhTimingS.valrevexDisableText = Not ((m_PortFormat(0) = XpMode.T1) And (m_PdhMode = UnitPdhMode.T1) And _
                Not m_PdhTimingDisable) Or (m_PortT1BitsEnabled(0))
            PdhTimingR.valrevexDisableText = Not ((m_PortFormat(1) = XpMode.T1) And (m_PdhMode = UnitPdhMode.T1) And _
                Not m_PdhTimingDisable) Or (m_PortT1BitsEnabled(1))
            PdhTimingQ.valrevexDisableText = Not ((m_PortFormat(2) = XpMode.T1) And (m_PdhMode = UnitPdhMode.T1) And _
                Not m_PdhTimingDisable) Or (m_PortT1BitsEnabled(2))
            PdhTimingP.valrevexDisableText = Not ((m_PortFormat(3) = XpMode.T1) And (m_PdhMode = UnitPdhMode.T1) And _
                Not m_PdhTimingDisable) Or (m_PortT1BitsEnabled(3))
        End If
    Catch ex As Exception
        TransferError(ex, Name & ".OnTimingModeChanged")
    End Try
End Sub

''' <summary>
''' The raw value is mapped through GetPortFormat and stored at Index even when it has not changed.
''' An Index outside m_PortFormat throws, and the exception goes to TransferError.
''' </summary>
Public Sub T1PortModeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
    Try
        Dim newT1Mode As XpMode = GetPortFormat(CInt(Value))
        m_PortFormat(Index) = newT1Mode

        'If the custom UnitName Control is visible, then update the Pdh Local boxes
        If MainTabControl.SelectedIndex = 3 Then
            UpdateT1Ports(Index)
        End If
    Catch ex As Exception
        TransferError(ex, Name & ".T1PortModeAlert")
    End Try
End Sub

''' <summary>
''' Raw code 4 maps to T1, 5 to SFP, 1 or 3 to Tie and 7 to Off. Any other code, such as 0, 2 or 6,
''' maps to Other.
''' </summary>
Private Function GetPortFormat(ByVal newVal As Integer) As XpMode
    Try
        Select Case newVal
            Case 4
                Return XpMode.T1
            Case 5
                Return XpMode.SFP
            Case 1, 3
                Return XpMode.Tie
            Case 7
                Return XpMode.Off
            Case Else
                Return XpMode.Other
        End Select
    Catch
        Return XpMode.Off
    End Try
End Function

Public Sub T1BitsEnabledAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
    Try
        Dim newEnabled As Boolean = CBool(Value)
        ' Unlike the port-mode alert, the controls are refreshed only when the flag actually
        ' changes.
        If newEnabled <> m_PortT1BitsEnabled(Index) Then
            m_PortT1BitsEnabled(Index) = newEnabled

            'If the custom UnitName Control is visible, then update the Pdh Local boxes
            If MainTabControl.SelectedIndex = 3 Then
                UpdateT1Ports(Index)
            End If
        End If
    Catch ex As Exception
        TransferError(ex, Name & ".T1BitsEnabledAlert")
    End Try
End Sub

''' <summary>
''' disablePort is True unless both the port format and the PDH mode are T1. Port 0 is also disabled
''' on a Saas paddleboard. advancedBitsSet further disables the test and alarm controls. PdhTiming
''' uses disablePort And disableFramingU, so an SFP port keeps PdhTiming enabled. For example, SFP
''' gives True And False, which is False, unless timing is disabled or the bits flag is set.
''' </summary>
Public Sub UpdateT1Ports(ByVal index As Integer)
    Try
        Dim disablePort As Boolean = (Not (m_PortFormat(index) = XpMode.T1) Or (Not m_PdhMode = UnitPdhMode.T1))
        Dim advancedBitsSet As Boolean = m_PortT1BitsEnabled(index)
        Dim disableFramingU As Boolean = m_PortFormat(index) <> XpMode.SFP
        Select Case index
            Case 0
                disablePort = disablePort Or (m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.Saas)
                LineCodeS.valrevexDisableText = disablePort
                LBOS.valrevexDisableText = disablePort
                PdhTimingS.valrevexDisableText = (disablePort And disableFramingU) Or m_PdhTimingDisable Or advancedBitsSet
                FramingS.valrevexDisableText = disablePort        'when off 
                ' The framing combo is shown and its label hidden as a baseline, and
                ' UpdateFramingView below may swap them.
                FramingS.Visible = True
                FramingUS.Visible = False
                LoopbackS.valrevexDisableText = disablePort Or advancedBitsSet
                ForceAisS.valrevexDisableText = LoopbackS.valrevexDisableText
                PRBSTestS.valrevexDisableText = LoopbackS.valrevexDisableText
                ' Pattern, count and insert-error are only forced off here. When the port is
                ' enabled their state is left to UpdateFramingView.
                If (disablePort Or advancedBitsSet) Then
                    PRBSPatternS.valrevexDisableText = True
                    PRBSCountS.valrevexDisableText = True
                    InsertErrorS.Enabled = False
                End If

                AlertEnableS.valrevexDisableText = disablePort Or advancedBitsSet
                T1StatusS.valrevexDisableText = AlertEnableS.valrevexDisableText
                CrcS.valrevexDisableText = T1StatusS.valrevexDisableText
                BpvS.valrevexDisableText = T1StatusS.valrevexDisableText
                ExzS.valrevexDisableText = T1StatusS.valrevexDisableText
                FasS.valrevexDisableText = T1StatusS.valrevexDisableText
                ' Runs after PRBSTest's disable flag is set because UpdateFramingView reads it,
                ' and a disabled test combo turns pattern and count off.
                UpdateFramingView(PRBSTestS)
                ' Framing and line-code dependent state is replayed only when the port is fully
                ' usable. Nothing is passed as the event args.
                If disablePort = False And advancedBitsSet = False Then
                    Framing_TextChanged(FramingS, Nothing)
                    LineCode_TextChanged(LineCodeS, Nothing)
                End If
            Case 1
                LineCodeR.valrevexDisableText = disablePort
                LBOR.valrevexDisableText = disablePort
                PdhTimingR.valrevexDisableText = (disablePort And disableFramingU) Or
                m_PdhTimingDisable Or advancedBitsSet
                FramingR.valrevexDisableText = disablePort
                FramingR.Visible = True
                FramingUR.Visible = False
                LoopbackR.valrevexDisableText = disablePort Or advancedBitsSet
                ForceAisR.valrevexDisableText = LoopbackR.valrevexDisableText
                PRBSTestR.valrevexDisableText = LoopbackR.valrevexDisableText
                If (disablePort Or advancedBitsSet) Then
                    PRBSPatternR.valrevexDisableText = True
                    PRBSCountR.valrevexDisableText = True
                    InsertErrorR.Enabled = False
                End If

                AlertEnableR.valrevexDisableText = disablePort Or advancedBitsSet
                T1StatusR.valrevexDisableText = AlertEnableR.valrevexDisableText
                CrcR.valrevexDisableText = T1StatusR.valrevexDisableText
                BpvR.valrevexDisableText = T1StatusR.valrevexDisableText
                ExzR.valrevexDisableText = T1StatusR.valrevexDisableText
                FasR.valrevexDisableText = T1StatusR.valrevexDisableText
                UpdateFramingView(PRBSTestR)
                If disablePort = False And advancedBitsSet = False Then
                    Framing_TextChanged(FramingR, Nothing)
                    LineCode_TextChanged(LineCodeR, Nothing)
                End If
            Case 2
                LineCodeQ.valrevexDisableText = disablePort
                LBOQ.valrevexDisableText = disablePort
                PdhTimingQ.valrevexDisableText = (disablePort And disableFramingU) Or _
                m_PdhTimingDisable Or advancedBitsSet

                FramingQ.valrevexDisableText = disablePort
                FramingQ.Visible = True
                FramingUQ.Visible = False
                LoopbackQ.valrevexDisableText = disablePort Or advancedBitsSet
                ForceAisQ.valrevexDisableText = LoopbackQ.valrevexDisableText
                PRBSTestQ.valrevexDisableText = LoopbackQ.valrevexDisableText
                If (disablePort Or advancedBitsSet) Then
                    PRBSPatternQ.valrevexDisableText = True
                    PRBSCountQ.valrevexDisableText = True
                    InsertErrorQ.Enabled = False
                End If

                ' For Q and P, AlertEnable follows the PdhTiming rule and stays enabled on SFP
                ' ports, while T1Status and its counters still follow disablePort. For S and R,
                ' AlertEnable follows disablePort.
                AlertEnableQ.valrevexDisableText = (disablePort And disableFramingU) Or advancedBitsSet
                T1StatusQ.valrevexDisableText = disablePort Or advancedBitsSet
                CrcQ.valrevexDisableText = T1StatusQ.valrevexDisableText
                BpvQ.valrevexDisableText = T1StatusQ.valrevexDisableText
                ExzQ.valrevexDisableText = T1StatusQ.valrevexDisableText
                FasQ.valrevexDisableText = T1StatusQ.valrevexDisableText
                UpdateFramingView(PRBSTestQ)
                If disablePort = False And advancedBitsSet = False Then
                    Framing_TextChanged(FramingQ, Nothing)
                    LineCode_TextChanged(LineCodeQ, Nothing)
                End If
            Case 3
                LineCodeP.valrevexDisableText = disablePort
                LBOP.valrevexDisableText = disablePort
                PdhTimingP.valrevexDisableText = (disablePort And disableFramingU) Or _
                m_PdhTimingDisable Or advancedBitsSet

                FramingP.valrevexDisableText = disablePort
                FramingP.Visible = True
                FramingUP.Visible = False
                LoopbackP.valrevexDisableText = disablePort Or advancedBitsSet
                ForceAisP.valrevexDisableText = LoopbackP.valrevexDisableText
                PRBSTestP.valrevexDisableText = LoopbackP.valrevexDisableText
                If (disablePort Or advancedBitsSet) Then
                    PRBSPatternP.valrevexDisableText = True
                    PRBSCountP.valrevexDisableText = True
                    InsertErrorP.Enabled = False
                End If

                AlertEnableP.valrevexDisableText = (disablePort And disableFramingU) Or advancedBitsSet
                T1StatusP.valrevexDisableText = disablePort Or advancedBitsSet
                CrcP.valrevexDisableText = T1StatusP.valrevexDisableText
                BpvP.valrevexDisableText = T1StatusP.valrevexDisableText
                ExzP.valrevexDisableText = T1StatusP.valrevexDisableText
                FasP.valrevexDisableText = T1StatusP.valrevexDisableText
                UpdateFramingView(PRBSTestP)
                If disablePort = False And advancedBitsSet = False Then
                    Framing_TextChanged(FramingP, Nothing)
                    LineCode_TextChanged(LineCodeP, Nothing)
                End If
        End Select
    Catch ex As Exception
        TransferError(ex, Name & ".UpdateT1Ports")
    End Try
End Sub

#End Region


#Region "helper functions"

''' <summary>
''' Works from the port's PRBS test combo. A numeric test value below 2 disables pattern, count and
''' insert-error. A value of exactly 2 swaps the framing combo for its label. For example, 3 leaves
''' the pattern enabled and framing shown. A disabled or empty test combo disables the pattern and
''' keeps framing shown. There is no Try here, so exceptions reach the caller's handler.
''' </summary>
Public Sub UpdateFramingView(ByVal cbPRBSTest As valrevexComboBox)
    Dim disablePRBSPat As Boolean = False
    Dim disableFramingU As Boolean
    Dim disableFraming As Boolean = False
    Dim numPRBS As Integer = 0
    ' AndAlso keeps ValueTag from being called for a disabled combo or empty text.
    If Not cbPRBSTest.valrevexDisableText AndAlso cbPRBSTest.Text <> "" Then
        numPRBS = cbPRBSTest.ValueTag(cbPRBSTest.Text)
        disablePRBSPat = (numPRBS < 2)
        disableFraming = (numPRBS = 2)
    Else
        disablePRBSPat = True
        disableFraming = False
    End If
    '--- we have to open this up so patternAllOnes and Zeros work properly.
    '--- framing should only be disabled in the if clause above, not by the state
    '--- of m_portFormats.  Bug 3464.  
    disableFramingU = m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) <> XpMode.T1
    Select Case cbPRBSTest.valrevexDpArrayIndex
        Case 0
            PRBSPatternS.valrevexDisableText = disablePRBSPat
            PRBSCountS.valrevexDisableText = disablePRBSPat
            InsertErrorS.Enabled = Not disablePRBSPat
            FramingS.Visible = Not disableFraming
            FramingUS.Visible = disableFraming
            FramingS.valrevexDisableText = disableFraming Or disableFramingU
        Case 1
            PRBSPatternR.valrevexDisableText = disablePRBSPat
            PRBSCountR.valrevexDisableText = disablePRBSPat
            InsertErrorR.Enabled = Not disablePRBSPat
            FramingR.Visible = Not disableFraming
            FramingUR.Visible = disableFraming
            FramingR.valrevexDisableText = disableFraming Or disableFramingU
        Case 2
            PRBSPatternQ.valrevexDisableText = disablePRBSPat
            ' Only Q and P do this. When the pattern is enabled on an SFP port, the pattern combo
            ' is replaced by its label.
            If disablePRBSPat = True Then
                PRBSPatternQ.Visible = True
                PRBSPatternQ_Lbl.Visible = False
            Else
                Dim disablePRBSPatU As Boolean = m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP
                PRBSPatternQ.Visible = Not (disablePRBSPatU)
                PRBSPatternQ_Lbl.Visible = disablePRBSPatU
            End If


            PRBSCountQ.valrevexDisableText = disablePRBSPat
            InsertErrorQ.Enabled = Not disablePRBSPat

            ' An SFP port always shows the label reading "Optic" in the control colour, whatever
            ' the PRBS state. Otherwise the label shows "Unframed" only when the test value is 2.
            ' When the label is hidden, its old text and colour are left as they were.
            If m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP Then
                ' hide Framing Combo and show FramingU Label. 
                FramingQ.Visible = False
                FramingUQ.Visible = True
                FramingUQ.BackColor = Color.FromKnownColor(KnownColor.Control)
                FramingUQ.Text = "Optic"
            Else
                FramingQ.Visible = Not disableFraming
                FramingUQ.Visible = disableFraming
                If disableFraming = True Then
                    FramingUQ.BackColor = Color.LightSkyBlue
                    FramingUQ.Text = "Unframed"
                End If

            End If

            ' The combo is also disabled whenever the port is not T1, even if it is visible.
            FramingQ.valrevexDisableText = disableFraming Or disableFramingU
        Case 3
            PRBSPatternP.valrevexDisableText = disablePRBSPat
            If disablePRBSPat = True Then
                PRBSPatternP.Visible = True
                PRBSPatternP_Lbl.Visible = False
            Else
                Dim disablePRBSPatU As Boolean = m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP
                PRBSPatternP.Visible = Not (disablePRBSPatU)
                PRBSPatternP_Lbl.Visible = disablePRBSPatU
            End If

            PRBSCountP.valrevexDisableText = disablePRBSPat
            InsertErrorP.Enabled = Not disablePRBSPat

            If m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP Then
                ' hide Framing Combo and show FramingU Label. 
                FramingP.Visible = False
                FramingUP.Visible = True
                FramingUP.BackColor = Color.FromKnownColor(KnownColor.Control)
                FramingUP.Text = "Optic"
            Else
                FramingP.Visible = Not disableFraming
                FramingUP.Visible = disableFraming
                If disableFraming = True Then
                    FramingUP.BackColor = Color.LightSkyBlue
                    FramingUP.Text = "Unframed"
                End If

            End If

            FramingP.valrevexDisableText = disableFraming Or disableFramingU
    End Select
End Sub


Private Sub PRBSTest_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Try
        Dim ctrl As valrevexComboBox = DirectCast(sender, valrevexComboBox)
        ' Empty text means nothing is selected yet, so the framing view is not recalculated.
        If ctrl.Text = "" Then Return
        UpdateFramingView(ctrl)
    Catch ex As Exception
        TransferError(ex, Name & ".PRBSTest_TextChanged")
    End Try

End Sub

'NOTE: All these functions are subroutines that take the sender valrevexCombobox and send it to the next function. 
'      each function represents each valrevexCombobox invoking the changed on click event
'      the function called onwards iterates through each of the possible option combinations 
Private Sub ForceAis_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles ForceAisP.OnCbValueChanged, ForceAisQ.OnCbValueChanged, ForceAisR.OnCbValueChanged, ForceAisS.OnCbValueChanged
    Try
        ' Passes the port's other two test combos, so a ForceAis choice can reset Loopback and
        ' PRBSTest.
        Select Case cb.valrevexDpArrayIndex
            Case 0
                UpdateTests(cb, LoopbackS, PRBSTestS)
            Case 1
                UpdateTests(cb, LoopbackR, PRBSTestR)
            Case 2
                UpdateTests(cb, LoopbackQ, PRBSTestQ)
            Case 3
                UpdateTests(cb, LoopbackP, PRBSTestP)
        End Select
    Catch ex As Exception
        TransferError(ex, Name & ".ForceAis_OnCbValueChanged")
    End Try

End Sub

''' <summary>
''' Makes the three test combos of a port exclude each other. When cb's numeric value is above 1,
''' each other combo that has a selection is set back to index 0. The check against 0 skips writing
''' an index that is already 0. An empty cb text does nothing.
''' </summary>
Private Sub UpdateTests(ByVal cb As valrevexComboBox, ByVal cbTest1 As valrevexComboBox, ByVal cbTest2 As valrevexComboBox)
    Try
        If cb.Text = "" Then
            Return
        End If
        Dim newVal As Integer = cb.ValueTag(cb.Text)
        If newVal > 1 Then
            If cbTest1.SelectedValue IsNot Nothing Then
                If cbTest1.SelectedIndex <> 0 Then
                    cbTest1.SelectedIndex = 0
                End If
            End If
            If cbTest2.SelectedValue IsNot Nothing Then
                If cbTest2.SelectedIndex <> 0 Then
                    cbTest2.SelectedIndex = 0
                End If
            End If
        End If
    Catch ex As Exception
        TransferError(ex, Name & ".UpdateTests")
    End Try
End Sub

Private Sub PRBSTest_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles PRBSTestP.OnCbValueChanged, PRBSTestQ.OnCbValueChanged, PRBSTestR.OnCbValueChanged, PRBSTestS.OnCbValueChanged
    Try
        ' Same port mapping as ForceAis. A PRBS test choice resets that port's ForceAis and
        ' Loopback.
        Select Case cb.valrevexDpArrayIndex
            Case 0
                UpdateTests(cb, ForceAisS, LoopbackS)
            Case 1
                UpdateTests(cb, ForceAisR, LoopbackR)
            Case 2
                UpdateTests(cb, ForceAisQ, LoopbackQ)
            Case 3
                UpdateTests(cb, ForceAisP, LoopbackP)
        End Select
    Catch ex As Exception
        TransferError(ex, Name & ".PRBSTest_OnCbValueChanged")
    End Try
End Sub

Private Sub Loopback_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles LoopbackP.OnCbValueChanged, LoopbackQ.OnCbValueChanged, LoopbackR.OnCbValueChanged, LoopbackS.OnCbValueChanged
    Try
        ' A loopback choice resets that port's ForceAis and PRBSTest through the same rule.
        Select Case cb.valrevexDpArrayIndex
            Case 0
                UpdateTests(cb, ForceAisS, PRBSTestS)
            Case 1
                UpdateTests(cb, ForceAisR, PRBSTestR)
            Case 2
                UpdateTests(cb, ForceAisQ, PRBSTestQ)
            Case 3
                UpdateTests(cb, ForceAisP, PRBSTestP)
        End Select
    Catch ex As Exception
        TransferError(ex, Name & ".Loopback_OnCbValueChanged")
    End Try
End Sub

''' <summary>
''' Runs on DropDown and rebuilds the list each time it opens. Select Case takes the first match, so
''' the do-not-use entry and this box's own text are kept even if another port shows them.
''' Priorities shown by R, Q or P are left out. For example, with priorities A, B, C and D, S on A,
''' R on B and P on C, S lists A and D.
''' </summary>
Private Sub PdhTimingS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdhTimingS.DropDown
    Try
        'NOTE:
        'If anyone can figure out how to display the dropdown arrow without a mouse entering the control, 
        'you would probably want to use the DropDown and DropDownclosed events and skip the SelectedIndexChanged completely.
        If PdhTimingS IsNot Nothing AndAlso PdhTimingS.Text <> "" _
            AndAlso ValidPrioritiesArray IsNot Nothing Then

            If PdhTimingS.Items.Count > 0 Then
                ' The list is emptied first so repeated openings do not add duplicates.
                PdhTimingS.Items.Clear()
            End If
            For Each item As String In ValidPrioritiesArray
                Select Case item
                    Case msgDoNotUse
                        PdhTimingS.Items.Add(item)
                    Case PdhTimingS.Text
                        PdhTimingS.Items.Add(item)
                    'Case ports pending
                    Case PdhTimingR.Text
                        'do nothing
                    Case PdhTimingQ.Text
                        'do nothing
                    Case PdhTimingP.Text
                        'do nothing
                    Case Else
                        PdhTimingS.Items.Add(item)
                End Select

            Next
        End If

    Catch ex As Exception
        TransferError(ex, Name & ".PdhTimingS_DropDown")
    End Try
End Sub
''' <summary>
''' Mirrors the S handler: it keeps do-not-use and R's own text, and leaves out what S, Q and P
''' show.
''' </summary>
Private Sub PdhTimingR_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdhTimingR.DropDown
    Try
        'NOTE:
        'If anyone can figure out how to display the dropdown arrow without a mouse entering the control, 
        'you would probably want to use the DropDown and DropDownclosed events and skip the SelectedIndexChanged completely.
        If PdhTimingR IsNot Nothing AndAlso PdhTimingR.Text <> "" _
            AndAlso ValidPrioritiesArray IsNot Nothing Then

            If PdhTimingR.Items.Count > 0 Then
                PdhTimingR.Items.Clear()
            End If
            For Each item As String In ValidPrioritiesArray
                Select Case item
                    Case msgDoNotUse
                        PdhTimingR.Items.Add(item)
                    Case PdhTimingR.Text
                        PdhTimingR.Items.Add(item)
                    Case PdhTimingS.Text
                        'do nothing
                    'Case ports pending
                    Case PdhTimingQ.Text
                        'do nothing
                    Case PdhTimingP.Text
                        'do nothing
                    Case Else
                        PdhTimingR.Items.Add(item)
                End Select

            Next
        End If

    Catch ex As Exception
        TransferError(ex, Name & ".PdhTimingR_DropDown")
    End Try
End Sub

#End Region

End Class
