#Region " Imported Namespaces "
Imports VALREVEX
Imports VALREVEX.Service.Extensions
Imports ValrevexObjects
Imports ValrevexControls
#End Region

Partial Public Class CDAXv3
    Inherits UnitBaseControl

#Region " UpdateT1Ports "
    ''' <summary>
    ''' Display and enabling logic for T1E1, SFP and AUTO ports
    ''' </summary>
    ''' <param name="index"></param>
    ''' <remarks></remarks>
    Public Sub UpdateT1Ports(ByVal index As Integer)
        Try
            '' Disabled logic:
            '' I'd like to disable these fields for non-active ports.
            '' For T1E1 and SFP ports, disabled when ALL of the following are true:
            ''      Port format = SFP OR Port format = T1E1 
            ''      and PDH mode OFF

            ''   Additionally, disabled when:
            ''      Port format = SFP AND PDH Mode ON 

            ''   Additionally, When  Mode = T1E1, the following are disabled only when T1E1 is OFF
            ''      and PDH mode OFF

            ''   Additonally, when comm port is disabled, disable everything

            Dim PortMode As XpMode = m_PortFormat(index)
            Dim T1Disabled As Boolean = (PortMode <> XpMode.T1E1) Or (m_PdhMode = UnitPdhMode.None)
            '' Disabled when the port is doing bits.
            Dim PortDisabled As Boolean = m_PortT1BitsEnabled(index)
            ' TimingDisabled is false only for SFP ports, so timing can stay editable on an
            ' optical port even while T1Disabled is set.
            Dim TimingDisabled As Boolean = (PortMode <> XpMode.SFP)

            ' The index picks the port: 0 is S, 1 is R, 2 is Q and 3 is P. Any other value matches
            ' no case and changes no per-port control.
            Select Case index
                Case 0
                    '' Linecode behaves different if board is E1
                    T1Disabled = T1Disabled Or (m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.Saas)

                    LineCodeS.valrevexDisableText = T1Disabled
                    LBOS.valrevexDisableText = T1Disabled
                    ' Example: an SFP port with PDH off has T1Disabled True and TimingDisabled
                    ' False, so the first term is False and timing is enabled unless
                    ' m_PdhTimingDisable or PortDisabled is set.
                    PdhTimingS.valrevexDisableText = (T1Disabled And TimingDisabled) Or m_PdhTimingDisable Or PortDisabled
                    FramingS.valrevexDisableText = T1Disabled
                    FramingS.Visible = True
                    FramingUS.Visible = False
                    LoopbackS.valrevexDisableText = T1Disabled Or PortDisabled
                    ForceAisS.valrevexDisableText = LoopbackS.valrevexDisableText           'NOTE this is a trick! those are mutually exclusive and same logic applies
                    PRBSTestS.valrevexDisableText = LoopbackS.valrevexDisableText          'NOTE this is the same trick!
                    '' [Bug 5837] Added a test loop back mode. Doesn't care about anything else.
                    If (T1Disabled Or PortDisabled) Then
                        ' These fields are only ever forced on here. UpdateFramingView at the end
                        ' of this case sets them again from the selected test, and a disabled test
                        ' counts as BER there, so both paths agree.
                        PRBSPatternS.valrevexDisableText = True
                        PRBSCountS.valrevexDisableText = True
                        PRBSStatusS.valrevexDisableText = True
                        InsertErrorS.Enabled = False
                    End If

                    AlertEnableS.valrevexDisableText = T1Disabled Or PortDisabled
                    T1StatusS.valrevexDisableText = AlertEnableS.valrevexDisableText
                    CrcS.valrevexDisableText = T1StatusS.valrevexDisableText
                    BpvS.valrevexDisableText = T1StatusS.valrevexDisableText
                    ExzS.valrevexDisableText = T1StatusS.valrevexDisableText
                    FasS.valrevexDisableText = T1StatusS.valrevexDisableText

                    ' This must follow the PRBSTest assignment above, because UpdateFramingView
                    ' reads that disable state. It also overrides the framing visibility and
                    ' disable state set above, using the bit test and the port format.
                    UpdateFramingView(PRBSTestS)

                    '' Don't update qualified controls if we just disabled them
                    If Not (T1Disabled Or PortDisabled) Then
                        ' This runs after UpdateFramingView so that Framing_TextChanged sees the
                        ' final framing visibility when it sets CRC.
                        Framing_TextChanged(FramingS, Nothing)
                        LineCode_TextChanged(LineCodeS, Nothing)
                    End If

                Case 1

                    LineCodeR.valrevexDisableText = T1Disabled
                    LBOR.valrevexDisableText = T1Disabled
                    PdhTimingR.valrevexDisableText = (T1Disabled And TimingDisabled) Or m_PdhTimingDisable Or PortDisabled
                    FramingR.valrevexDisableText = T1Disabled
                    FramingR.Visible = True
                    FramingUR.Visible = False
                    LoopbackR.valrevexDisableText = T1Disabled Or PortDisabled
                    ForceAisR.valrevexDisableText = LoopbackR.valrevexDisableText
                    PRBSTestR.valrevexDisableText = LoopbackR.valrevexDisableText
                    '' [Bug 5837] Added a test loop back mode. Doesn't care about anything else.
                    If (T1Disabled Or PortDisabled) Then
                        PRBSPatternR.valrevexDisableText = True
                        PRBSCountR.valrevexDisableText = True
                        PRBSStatusR.valrevexDisableText = True
                        InsertErrorR.Enabled = False
                    End If

                    AlertEnableR.valrevexDisableText = T1Disabled Or PortDisabled
                    T1StatusR.valrevexDisableText = AlertEnableR.valrevexDisableText
                    CrcR.valrevexDisableText = T1StatusR.valrevexDisableText
                    BpvR.valrevexDisableText = T1StatusR.valrevexDisableText
                    ExzR.valrevexDisableText = T1StatusR.valrevexDisableText
                    FasR.valrevexDisableText = T1StatusR.valrevexDisableText

                    UpdateFramingView(PRBSTestR)

                    '' Don't update qualified controls if we just disabled them
                    If Not (T1Disabled Or PortDisabled) Then
                        Framing_TextChanged(FramingR, Nothing)
                        LineCode_TextChanged(LineCodeR, Nothing)
                    End If

                Case 2

                    LineCodeQ.valrevexDisableText = T1Disabled
                    LBOQ.valrevexDisableText = T1Disabled
                    PdhTimingQ.valrevexDisableText = (T1Disabled And TimingDisabled) Or m_PdhTimingDisable Or PortDisabled
                    FramingQ.valrevexDisableText = T1Disabled
                    FramingQ.Visible = True
                    FramingUQ.Visible = False
                    LoopbackQ.valrevexDisableText = T1Disabled Or PortDisabled
                    ForceAisQ.valrevexDisableText = LoopbackQ.valrevexDisableText
                    PRBSTestQ.valrevexDisableText = LoopbackQ.valrevexDisableText
                    '' [Bug 5837] Added a test loop back mode. Doesn't care about anything else.
                    If (T1Disabled Or PortDisabled) Then
                        PRBSPatternQ.valrevexDisableText = True
                        PRBSCountQ.valrevexDisableText = True
                        PRBSStatusQ.valrevexDisableText = True
                        InsertErrorQ.Enabled = False
                    End If

                    ' On ports Q and P the alert uses (T1Disabled And TimingDisabled), so an SFP
                    ' port keeps its alert enabled while its T1 status fields stay disabled.
                    AlertEnableQ.valrevexDisableText = (T1Disabled And TimingDisabled) Or PortDisabled            '' disbale T1 status boxes when port format = optics(SFP)
                    T1StatusQ.valrevexDisableText = T1Disabled Or PortDisabled
                    CrcQ.valrevexDisableText = T1StatusQ.valrevexDisableText
                    BpvQ.valrevexDisableText = T1StatusQ.valrevexDisableText
                    ExzQ.valrevexDisableText = T1StatusQ.valrevexDisableText
                    FasQ.valrevexDisableText = T1StatusQ.valrevexDisableText

                    UpdateFramingView(PRBSTestQ)

                    '' Don't update qualified controls if we just disabled them
                    If Not (T1Disabled Or PortDisabled) Then
                        Framing_TextChanged(FramingQ, Nothing)
                        LineCode_TextChanged(LineCodeQ, Nothing)
                    End If

                Case 3

                    LineCodeP.valrevexDisableText = T1Disabled
                    LBOP.valrevexDisableText = T1Disabled
                    PdhTimingP.valrevexDisableText = (T1Disabled And TimingDisabled) Or m_PdhTimingDisable Or PortDisabled
                    FramingP.valrevexDisableText = T1Disabled
                    FramingP.Visible = True
                    FramingUP.Visible = False
                    LoopbackP.valrevexDisableText = T1Disabled Or PortDisabled
                    ForceAisP.valrevexDisableText = LoopbackP.valrevexDisableText
                    PRBSTestP.valrevexDisableText = LoopbackP.valrevexDisableText
                    '' [Bug 5837] Added a test loop back mode. Doesn't care about anything else.
                    If (T1Disabled Or PortDisabled) Then
                        PRBSPatternP.valrevexDisableText = True
                        PRBSCountP.valrevexDisableText = True
                        PRBSStatusP.valrevexDisableText = True
                        InsertErrorP.Enabled = False
                    End If

                    AlertEnableP.valrevexDisableText = (T1Disabled And TimingDisabled) Or PortDisabled       '' disbale T1 status boxes when port format = optics(SFP)
                    T1StatusP.valrevexDisableText = T1Disabled Or PortDisabled
                    CrcP.valrevexDisableText = T1StatusP.valrevexDisableText
                    BpvP.valrevexDisableText = T1StatusP.valrevexDisableText
                    ExzP.valrevexDisableText = T1StatusP.valrevexDisableText
                    FasP.valrevexDisableText = T1StatusP.valrevexDisableText

                    UpdateFramingView(PRBSTestP)

                    '' Don't update qualified controls if we just disabled them
                    If Not (T1Disabled Or PortDisabled) Then
                        Framing_TextChanged(FramingP, Nothing)
                        LineCode_TextChanged(LineCodeP, Nothing)
                    End If
            End Select

            ' The timing datapoint is rebound only with new E1 firmware and bit 0 of m_UnitSetup
            ' set.
            If UsingNewE1Firmware And ((m_UnitSetup And 1) = 1) Then
                ' The array order matches index 0 to 3 (S, R, Q, P). An index outside that range
                ' throws, and the error is reported by TransferError.
                Dim cbTiming As valrevexComboBox = New valrevexComboBox() {PdhTimingS, PdhTimingR, PdhTimingQ, PdhTimingP}(index)

                ' The mask &HC6 keeps bits 1, 2, 6 and 7. Example: m_UnitSetup = &HC5 gives &HC5
                ' And &HC6 = &HC4.
                Select Case (m_UnitSetup And &HC6)
                    ' Timing is display-only on every port.
                    Case &HC0
                        cbTiming.valrevexDpName = "PdhTimingDisplayOnly"
                    ' S and R stay editable, and Q and P become display-only only while their
                    ' format is T1E1.
                    Case &HC4
                        ' user can change E1 timing as master, but they can't change T1
                        If (index = 0) Or (index = 1) Then
                            cbTiming.valrevexDpName = "PdhTiming"
                        Else
                            cbTiming.valrevexDpName = "PdhTiming"
                            If (m_PortFormat(index) = XpMode.T1E1) Then
                                cbTiming.valrevexDpName = "PdhTimingDisplayOnly"
                            Else
                                cbTiming.valrevexDpName = "PdhTiming"
                            End If
                        End If
                    ' S and R are display-only, and Q and P stay editable.
                    Case &H84
                        ' T1 paddle T1 only, (T1 layer 3)
                        If (index = 0) Or (index = 1) Then
                            cbTiming.valrevexDpName = "PdhTimingDisplayOnly"
                        Else
                            cbTiming.valrevexDpName = "PdhTiming"
                        End If
                    Case Else
                        cbTiming.valrevexDpName = "PdhTiming"
                End Select

                ' Reset comes before Init so that Init binds to the datapoint name chosen above.
                With cbTiming
                    ' Reset and Init are private implementations of the datapoint controls: called the way the host calls them.
                    .GetType().GetMethod("Reset", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(cbTiming, Nothing)  '' remove dependents
                    DirectCast(cbTiming, valrevexCustomControl).Init(Unit, Nothing)            '' reinitialize dependents
                End With
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateT1Ports")
        End Try
    End Sub
#End Region

#Region " UpdateFramingView & PRBSTest_DropDown "
    ''' <summary>
    ''' Sets the PRBS pattern, count, status, error insert and framing view for the port in
    ''' valrevexDpArrayIndex. Tags 0 and 1 are BER tests and tag 2 is the bit test. With tag 3 or
    ''' above both flags stay False, so the PRBS fields are enabled and framing is shown.
    ''' </summary>
    Public Sub UpdateFramingView(ByVal cbPRBSTest As valrevexComboBox)
        '' Det to true if 133T type tests going on (formally BER/BERT testing).
        ''  uses PRBS patter, framing, etc.
        Dim bBerT As Boolean = False
        '' Where the OSN/LTU777 test is going on. These tests only pay attention to
        ''  the frame pattern.
        Dim bBitT As Boolean = False
        Dim nValue As Integer = 0

        If Not cbPRBSTest.valrevexDisableText AndAlso (cbPRBSTest.Text <> "") Then
            nValue = cbPRBSTest.ValueTag(cbPRBSTest.Text)
            '' the first to items (0,1) are for the berT tests. If not them, ITU-T 0666 or GR82
            '' 2 is for BitT tests and is an int not a bool so compare it =, not <

            bBerT = (nValue < 2)
            bBitT = (nValue = 2)
        Else
            '' Disabled is the default found on load. Formally No / QRSS. These too are berT patterns.
            bBerT = True
            bBitT = False
        End If

        ' Any format other than T1E1 disables framing whatever test is selected.
        Dim bAsFxo As Boolean = (m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) <> XpMode.T1E1)
        Select Case cbPRBSTest.valrevexDpArrayIndex
            Case 0
                PRBSPatternS.valrevexDisableText = bBerT
                PRBSCountS.valrevexDisableText = bBerT
                PRBSStatusS.valrevexDisableText = bBerT
                InsertErrorS.Enabled = Not bBerT

                ' The framing combo and the unframed label swap, so exactly one of them is
                ' visible.
                FramingS.Visible = Not bBitT
                FramingUS.Visible = bBitT
                FramingS.valrevexDisableText = bBitT Or bAsFxo
            Case 1
                PRBSPatternR.valrevexDisableText = bBerT
                PRBSCountR.valrevexDisableText = bBerT
                PRBSStatusR.valrevexDisableText = bBerT
                InsertErrorR.Enabled = Not bBerT

                FramingR.Visible = Not bBitT
                FramingUR.Visible = bBitT
                FramingR.valrevexDisableText = bBitT Or bAsFxo
            Case 2
                PRBSPatternQ.valrevexDisableText = bBerT
                ' On Q and P, an SFP port running a non-BER test shows a label in place of the
                ' pattern combo.
                If bBerT Then
                    PRBSPatternQ.Visible = True
                    PRBSPatternQ_Lbl.Visible = False
                Else
                    Dim bSfpPort As Boolean = (m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP)
                    PRBSPatternQ.Visible = Not bSfpPort
                    PRBSPatternQ_Lbl.Visible = bSfpPort
                End If
                PRBSCountQ.valrevexDisableText = bBerT
                PRBSStatusQ.valrevexDisableText = bBerT
                InsertErrorQ.Enabled = Not bBerT

                ' An SFP port always shows the "Optic" label in place of framing, whatever the
                ' test. The framing combo still gets its disable state below.
                If (m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP) Then
                    FramingQ.Visible = False
                    FramingUQ.Visible = True
                    FramingUQ.BackColor = Drawing.SystemColors.Control
                    FramingUQ.Text = "Optic"

                Else
                    FramingQ.Visible = Not bBitT
                    FramingUQ.Visible = bBitT
                    ' The label text is only rewritten for the bit test; otherwise the label is
                    ' hidden.
                    If (bBitT) Then
                        FramingUQ.BackColor = Drawing.Color.LightSkyBlue
                        FramingUQ.Text = "Unframed"
                    End If
                End If

                FramingQ.valrevexDisableText = bBitT Or bAsFxo
            Case 3
                PRBSPatternP.valrevexDisableText = bBerT
                If bBerT Then
                    PRBSPatternP.Visible = True
                    PRBSPatternP_Lbl.Visible = False
                Else
                    Dim bSfpPort As Boolean = (m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP)
                    PRBSPatternP.Visible = Not bSfpPort
                    PRBSPatternP_Lbl.Visible = bSfpPort
                End If
                PRBSCountP.valrevexDisableText = bBerT
                PRBSStatusP.valrevexDisableText = bBerT
                InsertErrorP.Enabled = Not bBerT

                '' [Bug 12004]: "PBSN, GR82 and OC48 signals should not expose "Framing""
                If (m_PortFormat(cbPRBSTest.valrevexDpArrayIndex) = XpMode.SFP) Then
                    FramingP.Visible = False
                    FramingUP.Visible = True
                    FramingUP.BackColor = Drawing.SystemColors.Control
                    FramingUP.Text = "Optic"

                Else
                    FramingP.Visible = Not bBitT
                    FramingUP.Visible = bBitT
                    If (bBitT) Then
                        FramingUP.BackColor = Drawing.Color.LightSkyBlue
                        FramingUP.Text = "Unframed"
                    End If
                End If

                FramingP.valrevexDisableText = bBitT Or bAsFxo
        End Select
    End Sub

    Private Sub PRBSTest_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim cbPRBSTest As valrevexComboBox = CType(sender, valrevexComboBox)

            ' Empty text is skipped, so clearing the combo keeps the current view instead of
            ' falling back to the BER defaults that UpdateFramingView uses for blank text.
            If (cbPRBSTest.Text <> "") Then
                UpdateFramingView(cbPRBSTest)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".PRBSTest_TextChanged")
        End Try
    End Sub
#End Region

#Region "Pdh Timing"
    'T1 TIMING FROM STREAMBASIC
    ' [-1] [Default value - used to initialize the array list]
    '   [0] LTU
    '   [1] Internal
    '   [2] Composite Clock
    '   [3] COM 1
    '   [4] COM 2
    '   [5] AUX 1
    '   [6] AUX 2
    '   [7] Reference
    '   [8] NTP
    ' TIU TIMING FROM SPECTRAD
    '   [0] FREE_RUN
    '   [1] LINE_1
    '   [2] LINE_2
    '   [3] LIU_1
    '   [4] LIU_2
    '   [5] DQDB_1
    '   [6] DQDB_2
    '   [7] NA8m
    '   [8] UTP
    '   [9] COMPOSITE
    '   [10] INTERNAL
    '' Addins are everything after RTS_PORT_TIMING_INT_8M until Composite.
    Private Sub PdhTimingS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdhTimingS.DropDown
        ' Rebuilds this port's timing list from ValidPrioritiesArray, leaving out any source
        ' already chosen by another port, so a source is held by at most one port. The case order
        ' matters because Select Case takes the first match: msgDoNotUse is always kept, and this
        ' port's own choice is matched before the other ports' choices. Example: with S =
        ' "Internal" and R = "LTU", S lists "Internal" but not "LTU".
        Try
            If (Object.ReferenceEquals(PdhTimingS, Nothing)) Then
                Exit Sub
            End If

            ' A blank selection exits before the list is cleared, so an unset port keeps its
            ' previous items.
            If (PdhTimingS.Text = "") Then
                Exit Sub
            End If

            ' With no priorities loaded, the list is left untouched.
            If (ValidPrioritiesArray Is Nothing) Then
                Exit Sub
            End If

            If (PdhTimingS.Items.Count > 0) Then
                PdhTimingS.Items.Clear()
            End If

            For Each Item As String In ValidPrioritiesArray
                Select Case Item
                    Case msgDoNotUse
                        PdhTimingS.Items.Add(Item)
                    Case PdhTimingS.Text
                        PdhTimingS.Items.Add(Item)
                    Case PdhTimingR.Text
                    Case PdhTimingQ.Text
                    Case PdhTimingP.Text
                    Case Else
                        PdhTimingS.Items.Add(Item)
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".PdhTimingS_DropDown")
        End Try
    End Sub

    Private Sub PdhTimingR_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdhTimingR.DropDown
        ' Same rule as for port S, seen from port R: its own choice is kept, and any source chosen
        ' by S, Q or P is left out.
        Try
            If (Object.ReferenceEquals(PdhTimingR, Nothing)) Then
                Exit Sub
            End If

            If (PdhTimingR.Text = "") Then
                Exit Sub
            End If

            If (ValidPrioritiesArray Is Nothing) Then
                Exit Sub
            End If

            If (PdhTimingR.Items.Count > 0) Then
                PdhTimingR.Items.Clear()
            End If

            For Each Item As String In ValidPrioritiesArray
                Select Case Item
                    Case msgDoNotUse
                        PdhTimingR.Items.Add(Item)
                    Case PdhTimingR.Text
                        PdhTimingR.Items.Add(Item)
                    Case PdhTimingS.Text    'master
                    Case PdhTimingQ.Text
                    Case PdhTimingP.Text
                    Case Else
                        PdhTimingR.Items.Add(Item)
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".PdhTimingR_DropDown")
        End Try
    End Sub

    Private Sub PdhTimingQ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdhTimingQ.DropDown
        ' Same rule for port Q.
        Try
            If (Object.ReferenceEquals(PdhTimingQ, Nothing)) Then
                Exit Sub
            End If

            If (PdhTimingQ.Text = "") Then
                Exit Sub
            End If

            If (ValidPrioritiesArray Is Nothing) Then
                Exit Sub
            End If

            If (PdhTimingQ.Items.Count > 0) Then
                PdhTimingQ.Items.Clear()
            End If

            For Each Item As String In ValidPrioritiesArray
                Select Case Item
                    Case msgDoNotUse
                        PdhTimingQ.Items.Add(Item)
                    Case PdhTimingQ.Text
                        PdhTimingQ.Items.Add(Item)
                    Case PdhTimingR.Text
                    Case PdhTimingS.Text    'master
                    Case PdhTimingP.Text
                    Case Else
                        PdhTimingQ.Items.Add(Item)
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".PdhTimingQ_DropDown")
        End Try
    End Sub

    Private Sub PdhTimingP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdhTimingP.DropDown
        ' Same rule for port P.
        Try
            If (Object.ReferenceEquals(PdhTimingP, Nothing)) Then
                Exit Sub
            End If

            If (PdhTimingP.Text = "") Then
                Exit Sub
            End If

            If (ValidPrioritiesArray Is Nothing) Then
                Exit Sub
            End If

            If (PdhTimingP.Items.Count > 0) Then
                PdhTimingP.Items.Clear()
            End If

            For Each Item As String In ValidPrioritiesArray
                Select Case Item
                    Case msgDoNotUse
                        PdhTimingP.Items.Add(Item)
                    Case PdhTimingP.Text
                        PdhTimingP.Items.Add(Item)
                    Case PdhTimingR.Text
                    Case PdhTimingQ.Text
                    Case PdhTimingS.Text    ' master
                    Case Else
                        PdhTimingP.Items.Add(Item)
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".PdhTimingP_DropDown")
        End Try
    End Sub
#End Region

#Region " Framing TextChanged "
    Private Sub Framing_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FramingP.TextChanged, FramingQ.TextChanged, FramingR.TextChanged, FramingS.TextChanged, FramingP.VisibleChanged, FramingQ.VisibleChanged, FramingR.VisibleChanged, FramingS.VisibleChanged
        Try
            '' Handle Framing events
            Dim cbFraming As valrevexComboBox = CType(sender, valrevexComboBox)
            '' Lets everyone driving the format array know what the current format is.
            ''   SFP / T1E1 / AUT1E1
            ''
            '' If it is not T1 then kick out now
            If (m_PortFormat(cbFraming.valrevexDpArrayIndex) <> CDAXv3.XpMode.T1E1) Then
                Exit Sub
            End If

            '' If PDH mode is not on, then kick out now
            If (m_PdhMode = UnitPdhMode.None) Then
                Exit Sub
            End If

            '' If default value or no value, kick out now
            If (cbFraming.Text = "") Then
                Exit Sub
            End If

            '' We know from above that PDH is on and Port is set to XpMode.T1E1.
            '' Now here is a twist. Paddle commands Select PDH and Select T1E1 are sent in random order.
            '' Since PDH is a global option and T1E1 is per port, we might find ourselves into a situation
            '' where Select PDH hasn't arrived, or has, but Select T1E1 is still NOT BEING SENT, POSSIBLY DUE TO AN OUTSTANDING QUESTION. 
            '' So a flag, m_PortT1BitsEnabled, is used, as if set, we know that PDH is on && T1E1 is on.  If either is off,
            '' then we need to check the status of the format.

            Dim index As Integer = cbFraming.ValueTag(cbFraming.Text)
            ' Example: a visible framing combo with tag 2 disables CRC. When the combo is hidden,
            ' the tag alone never disables it, and only a port doing bits does.
            Dim disabled As Boolean = (cbFraming.Visible And (index = 2)) Or m_PortT1BitsEnabled(cbFraming.valrevexDpArrayIndex)
            ''                             ^                  ^              ^
            ''                             |                  |              |-- Port is doing bits
            ''                             |                  |-- Test for combo face value (bert or bitt?)
            ''                             |-- Only qualified when visible

            Select Case cbFraming.valrevexDpArrayIndex
                Case 0
                    CrcS.valrevexDisableText = disabled
                Case 1
                    CrcR.valrevexDisableText = disabled
                Case 2
                    CrcQ.valrevexDisableText = disabled
                Case 3
                    CrcP.valrevexDisableText = disabled
            End Select

            '' To make any of these fields disabled, ALL ports MUST be disabled.
            '' To be enabled, any port can be enabled.

            If (AllPortsDisabled()) Then
                lblCrc.Enabled = True
            Else
                lblCrc.Enabled = Not (CrcS.valrevexDisableText And CrcR.valrevexDisableText And CrcQ.valrevexDisableText And CrcP.valrevexDisableText)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".Framing_TextChanged")
        End Try
    End Sub
#End Region

#Region " LineCode TextChanged "
    Private Sub LineCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineCodeP.TextChanged, LineCodeQ.TextChanged, LineCodeR.TextChanged, LineCodeS.TextChanged
        Try
            '' Handle line code events
            Dim cbLineCode As valrevexComboBox = CType(sender, valrevexComboBox)

            If (cbLineCode.Text = "") Then
                Exit Sub
            End If

            ' A disabled line code leaves EXZ as UpdateT1Ports set it.
            If (cbLineCode.valrevexDisableText = True) Then
                Exit Sub
            End If

            Dim index As Integer = cbLineCode.ValueTag(cbLineCode.Text)
            ' Example: tag 2 on a port not doing bits enables EXZ, while tags 0 and 1 disable it.
            Dim disabled As Boolean = (index < 2) Or m_PortT1BitsEnabled(cbLineCode.valrevexDpArrayIndex)
            ''                             ^           ^
            ''                             |           |-- Port is doing bits
            ''                             |-- Looking for combo 0 or 1

            Select Case cbLineCode.valrevexDpArrayIndex
                Case 0
                    ExzS.valrevexDisableText = disabled
                Case 1
                    ExzR.valrevexDisableText = disabled
                Case 2
                    ExzQ.valrevexDisableText = disabled
                Case 3
                    ExzP.valrevexDisableText = disabled
            End Select

            '' To make any of these fields disabled, ALL ports MUST be disabled.
            '' To be enabled, any port can be enabled.

            If (AllPortsDisabled()) Then
                lblExz.Enabled = True
            Else
                lblExz.Enabled = Not (ExzS.valrevexDisableText And ExzR.valrevexDisableText And ExzQ.valrevexDisableText And ExzP.valrevexDisableText)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".LineCode_TextChanged")
        End Try
    End Sub

#End Region

#Region " AllpPortsDisabled "
    Private Function AllPortsDisabled() As Boolean
        '' This is a universal tool used to determine if an action that qualifies all 4 ports
        '' is within the qualification of the fields. For example, in the case of Framing_TextChanged,
        '' LineCode_TextChanged, AllPortsDisabled() is used to determine if all framing is to be diabled.
        '' This is not port specific. At present time, used only in LineCode_TextChanged and Framing_TextChanged.

        '' If the PdhMode is on 
        '' and no Ports are doing T1E1
        '' THEN
        '' TRUE!

        Try
            ' With PDH off this returns False, so the shared labels follow the per-port fields.
            If (m_PdhMode = UnitPdhMode.None) Then
                Return (False)
            Else
                Dim index = 0
                Do While (index <= 3)
                    If (m_PortFormat(index) = CDAXv3.XpMode.T1E1) Then
                        Return (False)
                    End If
                    index += 1
                Loop
            End If
        Catch

        End Try
        ' This is reached when PDH is on and none of ports 0 to 3 is T1E1, or when the scan
        ' throws.
        Return (True)
    End Function

#End Region

#Region " PRBS Test"
    ''' <summary>
    ''' Takes the allowed values and tags from port Q or, failing that, port P, whichever has a
    ''' group index above 0. The index is passed as one less. If neither qualifies, the arrays are
    ''' left unchanged.
    ''' </summary>
    Private Sub LoadPrbsTestArray()
        '' Raised in FillRcvCtrlModeArray.
        '' All 4 ports will have the same option selections. We can therefore populate
        '' our array from the first active port!
        '' NOTE: if the PRBS Test is changed, the latter numbers (tags) may not be the same!
        Try
            If (PRBSTestQ.valrevexGrpIndex <= 0) And (PRBSTestP.valrevexGrpIndex <= 0) Then Exit Sub

            Dim dp As Global.VALREVEX.Service.Data.IDatapoint = Nothing
            If PRBSTestQ.valrevexGrpIndex > 0 Then
                dp = Unit.DatapointByName(PRBSTestQ.valrevexGrpIndex - 1, PRBSTestQ.valrevexDpName)
            ElseIf PRBSTestP.valrevexGrpIndex > 0 Then
                dp = Unit.DatapointByName(PRBSTestP.valrevexGrpIndex - 1, PRBSTestP.valrevexDpName)
            End If

            If Not ReferenceEquals(dp, Nothing) Then    'its not null
                If PrbsTestValuesArray IsNot Nothing Then Array.Clear(PrbsTestValuesArray, 0, PrbsTestValuesArray.Length)
                If PrbsTestTagsArray IsNot Nothing Then Array.Clear(PrbsTestTagsArray, 0, PrbsTestTagsArray.Length)
                PrbsTestValuesArray = dp.AllowedValues
                PrbsTestTagsArray = dp.AllowedTags
            End If
        Catch ex As Exception
            PrbsTestValuesArray = Nothing
            PrbsTestTagsArray = Nothing
            TransferError(ex, Name & ".FillRcvCtrlModeArray")
        End Try
    End Sub

    Private Sub UpdatePRBSTest(ByVal PRBSTest As valrevexComboBox)
        Try
            If PRBSTest Is Nothing Then Exit Sub

            ' Loaded on first need, and then reused for every port while both arrays are set.
            If (PrbsTestValuesArray Is Nothing) OrElse (PrbsTestTagsArray Is Nothing) Then
                LoadPrbsTestArray()
            End If

            If PrbsTestValuesArray Is Nothing Then Exit Sub
            If PrbsTestTagsArray Is Nothing Then Exit Sub

            ' Items are rebuilt on every drop-down, so the list follows the current port format
            ' and locality.
            PRBSTest.Items.Clear()
            ' Values and tags are paired by position. A tags array shorter than the values array
            ' throws, leaving the list partly filled and the error reported.
            For Count As Integer = 0 To PrbsTestValuesArray.GetUpperBound(0)
                '' For 5814, the only extra prbs test we have for ITU-T 0666 is "all zeros frame pattern"
                If (PrbsTestTagsArray(Count) = 2) Then
                    '' Only allow for accept
                    If (UnitIsLocal) Then
                        ' Tag 2 entries are listed only on a local unit.
                        PRBSTest.Items.Add(PrbsTestValuesArray(Count))
                    End If
                Else
                    '' If current item is opposite of selected casted internally by control, hide it
                    '' Regarding SFP ports, bitt is sent out unframed. When it is changed back to T1E1
                    '' the framing is selected automatically, resetting "bitt" to 0. This loop, 
                    '' executed when dropping the menu, pulls all SFP tags < 3. 0 is QRSS. 1 is ALL-ONES.
                    '' 2 is BITT and should NEVER be on an SFP port. There is nothing to do but require
                    '' the user to know that this the case and to select it if ever they are using an
                    '' SFP port in this way.
                    If (PRBSTest.valrevexDpArrayIndex > 1) And (m_PortFormat(PRBSTest.valrevexDpArrayIndex) = XpMode.SFP) Then
                        ' Tag 2 is decided by the branch above, so a local SFP port still lists
                        ' it. This branch limits SFP ports Q and P to tags 0 and 1 among the rest.
                        If (PrbsTestTagsArray(Count) < 3) Then PRBSTest.Items.Add(PrbsTestValuesArray(Count))
                    Else
                        PRBSTest.Items.Add(PrbsTestValuesArray(Count))
                    End If
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Name & ": Datapoint values not available")
        End Try
    End Sub

    Private Sub PRBSTestS_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PRBSTestS.DropDown
        UpdatePRBSTest(PRBSTestS)
    End Sub
    Private Sub PRBSTestR_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PRBSTestR.DropDown
        UpdatePRBSTest(PRBSTestR)
    End Sub
    Private Sub PRBSTestQ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PRBSTestQ.DropDown
        UpdatePRBSTest(PRBSTestQ)
    End Sub
    Private Sub PRBSTestP_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PRBSTestP.DropDown
        UpdatePRBSTest(PRBSTestP)
    End Sub
#End Region

#Region " Show Hide FormCControls"
    Private Sub ShowHideFormCControls()
        Try
            ' Relays are shown only for NA or FormC paddle boards; any other type shows both "not
            ' available" labels.
            Dim paddleSupportsRelays As Boolean = (m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None) Or (m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.OC3Optic)
            lblFormCNotAvail.Visible = Not paddleSupportsRelays
            lblFormCNotEnabled.Visible = Not paddleSupportsRelays
            FormCRelay.Visible = paddleSupportsRelays
            FormCRelay.Enabled = paddleSupportsRelays
        Catch ex As Exception
            TransferError(ex, Name & ".ShowHideFormCControls")
        End Try
    End Sub
#End Region

#Region "Show Hide T1Control"
    ''' <summary>
    ''' Shows and hides SFP vs T1E1 controls
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="Value">Value "1" means SFP port type</param>
    ''' <param name="Index">Index 2 or 3 only as ports. Selects Q or P port only</param>
    ''' <remarks></remarks>
    Public Sub SfpPortModeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            '' The index matches the available ports up to 3 (0 based).
            '' The value is converted to the port format by GetPortFormat.

            m_PortFormat(Index) = Me.GetPortFormat(CInt(Value))
            ' The format is always stored, but controls are redrawn only while tab 4 is selected.
            ' Port 2 maps to SFP control set 0 and port 3 to set 1, while ports 0 and 1 only store
            ' the format.
            If (Me.MainTabControl.SelectedIndex = 4) Then
                Select Case Index
                    Case 2
                        ShowHideSfpControls(0)
                    Case 3
                        ShowHideSfpControls(1)
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".SfpPortModeAlert")
        End Try
    End Sub
#End Region

End Class
