' Keeps the per-port controls of a four-port unit screen enabled or disabled as device alerts and
' user choices change; port index 0, 1, 2 and 3 maps to the controls suffixed S, R, Q and P. The
' alert callbacks cache port state in m_PdhTimingDisable, m_PortFormatT1 and m_PortT1BitsEnabled.
' They redraw only while the T1Ports tab is selected, through UpdateT1Ports, which in turn runs
' UpdateFramingView, Framing_TextChanged and LineCode_TextChanged. The ForceAis, PRBSTest and
' Loopback handlers share UpdateTests so that one test clears the other two on the same port. The
' PdhTiming drop-downs rebuild their lists so that no two ports offer the same priority, and
' handler failures are passed to TransferError instead of being thrown.
Option Strict Off

Imports valrevexObjects.valrevexTools
Imports VALREVEX
Imports VALREVEXDefinitions

Partial Public Class CDAXold
    Inherits UnitBaseControl

    ''' <summary>
    ''' Picks which datapoint the TimingMode combo is bound to, from m_FlashVersion: a version below
    ''' 5, or exactly 32, keeps "TimingMode", and any other uses "TimingModeInt" (for example 4 or
    ''' 32 gives TimingMode and 7 gives TimingModeInt). With doReset the name is set first, so the
    ''' reset and re-init that follow run with the new name.
    ''' </summary>
    Private Sub UpdateTimingModeDp(Optional ByVal doReset As Boolean = False)
        Try
            If m_FlashVersion < 5 OrElse m_FlashVersion = 32 Then
                TimingMode.valrevexDpName = "TimingMode"
            Else
                TimingMode.valrevexDpName = "TimingModeInt"
            End If
            If doReset Then
                With TimingMode
                    ' Reset and Init are private implementations of the combo box: called the way the host calls them.
                    .GetType().GetMethod("Reset", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(TimingMode, Nothing)
                    ' Init runs after Reset, with the screen's Unit, to rebind the control. If
                    ' GetMethod finds no "Reset", the Invoke above fails and the error goes to
                    ' TransferError, so Init is not reached.
                    DirectCast(TimingMode, valrevexCustomControl).Init(Unit, Nothing)
                End With
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateTimingModeDp")
        End Try
    End Sub

    ''' <summary>
    ''' Colors the received test byte labels: any non-empty text other than "-" turns the label
    ''' light sky blue, and "-" restores the system control color. A label with valrevexDisableText
    ''' set, or with empty text, keeps whatever color it had.
    ''' </summary>
    Private Sub RcvTestByte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestByte1.TextChanged, RcvTestByte2.TextChanged, RcvTestByte3.TextChanged, RcvTestByte4.TextChanged, RcvTestByte5.TextChanged, RcvTestByte6.TextChanged, RcvTestByte7.TextChanged
        Try
            Dim lbl As valrevexLabel = CType(sender, valrevexLabel)
            If lbl.valrevexDisableText Then Return
            If lbl.Text = "" Then Return
            If lbl.Text <> "-" Then
                lbl.BackColor = Color.LightSkyBlue
            Else
                lbl.BackColor = SystemColors.Control
            End If
        Catch exc As Exception
            TransferError(exc, Me.Name & ".RcvTestByte1_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Converts the mode label's text into a numeric tag with ValueTag and derives two flags from
    ''' it. bDis disables Status and Output unless the tag is from 2 to 5. bDis2 disables Soy,
    ''' Priority and Force unless the tag is exactly 2. For example, tag 3 enables Status and Output
    ''' only, tag 2 enables all five, and tag 0 or 6 disables all five.
    ''' </summary>
    Private Sub Mode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModeP.TextChanged, ModeQ.TextChanged, ModeR.TextChanged, ModeS.TextChanged
        Try
            Dim cb As valrevexLabel = CType(sender, valrevexLabel)
            If cb.Text = "" Then Return
            Dim Value As Integer = cb.ValueTag(cb.Text)
            Dim bDis As Boolean
            Dim bDis2 As Boolean
            bDis = (Value < 2) Or (Value > 5)
            bDis2 = Value <> 2
            ' The label's datapoint array index picks the port (0=S, 1=R, 2=Q, 3=P); any other
            ' index changes nothing.
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    StatusS.valrevexDisableText = bDis
                    OutputS.valrevexDisableText = bDis
                    SoyS.valrevexDisableText = bDis2
                    PriorityS.valrevexDisableText = bDis2
                    ForceS.valrevexDisableText = bDis2
                Case 1
                    StatusR.valrevexDisableText = bDis
                    OutputR.valrevexDisableText = bDis
                    SoyR.valrevexDisableText = bDis2
                    PriorityR.valrevexDisableText = bDis2
                    ForceR.valrevexDisableText = bDis2
                Case 2
                    StatusQ.valrevexDisableText = bDis
                    OutputQ.valrevexDisableText = bDis
                    SoyQ.valrevexDisableText = bDis2
                    PriorityQ.valrevexDisableText = bDis2
                    ForceQ.valrevexDisableText = bDis2
                Case 3
                    StatusP.valrevexDisableText = bDis
                    OutputP.valrevexDisableText = bDis
                    SoyP.valrevexDisableText = bDis2
                    PriorityP.valrevexDisableText = bDis2
                    ForceP.valrevexDisableText = bDis2
            End Select
        Catch exc As Exception
            TransferError(exc, Me.Name & ".Mode_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Alert callback for the PDH timing-disable flag; Index is not used. Nothing is done unless
    ''' the value differs from the cached one. The PdhTiming combos are touched only while the
    ''' T1Ports tab is shown, and otherwise only the cached flag changes.
    ''' </summary>
    Public Sub OnTimingModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bval As Boolean = CBool(Value)
            If m_PdhTimingDisable <> bval Then
                m_PdhTimingDisable = bval
                If MainTabControl.SelectedIndex = TabPageKey.T1Ports Then
                    ' Uses the same rule as UpdateT1Ports: a port's PdhTiming is disabled if the
                    ' port is not in T1 format, timing is disabled globally, or T1 bits are
                    ' enabled on that port. For example, a port in T1 format with both flags false
                    ' stays enabled.
                    PdhTimingS.valrevexDisableText = Not m_PortFormatT1(0) Or m_PdhTimingDisable Or m_PortT1BitsEnabled(0)
                    PdhTimingR.valrevexDisableText = Not m_PortFormatT1(1) Or m_PdhTimingDisable Or m_PortT1BitsEnabled(1)
                    PdhTimingQ.valrevexDisableText = Not m_PortFormatT1(2) Or m_PdhTimingDisable Or m_PortT1BitsEnabled(2)
                    PdhTimingP.valrevexDisableText = Not m_PortFormatT1(3) Or m_PdhTimingDisable Or m_PortT1BitsEnabled(3)
                End If
            End If
        Catch exc As Exception
            TransferError(exc, Me.Name & ".OnTimingModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Alert callback for one port's T1 format flag, where Index selects the entry in
    ''' m_PortFormatT1. An unchanged value is ignored, and a changed one redraws only that port, and
    ''' only while the T1Ports tab is selected.
    ''' </summary>
    Public Sub T1PortModeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bval As Boolean = CBool(Value)
            If m_PortFormatT1(Index) <> bval Then
                m_PortFormatT1(Index) = bval
                If MainTabControl.SelectedIndex = TabPageKey.T1Ports Then
                    UpdateT1Ports(Index)
                End If
            End If
        Catch exc As Exception
            TransferError(exc, Me.Name & ".T1PortModeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as T1PortModeAlert, but for the per-port T1 bits flag in m_PortT1BitsEnabled,
    ''' which UpdateT1Ports reads as tbdis.
    ''' </summary>
    Public Sub T1BitsEnabledAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bval As Boolean = CBool(Value)
            If m_PortT1BitsEnabled(Index) <> bval Then
                m_PortT1BitsEnabled(Index) = bval
                If MainTabControl.SelectedIndex = TabPageKey.T1Ports Then
                    UpdateT1Ports(Index)
                End If
            End If
        Catch exc As Exception
            TransferError(exc, Me.Name & ".T1BitsEnabledAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes every control of one port from two cached flags. bDis is true when the port is
    ''' not in T1 format, and tbdis is true when T1 bits are enabled. Line setup (LineCode, LBO,
    ''' Framing) is disabled only by bDis. The tests, alerts and counters are disabled by either
    ''' flag, and PdhTiming also by m_PdhTimingDisable.
    ''' </summary>
    Public Sub UpdateT1Ports(ByVal index As Integer)
        Try
            Dim bDis As Boolean = Not m_PortFormatT1(index)
            Dim tbdis As Boolean = m_PortT1BitsEnabled(index)
            Select Case index
                Case 0
                    LineCodeS.valrevexDisableText = bDis
                    LBOS.valrevexDisableText = bDis
                    PdhTimingS.valrevexDisableText = bDis Or m_PdhTimingDisable Or tbdis
                    FramingS.valrevexDisableText = bDis
                    ' Framing is shown and FramingU hidden as a default here; UpdateFramingView,
                    ' called below, may swap them back when the PRBS test value is 2.
                    FramingS.Visible = True
                    FramingUS.Visible = False
                    LoopbackS.valrevexDisableText = bDis Or tbdis
                    ForceAisS.valrevexDisableText = bDis Or tbdis
                    PRBSTestS.valrevexDisableText = bDis Or tbdis
                    ' PRBS pattern, count and InsertError are only forced off here. Turning them
                    ' back on is left to UpdateFramingView, which decides from the PRBS test
                    ' value.
                    If (bDis Or tbdis) Then
                        PRBSPatternS.valrevexDisableText = True
                        PRBSCountS.valrevexDisableText = True
                        InsertErrorS.Enabled = False
                    End If
                    AlertEnableS.valrevexDisableText = bDis Or tbdis
                    T1StatusS.valrevexDisableText = bDis Or tbdis
                    CrcS.valrevexDisableText = bDis Or tbdis
                    BpvS.valrevexDisableText = bDis Or tbdis
                    ExzS.valrevexDisableText = bDis Or tbdis
                    FasS.valrevexDisableText = bDis Or tbdis

                    ' Runs after PRBSTestS has its disable flag set, because UpdateFramingView
                    ' reads that flag: a disabled PRBS test is treated as having no value, which
                    ' keeps the pattern and count disabled.
                    UpdateFramingView(PRBSTestS)
                    ' Case is updated according to T1Format parameter. It's a controls issue.
                    If (bDis Or tbdis) = False Then
                        Framing_TextChanged(FramingS, Nothing) 'T1BERTCrc needs an update.
                        LineCode_TextChanged(LineCodeS, Nothing)
                    End If

                ' Port R: the same sequence as port S, with the R controls.
                Case 1
                    LineCodeR.valrevexDisableText = bDis
                    LBOR.valrevexDisableText = bDis
                    PdhTimingR.valrevexDisableText = bDis Or m_PdhTimingDisable Or tbdis
                    FramingR.valrevexDisableText = bDis
                    FramingR.Visible = True
                    FramingUR.Visible = False
                    LoopbackR.valrevexDisableText = bDis Or tbdis
                    ForceAisR.valrevexDisableText = bDis Or tbdis
                    PRBSTestR.valrevexDisableText = bDis Or tbdis
                    If (bDis Or tbdis) Then
                        PRBSPatternR.valrevexDisableText = True
                        PRBSCountR.valrevexDisableText = True
                        InsertErrorR.Enabled = False
                    End If
                    AlertEnableR.valrevexDisableText = bDis Or tbdis
                    T1StatusR.valrevexDisableText = bDis Or tbdis
                    CrcR.valrevexDisableText = bDis Or tbdis
                    BpvR.valrevexDisableText = bDis Or tbdis
                    ExzR.valrevexDisableText = bDis Or tbdis
                    FasR.valrevexDisableText = bDis Or tbdis

                    ' Must follow the PRBSTestR disable assignment above for the same reason as on
                    ' port S.
                    UpdateFramingView(PRBSTestR)
                    ' Case is updated according to T1Format parameter. It's a controls issue.
                    If (bDis Or tbdis) = False Then
                        Framing_TextChanged(FramingR, Nothing) 'T1BERTCrc needs an update.
                        LineCode_TextChanged(LineCodeR, Nothing)
                    End If

                ' Port Q: the same sequence as port S, with the Q controls.
                Case 2
                    LineCodeQ.valrevexDisableText = bDis
                    LBOQ.valrevexDisableText = bDis
                    PdhTimingQ.valrevexDisableText = bDis Or m_PdhTimingDisable Or tbdis
                    FramingQ.valrevexDisableText = bDis
                    FramingQ.Visible = True
                    FramingUQ.Visible = False
                    LoopbackQ.valrevexDisableText = bDis Or tbdis
                    ForceAisQ.valrevexDisableText = bDis Or tbdis
                    PRBSTestQ.valrevexDisableText = bDis Or tbdis
                    If (bDis Or tbdis) Then
                        PRBSPatternQ.valrevexDisableText = True
                        PRBSCountQ.valrevexDisableText = True
                        InsertErrorQ.Enabled = False
                    End If
                    AlertEnableQ.valrevexDisableText = bDis Or tbdis
                    T1StatusQ.valrevexDisableText = bDis Or tbdis
                    CrcQ.valrevexDisableText = bDis Or tbdis
                    BpvQ.valrevexDisableText = bDis Or tbdis
                    ExzQ.valrevexDisableText = bDis Or tbdis
                    FasQ.valrevexDisableText = bDis Or tbdis

                    ' Must follow the PRBSTestQ disable assignment above.
                    UpdateFramingView(PRBSTestQ)
                    ' Case is updated according to T1Format parameter. It's a controls issue.
                    If (bDis Or tbdis) = False Then
                        Framing_TextChanged(FramingQ, Nothing) 'T1BERTCrc needs an update.
                        LineCode_TextChanged(LineCodeQ, Nothing)
                    End If

                ' Port P: the same sequence as port S, with the P controls.
                Case 3
                    LineCodeP.valrevexDisableText = bDis
                    LBOP.valrevexDisableText = bDis
                    PdhTimingP.valrevexDisableText = bDis Or m_PdhTimingDisable Or tbdis
                    FramingP.valrevexDisableText = bDis
                    FramingP.Visible = True
                    FramingUP.Visible = False
                    LoopbackP.valrevexDisableText = bDis Or tbdis
                    ForceAisP.valrevexDisableText = bDis Or tbdis
                    PRBSTestP.valrevexDisableText = bDis Or tbdis
                    If (bDis Or tbdis) Then
                        PRBSPatternP.valrevexDisableText = True
                        PRBSCountP.valrevexDisableText = True
                        InsertErrorP.Enabled = False
                    End If
                    AlertEnableP.valrevexDisableText = bDis Or tbdis
                    T1StatusP.valrevexDisableText = bDis Or tbdis
                    CrcP.valrevexDisableText = bDis Or tbdis
                    BpvP.valrevexDisableText = bDis Or tbdis
                    ExzP.valrevexDisableText = bDis Or tbdis
                    FasP.valrevexDisableText = bDis Or tbdis

                    ' Must follow the PRBSTestP disable assignment above.
                    UpdateFramingView(PRBSTestP)
                    ' Case is updated according to T1Format parameter. It's a controls issue.
                    If (bDis Or tbdis) = False Then
                        Framing_TextChanged(FramingP, Nothing) 'T1BERTCrc needs an update.
                        LineCode_TextChanged(LineCodeP, Nothing)
                    End If

            End Select

        Catch exc As Exception
            TransferError(exc, Me.Name & ".UpdateT1Ports")
        End Try
    End Sub

    ''' <summary>
    ''' Derives a port's PRBS and framing view from the tag of its PRBS test combo. Below 2, the
    ''' pattern, count and InsertError are disabled. At exactly 2, FramingU replaces Framing and
    ''' Framing is disabled. Above 2, the pattern is editable and Framing is shown. For example, tag
    ''' 2 gives an editable pattern with FramingU visible, and tag 0 disables the pattern with
    ''' Framing visible. There is no Try here, so errors reach the caller's handler.
    ''' </summary>
    Public Sub UpdateFramingView(ByVal cbPRBSTest As valrevexComboBox)
        Dim bDis As Boolean = False ' Indicates the patter can or can't be changed.
        Dim bDis2 As Boolean 'Indicates if the FramingU should be visible or not.
        Dim bDis3 As Boolean = False
        Dim tPRBS As Integer = 0
        ' A disabled or empty PRBS test counts as unset: the pattern stays disabled and Framing
        ' stays visible.
        If Not cbPRBSTest.valrevexDisableText AndAlso cbPRBSTest.Text <> "" Then
            tPRBS = cbPRBSTest.ValueTag(cbPRBSTest.Text)
            bDis = (tPRBS < 2) 'PRBSTest with def values, but not user defined PRBS yet. Only OFF, FIXED1s, FIXED0s.
            bDis2 = tPRBS = 2
        Else
            bDis = True 'No one set a value yet. Keeps disabled.
            bDis2 = False
        End If

        ' The combo's array index is used directly as the port index into m_PortFormatT1, so
        ' Framing also stays disabled for a port that is not in T1 format.
        bDis3 = Not m_PortFormatT1(cbPRBSTest.valrevexDpArrayIndex)

        Select Case cbPRBSTest.valrevexDpArrayIndex
            Case 0
                PRBSPatternS.valrevexDisableText = bDis 'disable control - deactivate PRBS Pattern according to the Combo value. 
                PRBSCountS.valrevexDisableText = bDis 'disable control - deactivate PRBS Counter according to the Combo value.
                InsertErrorS.Enabled = Not bDis
                ' Changing Framing's Visible raises VisibleChanged, which Framing_TextChanged
                ' handles, so hiding Framing here also re-derives that port's Crc state.
                FramingS.Visible = Not bDis2
                FramingUS.Visible = bDis2
                FramingS.valrevexDisableText = bDis2 Or bDis3
            Case 1
                PRBSPatternR.valrevexDisableText = bDis 'disable control - deactivate PRBS Pattern according to the Combo value. 
                PRBSCountR.valrevexDisableText = bDis 'disable control - deactivate PRBS Counter according to the Combo value.
                InsertErrorR.Enabled = Not bDis
                FramingR.Visible = Not bDis2
                FramingUR.Visible = bDis2
                FramingR.valrevexDisableText = bDis2 Or bDis3
            Case 2
                PRBSPatternQ.valrevexDisableText = bDis 'disable control - deactivate PRBS Pattern according to the Combo value. 
                PRBSCountQ.valrevexDisableText = bDis 'disable control - deactivate PRBS Counter according to the Combo value.
                InsertErrorQ.Enabled = Not bDis
                FramingQ.Visible = Not bDis2
                FramingUQ.Visible = bDis2
                FramingQ.valrevexDisableText = bDis2 Or bDis3
            Case 3
                PRBSPatternP.valrevexDisableText = bDis 'disable control - deactivate PRBS Pattern according to the Combo value. 
                PRBSCountP.valrevexDisableText = bDis 'disable control - deactivate PRBS Counter according to the Combo value.
                InsertErrorP.Enabled = Not bDis
                FramingP.Visible = Not bDis2
                FramingUP.Visible = bDis2
                FramingP.valrevexDisableText = bDis2 Or bDis3
        End Select

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only where it is attached with AddHandler or called
    ''' directly. Empty text returns without touching the framing view, and an index outside 0 to 3
    ''' does nothing.
    ''' </summary>
    Private Sub PRBSTest_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
            If cb.Text = "" Then Return
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    UpdateFramingView(cb)
                Case 1
                    UpdateFramingView(cb)
                Case 2
                    UpdateFramingView(cb)
                Case 3
                    UpdateFramingView(cb)
            End Select
        Catch exc As Exception
            TransferError(exc, Me.Name & ".PRBSTest_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' When ForceAis changes on a port, the Loopback and PRBSTest combos of the same port are
    ''' passed to UpdateTests so they can be cleared.
    ''' </summary>
    Private Sub ForceAis_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles ForceAisP.OnCbValueChanged, ForceAisQ.OnCbValueChanged, ForceAisR.OnCbValueChanged, ForceAisS.OnCbValueChanged
        Try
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
        Catch exc As Exception
            TransferError(exc, Me.Name & ".ForceAis_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the three tests of a port mutually exclusive. If the changed combo's tag is above 1,
    ''' both other combos are set back to index 0. For example, ForceAis tag 2 resets Loopback and
    ''' PRBSTest, while tag 0 or 1 leaves them alone. An empty combo text returns at once.
    ''' </summary>
    Private Sub UpdateTests(ByVal cb As valrevexComboBox, ByVal cbTest1 As valrevexComboBox, ByVal cbTest2 As valrevexComboBox)
        Try
            If cb.Text = "" Then Return
            Dim tval As Integer = cb.ValueTag(cb.Text)
            If tval > 1 Then
                ' The guards skip the assignment when the combo is already at index 0.
                If cbTest1.SelectedIndex <> 0 Then cbTest1.SelectedIndex = 0
                If cbTest2.SelectedIndex <> 0 Then cbTest2.SelectedIndex = 0
            End If
        Catch exc As Exception
            TransferError(exc, Me.Name & ".UpdateTests")
        End Try
    End Sub

    ''' <summary>
    ''' When PRBSTest changes, the same port's ForceAis and Loopback are the combos that may be
    ''' cleared.
    ''' </summary>
    Private Sub PRBSTest_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles PRBSTestP.OnCbValueChanged, PRBSTestQ.OnCbValueChanged, PRBSTestR.OnCbValueChanged, PRBSTestS.OnCbValueChanged
        Try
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
        Catch exc As Exception
            TransferError(exc, Me.Name & ".PRBSTest_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' When Loopback changes, the same port's ForceAis and PRBSTest are the combos that may be
    ''' cleared.
    ''' </summary>
    Private Sub Loopback_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles LoopbackP.OnCbValueChanged, LoopbackQ.OnCbValueChanged, LoopbackR.OnCbValueChanged, LoopbackS.OnCbValueChanged
        Try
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
        Catch exc As Exception
            TransferError(exc, Me.Name & ".Loopback_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Despite the name, this runs on DropDown and rebuilds PdhTimingS's list each time it opens,
    ''' starting from ValidPrioritiesArray. msgDoNotUse and S's own current value are always kept,
    ''' and values currently shown by R, Q or P are skipped. If S has no text, or the array is
    ''' Nothing, the old list is left as it is.
    ''' </summary>
    Private Sub PdhTimingS_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PdhTimingS.DropDown
        Try
            If PdhTimingS Is Nothing Then Return
            If PdhTimingS.Text = "" Then Return
            If ValidPrioritiesArray IsNot Nothing Then
                If PdhTimingS.Items.Count > 0 Then
                    PdhTimingS.Items.Clear()
                End If
                For Each item As String In ValidPrioritiesArray
                    ' Select Case takes the first matching case, so the order matters. msgDoNotUse
                    ' is tested first so every port can still choose it, and the port's own value
                    ' is tested before the other ports' values. For example, with S="1", R="2" and
                    ' P="3", S's list becomes msgDoNotUse, "1" plus any unused priorities.
                    Select Case item
                        Case msgDoNotUse
                            PdhTimingS.Items.Add(item)
                        Case PdhTimingS.Text
                            PdhTimingS.Items.Add(item)
                        Case PdhTimingR.Text
                            Continue For
                        Case PdhTimingQ.Text
                            Continue For
                        Case PdhTimingP.Text
                            Continue For
                        Case Else
                            PdhTimingS.Items.Add(item)
                    End Select
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PdhTimingS_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' The DropDown rebuild for port R: it keeps msgDoNotUse and R's own value, and drops the
    ''' values held by S, Q and P.
    ''' </summary>
    Private Sub PdhTimingR_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PdhTimingR.DropDown
        Try
            If PdhTimingR Is Nothing Then Return
            If PdhTimingR.Text = "" Then Return
            If ValidPrioritiesArray IsNot Nothing Then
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
                            Continue For
                        Case PdhTimingQ.Text
                            Continue For
                        Case PdhTimingP.Text
                            Continue For
                        Case Else
                            PdhTimingR.Items.Add(item)
                    End Select
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PdhTimingR_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' The DropDown rebuild for port Q: it keeps msgDoNotUse and Q's own value, and drops the
    ''' values held by R, S and P.
    ''' </summary>
    Private Sub PdhTimingQ_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PdhTimingQ.DropDown
        Try
            If PdhTimingQ Is Nothing Then Return
            If PdhTimingQ.Text = "" Then Return
            If ValidPrioritiesArray IsNot Nothing Then
                If PdhTimingQ.Items.Count > 0 Then
                    PdhTimingQ.Items.Clear()
                End If
                For Each item As String In ValidPrioritiesArray
                    Select Case item
                        Case msgDoNotUse
                            PdhTimingQ.Items.Add(item)
                        Case PdhTimingQ.Text
                            PdhTimingQ.Items.Add(item)
                        Case PdhTimingR.Text
                            Continue For
                        Case PdhTimingS.Text
                            Continue For
                        Case PdhTimingP.Text
                            Continue For
                        Case Else
                            PdhTimingQ.Items.Add(item)
                    End Select
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PdhTimingQ_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' The DropDown rebuild for port P: it keeps msgDoNotUse and P's own value, and drops the
    ''' values held by R, Q and S.
    ''' </summary>
    Private Sub PdhTimingP_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PdhTimingP.DropDown
        Try
            If PdhTimingP Is Nothing Then Return
            If PdhTimingP.Text = "" Then Return
            If ValidPrioritiesArray IsNot Nothing Then
                If PdhTimingP.Items.Count > 0 Then
                    PdhTimingP.Items.Clear()
                End If
                For Each item As String In ValidPrioritiesArray
                    Select Case item
                        Case msgDoNotUse
                            PdhTimingP.Items.Add(item)
                        Case PdhTimingP.Text
                            PdhTimingP.Items.Add(item)
                        Case PdhTimingR.Text
                            Continue For
                        Case PdhTimingQ.Text
                            Continue For
                        Case PdhTimingS.Text
                            Continue For
                        Case Else
                            PdhTimingP.Items.Add(item)
                    End Select
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PdhTimingP_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a port's Crc control from its Framing combo and then refreshes the shared lblCrc label.
    ''' It also handles VisibleChanged, so hiding Framing for PRBS tag 2 re-enables Crc. For
    ''' example, a visible Framing with tag 2 disables Crc, and a hidden one leaves Crc enabled
    ''' unless T1 bits are on.
    ''' </summary>
    Private Sub Framing_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FramingP.TextChanged, FramingQ.TextChanged, FramingR.TextChanged, FramingS.TextChanged, FramingP.VisibleChanged, FramingQ.VisibleChanged, FramingR.VisibleChanged, FramingS.VisibleChanged
        Try
            Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
            ' Ports that are not in T1 format keep their Crc state unchanged.
            If Not m_PortFormatT1(cb.valrevexDpArrayIndex) Then Return 'no need to verify when it's not on T1 Mode.
            If cb.Text = "" Then Return
            Dim tFrap As Integer = cb.ValueTag(cb.Text)
            Dim bDis As Boolean
            bDis = (cb.Visible And tFrap = 2)
            bDis = bDis Or m_PortT1BitsEnabled(cb.valrevexDpArrayIndex)
            Select Case cb.valrevexDpArrayIndex 'Checks teh composed Framing (Framing+FramingU or Framing+FramingD
                Case 0 : CrcS.valrevexDisableText = bDis
                Case 1 : CrcR.valrevexDisableText = bDis
                Case 2 : CrcQ.valrevexDisableText = bDis
                Case 3 : CrcP.valrevexDisableText = bDis
            End Select
            ' When no port is in T1 format, the label stays enabled. Otherwise it is enabled if at
            ' least one port's Crc is enabled, and disabled only when all four are disabled.
            If AllPortsDisabled() Then
                lblCrc.Enabled = True
                Return
            End If
            lblCrc.Enabled = Not (CrcS.valrevexDisableText And CrcR.valrevexDisableText And CrcQ.valrevexDisableText And CrcP.valrevexDisableText)
        Catch exc As Exception
            TransferError(exc, Me.Name & ".Framing_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a port's Exz control from its LineCode tag: a tag below 2, or T1 bits enabled, disables
    ''' Exz, so for example tag 1 disables it and tag 2 enables it. A disabled or empty LineCode
    ''' combo returns without changing anything.
    ''' </summary>
    Private Sub LineCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineCodeP.TextChanged, LineCodeQ.TextChanged, LineCodeR.TextChanged, LineCodeS.TextChanged
        Try
            Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
            If cb.Text = "" Then Return
            If cb.valrevexDisableText Then Return
            Dim tlc As Integer = cb.ValueTag(cb.Text)
            Dim bDis As Boolean
            bDis = tlc < 2
            bDis = bDis Or m_PortT1BitsEnabled(cb.valrevexDpArrayIndex)
            Select Case cb.valrevexDpArrayIndex
                Case 0 : ExzS.valrevexDisableText = bDis
                Case 1 : ExzR.valrevexDisableText = bDis
                Case 2 : ExzQ.valrevexDisableText = bDis
                Case 3 : ExzP.valrevexDisableText = bDis
            End Select
            ' lblExz follows the same rule as lblCrc: it is enabled when no port is in T1 format,
            ' or when any port's Exz is enabled.
            If AllPortsDisabled() Then
                lblExz.Enabled = True
                Return
            End If
            lblExz.Enabled = Not (ExzS.valrevexDisableText And ExzR.valrevexDisableText And ExzQ.valrevexDisableText And ExzP.valrevexDisableText)
        Catch exc As Exception
            TransferError(exc, Me.Name & ".LineCode_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Returns False as soon as any port is in T1 format. An empty array gives True, and so does
    ''' any exception in the loop, such as m_PortFormatT1 being Nothing, because the empty Catch
    ''' falls through to the final Return.
    ''' </summary>
    Private Function AllPortsDisabled() As Boolean
        Try
            For Each p As Boolean In m_PortFormatT1
                If p Then Return False
            Next
        Catch
        End Try
        Return True
    End Function

End Class
