' Keeps the PDH timing, framing, line code, PRBS test and SFP optic controls consistent with each
' other and with unit state pushed in by alerts. Dropdown handlers rebuild their lists just before
' opening. The timing priority lists drop values already chosen on sibling ports. The PRBS test
' lists filter a cached set of datapoint values by tag, by whether the unit is local and by port
' format. Framing and line code handlers grey out the matching per-port Crc and Exz fields and
' their shared labels, with port index 0 mapped to the S controls through 3 to P. Alert handlers
' store port format, sleep, companion, SFP presence and optic alarm state in fields shared with
' the rest of the class, and redraw the SFP groups only while tab index 4 is selected.
Option Strict On
Imports ValrevexObjects
Imports ValrevexControls
Imports TorveMex
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Defs

Partial Public Class CDAX
    Inherits UnitBaseControl

#Region "  sPDH Timing/Framing..."

    ''' <summary>
    ''' The list is rebuilt each time it opens, and only when Q already shows a value; an empty Text
    ''' leaves the previous list as it was. Select Case takes the first matching branch, so the
    ''' do-not-use entry and Q's own value are kept even if a sibling shows the same text. Any other
    ''' value shown in R, S or P is left out, and all remaining priorities are added. Example:
    ''' priorities A, B, C, D plus do-not-use, with Q = B, R = A, S = C and P on do-not-use, give Q
    ''' the entries B, D and do-not-use.
    ''' </summary>
    Private Sub PdhTimingQ_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles PdhTimingQ.DropDown
        Try
            If PdhTimingQ IsNot Nothing Then
                If PdhTimingQ.Text <> "" Then
                    If ValidPrioritiesArray IsNot Nothing Then
                        If PdhTimingQ.Items.Count > 0 Then
                            ' Clearing before refilling stops entries from piling up across
                            ' openings.
                            PdhTimingQ.Items.Clear()
                        End If
                        Dim Scan As String
                        For Each Scan In ValidPrioritiesArray
                            Select Case Scan
                                Case msgDoNotUse
                                    PdhTimingQ.Items.Add(Scan)
                                Case PdhTimingQ.Text
                                    PdhTimingQ.Items.Add(Scan)
                                Case PdhTimingR.Text
                                    'Do Nothing
                                Case PdhTimingS.Text
                                    'Do Nothing
                                Case PdhTimingP.Text
                                    'Do Nothing
                                Case Else
                                    PdhTimingQ.Items.Add(Scan)
                            End Select
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            'Just trap System CheckListBox error with Move and Size event
            TransferError(ex, Me.Name & ".PdhTimingQ_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same filtering as the Q handler, with Q, R and S as the siblings whose values P
    ''' must not offer.
    ''' </summary>
    Private Sub PdhTimingP_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles PdhTimingP.DropDown
        Try
            If PdhTimingP IsNot Nothing Then
                If PdhTimingP.Text <> "" Then
                    If ValidPrioritiesArray IsNot Nothing Then
                        If PdhTimingP.Items.Count > 0 Then
                            PdhTimingP.Items.Clear()
                        End If
                        Dim Scan As String
                        For Each Scan In ValidPrioritiesArray
                            Select Case Scan
                                Case msgDoNotUse
                                    PdhTimingP.Items.Add(Scan)
                                Case PdhTimingP.Text
                                    PdhTimingP.Items.Add(Scan)
                                Case PdhTimingR.Text
                                    'Do Nothing
                                Case PdhTimingQ.Text
                                    'Do Nothing
                                Case PdhTimingS.Text
                                    'Do Nothing
                                Case Else
                                    PdhTimingP.Items.Add(Scan)
                            End Select
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            'Just trap System CheckListBox error with Move and Size event
            TransferError(ex, Me.Name & ".PdhTimingP_DropDown")
        End Try
    End Sub

#End Region

#Region "  Handle disabling logic..."

    ''' <summary>
    ''' Also runs on visibility changes, so showing or hiding a framing box re-evaluates its Crc
    ''' field.
    ''' </summary>
    Private Sub Framing_TextChanged(sender As Object, e As System.EventArgs) Handles FramingP.TextChanged, FramingQ.TextChanged, FramingR.TextChanged, FramingS.TextChanged, FramingP.VisibleChanged, FramingQ.VisibleChanged, FramingR.VisibleChanged, FramingS.VisibleChanged
        Try
            ' Select Case True exits at the first true case. The change is ignored unless the
            ' sender's port format is T1, the unit PDH mode is T1 and the box is not empty, which
            ' is the reset state.
            Select Case True
                Case Me.m_PortFormat(DirectCast(sender, ValrevexControls.valrevexComboBox).valrevexDpArrayIndex) <> XpMode.T1
                    Exit Sub
                Case Me.m_PdhMode <> UnitPdhMode.T1
                    Exit Sub
                Case DirectCast(sender, ValrevexControls.valrevexComboBox).Text = "" 'check for reset
                    Exit Sub
            End Select
            Dim Tag As Integer = DirectCast(sender, ValrevexControls.valrevexComboBox).ValueTag(DirectCast(sender, ValrevexControls.valrevexComboBox).Text)
            ' VB And and Or evaluate both sides. The Crc field is disabled when a visible framing
            ' box has tag 2, or whenever T1 bits are enabled for that port whatever the framing.
            ' For example, tag 1 with bits off leaves it enabled, and a hidden box with tag 2 also
            ' leaves it enabled unless bits are on.
            Dim DisableIt As Boolean = ((DirectCast(sender, ValrevexControls.valrevexComboBox).Visible = True) And (Tag = 2)) Or Me.m_PortT1BitsEnabled(DirectCast(sender, ValrevexControls.valrevexComboBox).valrevexDpArrayIndex)
            ' The port index maps in reverse to the control letter: 0 is S, 1 R, 2 Q and 3 P; any
            ' other index changes no field.
            Select Case DirectCast(sender, ValrevexControls.valrevexComboBox).valrevexDpArrayIndex
                Case 0 : CrcS.valrevexDisableText = DisableIt
                Case 1 : CrcR.valrevexDisableText = DisableIt
                Case 2 : CrcQ.valrevexDisableText = DisableIt
                Case 3 : CrcP.valrevexDisableText = DisableIt
            End Select
            'If ALL port essentially disabled, then enable
            If AllPortsDisabled() Then
                Me.lblCrc.Enabled = True
            Else
                ' Otherwise the shared Crc label is greyed only when all four Crc fields are
                ' disabled; one live field keeps it enabled.
                Me.lblCrc.Enabled = Not (Me.CrcS.valrevexDisableText And Me.CrcR.valrevexDisableText And Me.CrcQ.valrevexDisableText And Me.CrcP.valrevexDisableText)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Framing_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Gates the Exz fields the way framing gates Crc, but without the T1 format and mode checks. A
    ''' line code box that is itself marked disabled is skipped.
    ''' </summary>
    Private Sub LineCode_TextChanged(sender As Object, e As System.EventArgs) Handles LineCodeP.TextChanged, LineCodeQ.TextChanged, LineCodeR.TextChanged, LineCodeS.TextChanged
        Try
            Select Case True
                Case DirectCast(sender, ValrevexControls.valrevexComboBox).Text = ""  'check for reset
                    Exit Sub
                Case DirectCast(sender, ValrevexControls.valrevexComboBox).valrevexDisableText = True  'check for reset
                    Exit Sub
            End Select
            Dim Tag As Integer = DirectCast(sender, ValrevexControls.valrevexComboBox).ValueTag(DirectCast(sender, ValrevexControls.valrevexComboBox).Text)
            ' Tags 0 and 1 disable the matching Exz field. Tag 2 or above leaves it enabled unless
            ' T1 bits are on for the port, so tag 3 with bits off enables it.
            Dim DisableIt As Boolean = (Tag < 2) Or Me.m_PortT1BitsEnabled(DirectCast(sender, ValrevexControls.valrevexComboBox).valrevexDpArrayIndex)
            Select Case DirectCast(sender, ValrevexControls.valrevexComboBox).valrevexDpArrayIndex
                Case 0 : ExzS.valrevexDisableText = DisableIt
                Case 1 : ExzR.valrevexDisableText = DisableIt
                Case 2 : ExzQ.valrevexDisableText = DisableIt
                Case 3 : ExzP.valrevexDisableText = DisableIt
            End Select
            'If ALL port essentially disabled, then enable
            If AllPortsDisabled() Then
                Me.lblExz.Enabled = True
            Else
                Me.lblExz.Enabled = Not (Me.ExzS.valrevexDisableText And Me.ExzR.valrevexDisableText And Me.ExzQ.valrevexDisableText And Me.ExzP.valrevexDisableText)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LineCode_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the unit PDH mode is T1 and none of ports 0 to 3 has T1 format. A
    ''' non-T1 PDH mode or any T1 port gives False. An exception during the checks, such as a
    ''' missing format array, is swallowed and yields True.
    ''' </summary>
    Private Function AllPortsDisabled() As Boolean
        Try
            If Me.m_PdhMode <> UnitPdhMode.T1 Then Return False
            For i As Integer = 0 To 3
                If Me.m_PortFormat(i) = XpMode.T1 Then Return False
            Next
        Catch
        End Try
        Return True
    End Function

#End Region

    ''' <summary>
    ''' Fills the cached PRBS value and tag arrays from the datapoint of the first PRBS test box, in
    ''' S, R, Q, P order, that has a positive group index. If no box qualifies or dp stays Nothing,
    ''' the arrays keep whatever they held. On an exception both are cleared, so the next dropdown
    ''' tries again.
    ''' </summary>
    Private Sub LoadPrbsTestArray()
        Try
            Dim dp As IDatapoint = Nothing
            If PRBSTestS.valrevexGrpIndex > 0 Then
                ' valrevexGrpIndex is one-based, so 1 is subtracted. A group index of 3 reads group
                ' 2.
                dp = Unit.DatapointByName(PRBSTestS.valrevexGrpIndex - 1, PRBSTestS.valrevexDpName)
            ElseIf PRBSTestR.valrevexGrpIndex > 0 Then
                dp = Unit.DatapointByName(PRBSTestR.valrevexGrpIndex - 1, PRBSTestR.valrevexDpName)
            ElseIf PRBSTestQ.valrevexGrpIndex > 0 Then
                dp = Unit.DatapointByName(PRBSTestQ.valrevexGrpIndex - 1, PRBSTestQ.valrevexDpName)
            ElseIf PRBSTestP.valrevexGrpIndex > 0 Then
                dp = Unit.DatapointByName(PRBSTestP.valrevexGrpIndex - 1, PRBSTestP.valrevexDpName)
            End If
            If dp IsNot Nothing Then
                PrbsTestValuesArray = dp.AllowedValues
                PrbsTestTagsArray = dp.AllowedTags
            End If
        Catch ex As Exception
            PrbsTestValuesArray = Nothing
            PrbsTestTagsArray = Nothing
            TransferError(ex, Me.Name & ".FillRcvCtrlModeArray")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds one PRBS test list on each opening from the cached arrays, loading them on first
    ''' use. The two arrays are read in step by index, so a tags array shorter than the values array
    ''' throws, is logged and leaves the list partly filled.
    ''' </summary>
    Private Sub UpdatePRBSTest(PRBSTest As ValrevexControls.valrevexComboBox)
        Try
            If PRBSTest Is Nothing Then Exit Sub
            If PrbsTestValuesArray Is Nothing OrElse PrbsTestTagsArray Is Nothing Then LoadPrbsTestArray()
            If PrbsTestValuesArray Is Nothing Then Exit Sub
            If PrbsTestTagsArray Is Nothing Then Exit Sub
            PRBSTest.Items.Clear()
            Dim i As Integer
            For i = 0 To PrbsTestValuesArray.GetUpperBound(0)
                ' Tag 2 entries are tested first, so the SFP filter below never sees them; they
                ' depend only on whether the unit is local.
                If PrbsTestTagsArray(i) = 2 Then
                    'If the prbs values have LocalOnly tag, then show ONLY IF it's a local unit
                    If Me.UnitIsLocal Then
                        PRBSTest.Items.Add(PrbsTestValuesArray(i))
                    End If
                Else
                    'SFP port loopback values are not available when it's optic or distance mode or below
                    If (PRBSTest.valrevexDpArrayIndex > 1) And Me.m_PortFormat(PRBSTest.valrevexDpArrayIndex) = XpMode.SFP Then
                        If PrbsTestTagsArray(i) < 3 Then
                            PRBSTest.Items.Add(PrbsTestValuesArray(i))
                        End If
                    Else
                        PRBSTest.Items.Add(PrbsTestValuesArray(i))
                    End If
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ": Datapoint values not available")
        End Try
    End Sub

    ''' <summary>
    ''' Each PRBS box rebuilds its own list just before it opens, so the filter sees the current
    ''' locality and port format.
    ''' </summary>
    Private Sub PRBSTestS_DropDown(sender As Object, e As System.EventArgs) Handles PRBSTestS.DropDown
        UpdatePRBSTest(PRBSTestS)
    End Sub

    Private Sub PRBSTestR_DropDown(sender As Object, e As System.EventArgs) Handles PRBSTestR.DropDown
        UpdatePRBSTest(PRBSTestR)
    End Sub

    Private Sub PRBSTestQ_DropDown(sender As Object, e As System.EventArgs) Handles PRBSTestQ.DropDown
        UpdatePRBSTest(PRBSTestQ)
    End Sub

    Private Sub PRBSTestP_DropDown(sender As Object, e As System.EventArgs) Handles PRBSTestP.DropDown
        UpdatePRBSTest(PRBSTestP)
    End Sub

    ''' <summary>
    ''' The Form C relay is shown and enabled only with no paddleboard or an OC3Optic one. For any
    ''' other type the relay hides and both not-available labels appear instead.
    ''' </summary>
    Private Sub ShowHideFormCControls()
        Try
            Dim MakeVisible As Boolean = (m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None) Or _
                                         (m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.OC3Optic)
            Me.lblFormCNotAvail.Visible = Not MakeVisible
            Me.lblFormCNotEnabled.Visible = Not MakeVisible
            Me.FormCRelay.Visible = MakeVisible
            Me.FormCRelay.Enabled = MakeVisible
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ShowHideFormCControls")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the converted format for any port index, so later framing, PRBS and SFP checks see
    ''' it. The SFP groups are redrawn only while tab 4 is selected, with port index 2 mapped to
    ''' group 0 (Q) and 3 to group 1 (P); other indices only update the stored format. A value that
    ''' will not convert to Integer raises, is logged and leaves the stored format unchanged.
    ''' </summary>
    Public Sub SfpPortModeAlert(sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Me.m_PortFormat(Index) = GetPortFormat(CType(Value, Integer))
            If Me.MainTabControl.SelectedIndex = 4 Then
                Select Case Index
                    Case 2 'Port Q
                        ShowHideSfpControls(0)
                    Case 3 'Port P
                        ShowHideSfpControls(1)
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TiePortModeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Index is ignored. The asleep flag affects both SFP groups, so both are redrawn when tab 4 is
    ''' selected.
    ''' </summary>
    Public Sub ModeIsAsleepAlert(sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Me.m_UnitIsAsleep = CType(Value, Boolean)
            If Me.MainTabControl.SelectedIndex = 4 Then
                ShowHideSfpControls(0)
                ShowHideSfpControls(1)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TiePortModeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Works like the asleep alert but for the companion flag; either flag being set hides the data
    ''' controls of both SFP groups.
    ''' </summary>
    Public Sub SfpCompanionAlert(sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Me.m_IsCompanion = CType(Value, Boolean)
            If Me.MainTabControl.SelectedIndex = 4 Then
                ShowHideSfpControls(0)
                ShowHideSfpControls(1)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TiePortModeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing until a unit is attached. Index 0 drives the Q group from port format 2, index
    ''' 1 drives the P group from port format 3, and any other value changes nothing.
    ''' </summary>
    Private Sub ShowHideSfpControls(ByVal index As Integer)
        Try
            If Me.Unit Is Nothing Then Exit Sub
            Dim MakeVisible As Boolean = False

            Const msgEnablePortQ As String = "To enable Optic Port Q, set Port Q mode to 'Optic' in the Cross-Connect tab"
            Const msgEnablePortP As String = "To enable Optic Port P, set Port P mode to 'Optic' in the Cross-Connect tab"
            Const msgSecondUnitOptic As String = "See companion unit for SFP information"
            Const msgNotEnabled As String = "Optic ports are available only when the unit is used with 86486-80 paddleboard"
            Const msgNotEnabled1 As String = "Not Enabled"
            Const msgNotOnLine As String = "Not On-Line"

            Select Case index
                Case 0
                    ' Data controls show only when all four conditions hold: SFP format, no
                    ' paddleboard, not a companion and not asleep. If any one fails, the two
                    ' message labels show instead.
                    MakeVisible = m_PortFormat(2) = XpMode.SFP And m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None And Not Me.m_IsCompanion And Not Me.m_UnitIsAsleep
                    Me.lblMessage1Q.Visible = Not MakeVisible
                    Me.lblMessage2Q.Visible = Not MakeVisible
                    ' The message cases are tried in order: a non-SFP format with no paddleboard
                    ' first, then companion or asleep, then a paddleboard being present. Example:
                    ' a non-SFP format with an OC3Optic paddleboard and the companion flag set
                    ' shows the companion text, not the paddleboard text.
                    If Me.lblMessage2Q.Visible Then
                        If ((Me.m_PortFormat(2) <> XpMode.SFP)) And Me.m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None Then
                            Me.lblMessage2Q.Text = msgEnablePortQ
                            Me.lblMessage1Q.Text = msgNotEnabled1
                        ElseIf Me.m_IsCompanion Or Me.m_UnitIsAsleep Then
                            Me.lblMessage2Q.Text = msgSecondUnitOptic
                            Me.lblMessage1Q.Text = msgNotOnLine
                        ElseIf (m_PaddleboardType <> valrevexCrossConnect.PaddleBoardTypes.None) Then
                            Me.lblMessage2Q.Text = msgNotEnabled
                            Me.lblMessage1Q.Text = msgNotEnabled1
                        Else
                            Me.lblMessage2Q.Text = "-"
                            Me.lblMessage1Q.Text = msgNotEnabled1
                        End If
                    End If
                    ' The status field is also marked disabled whenever its group is hidden.
                    Me.SFPStatusQ.valrevexDisableText = (MakeVisible = False)
                    Me.SFPStatusQ.Visible = MakeVisible
                    Me.SfpOpticSigStatusQ.Visible = MakeVisible
                    Me.SfpOpticRcvLevelQ.Visible = MakeVisible
                    Me.SfpOpticLevelAlertQ.Visible = MakeVisible
                    Me.SfpOpticLevelFailQ.Visible = MakeVisible
                    Me.SfpLaserCurrentQ.Visible = MakeVisible
                    Me.SfpOpticXmtLevelQ.Visible = MakeVisible
                    Me.SfpTemperatureQ.Visible = MakeVisible
                    Me.SfpSerialNumQ.Visible = MakeVisible
                    Me.SfpFiberQ.Visible = MakeVisible
                    Me.SfpDistanceQ.Visible = MakeVisible
                    Me.sfpWavelengthQ.Visible = MakeVisible
                    Me.SfpConnectorQ.Visible = MakeVisible
                    Me.SfpCodeQ.Visible = MakeVisible
                    Me.SfpVendorNameQ.Visible = MakeVisible
                    Me.SfpVendorPartNumQ.Visible = MakeVisible
                    Me.SfpVendorRevisionQ.Visible = MakeVisible
                    Me.SfpCvNearQ.Visible = MakeVisible
                    Me.SfpCvFarQ.Visible = MakeVisible
                    Me.SfpBERNearQ.Visible = MakeVisible
                    Me.SfpBERFarQ.Visible = MakeVisible
                    Me.SfpSendCvQ.Visible = MakeVisible
                    Me.SfpClearCvQ.Visible = MakeVisible
                    Me.SfpLoopbackQ.Visible = MakeVisible
                    Me.SfpForceAISQ.Visible = MakeVisible
                    Me.lblSFPStatusQ.Visible = MakeVisible
                    Me.lblSfpOpticSigStatusQ.Visible = MakeVisible
                    Me.lblSfpOpticRcvLevelQ.Visible = MakeVisible
                    Me.lblSfpOpticLevelAlertQ.Visible = MakeVisible
                    Me.lblSfpOpticLevelFailQ.Visible = MakeVisible
                    Me.lblSfpLaserCurrentQ.Visible = MakeVisible
                    Me.lblSfpOpticXmtLevelQ.Visible = MakeVisible
                    Me.lblSfpTemperatureQ.Visible = MakeVisible
                    Me.lblSfpFiberQ.Visible = MakeVisible
                    ' The SendToBack and BringToFront calls alternate down the label column and
                    ' reorder these labels among their sibling controls. Removing them changes
                    ' which control is drawn on top wherever controls overlap.
                    Me.lblSfpFiberQ.SendToBack()
                    Me.lblSfpConnectorQ.Visible = MakeVisible
                    Me.lblSfpConnectorQ.BringToFront()
                    Me.lblSfpDistanceQ.Visible = MakeVisible
                    Me.lblSfpDistanceQ.SendToBack()
                    Me.lblSfpWavelengthQ.Visible = MakeVisible
                    Me.lblSfpWavelengthQ.BringToFront()
                    Me.lblSfpCodeQ.Visible = MakeVisible
                    Me.lblSfpCodeQ.SendToBack()
                    Me.lblSfpSerialNumQ.Visible = MakeVisible
                    Me.lblSfpSerialNumQ.BringToFront()
                    Me.lblSfpVendorNameQ.Visible = MakeVisible
                    Me.lblSfpVendorPartNumQ.Visible = MakeVisible
                    Me.lblSfpVendorPartNumQ.SendToBack()
                    Me.lblSfpVendorRevisionQ.Visible = MakeVisible
                    Me.lblSfpVendorRevisionQ.BringToFront()
                    Me.lblSfpBERNearQ.Visible = MakeVisible
                    Me.lblSfpBERNearQ.SendToBack()
                    Me.lblSfpCvNearQ.Visible = MakeVisible
                    Me.lblSfpCvNearQ.BringToFront()
                    Me.lblSfpBERFarQ.Visible = MakeVisible
                    Me.lblSfpBERFarQ.SendToBack()
                    Me.lblSfpCvFarQ.Visible = MakeVisible
                    Me.lblSfpCvFarQ.BringToFront()
                    Me.lblSfpLineQ.Visible = MakeVisible
                    Me.lblSfpLoopbackQ.Visible = MakeVisible
                    Me.lblSfpForceAISQ.Visible = MakeVisible
                ' Mirrors case 0 for port P, except that the status field's disabled flag is set
                ' before the message labels rather than after.
                Case 1
                    MakeVisible = m_PortFormat(3) = XpMode.SFP And m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None And Not Me.m_IsCompanion And Not Me.m_UnitIsAsleep
                    Me.SFPStatusP.valrevexDisableText = (MakeVisible = False)
                    Me.lblMessage1P.Visible = Not MakeVisible
                    Me.lblMessage2P.Visible = Not MakeVisible
                    If Me.lblMessage2P.Visible Then
                        If ((Me.m_PortFormat(3) <> XpMode.SFP)) And Me.m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None Then
                            Me.lblMessage2P.Text = msgEnablePortP
                            Me.lblMessage1P.Text = msgNotEnabled1
                        ElseIf Me.m_IsCompanion Or Me.m_UnitIsAsleep Then
                            Me.lblMessage2P.Text = msgSecondUnitOptic
                            Me.lblMessage1P.Text = msgNotOnLine
                        ElseIf (m_PaddleboardType <> valrevexCrossConnect.PaddleBoardTypes.None) Then
                            Me.lblMessage2P.Text = msgNotEnabled
                            Me.lblMessage1P.Text = msgNotEnabled1
                        Else
                            Me.lblMessage2P.Text = "-"
                            Me.lblMessage1P.Text = msgNotEnabled1
                        End If
                    End If
                    Me.SFPStatusP.Visible = MakeVisible
                    Me.SfpOpticSigStatusP.Visible = MakeVisible
                    Me.SfpOpticRcvLevelP.Visible = MakeVisible
                    Me.SfpOpticLevelAlertP.Visible = MakeVisible
                    Me.SfpOpticLevelFailP.Visible = MakeVisible
                    Me.SfpLaserCurrentP.Visible = MakeVisible
                    Me.SfpOpticXmtLevelP.Visible = MakeVisible
                    Me.SfpTemperatureP.Visible = MakeVisible
                    Me.SfpSerialNumP.Visible = MakeVisible
                    Me.SfpFiberP.Visible = MakeVisible
                    Me.SfpDistanceP.Visible = MakeVisible
                    Me.SfpWavelengthP.Visible = MakeVisible
                    Me.SfpConnectorP.Visible = MakeVisible
                    Me.SfpCodeP.Visible = MakeVisible
                    Me.SfpVendorNameP.Visible = MakeVisible
                    Me.SfpVendorPartNumP.Visible = MakeVisible
                    Me.SfpVendorRevisionP.Visible = MakeVisible
                    Me.SfpCvNearP.Visible = MakeVisible
                    Me.SfpCvFarP.Visible = MakeVisible
                    Me.SfpBERNearP.Visible = MakeVisible
                    Me.SfpBERFarP.Visible = MakeVisible
                    Me.SfpSendCvP.Visible = MakeVisible
                    Me.SfpClearCvP.Visible = MakeVisible
                    Me.SfpLoopbackP.Visible = MakeVisible
                    Me.SfpForceAISP.Visible = MakeVisible
                    Me.lblSFPStatusP.Visible = MakeVisible
                    Me.lblSfpOpticSigStatusP.Visible = MakeVisible
                    Me.lblSfpOpticRcvLevelP.Visible = MakeVisible
                    Me.lblSfpOpticLevelAlertP.Visible = MakeVisible
                    Me.lblSfpOpticLevelFailP.Visible = MakeVisible
                    Me.lblSfpLaserCurrentP.Visible = MakeVisible
                    Me.lblSfpOpticXmtLevelP.Visible = MakeVisible
                    Me.lblsfpTemperatureP.Visible = MakeVisible
                    Me.lblSfpFiberP.Visible = MakeVisible
                    Me.lblSfpFiberP.SendToBack()
                    Me.lblSfpConnectorP.Visible = MakeVisible
                    Me.lblSfpConnectorP.BringToFront()
                    Me.lblSfpDistanceP.Visible = MakeVisible
                    Me.lblSfpDistanceP.SendToBack()
                    Me.lblSfpWavelengthP.Visible = MakeVisible
                    Me.lblSfpWavelengthP.BringToFront()
                    Me.lblSfpCodeP.Visible = MakeVisible
                    Me.lblSfpCodeP.SendToBack()
                    Me.lblSfpSerialNumP.Visible = MakeVisible
                    Me.lblSfpSerialNumP.BringToFront()
                    Me.lblSfpVendorNameP.Visible = MakeVisible
                    Me.lblSfpVendorPartNumP.Visible = MakeVisible
                    Me.lblSfpVendorPartNumP.SendToBack()
                    Me.lblSfpVendorRevisionP.Visible = MakeVisible
                    Me.lblSfpVendorRevisionP.BringToFront()
                    Me.lblSfpBERNearP.Visible = MakeVisible
                    Me.lblSfpBERNearP.SendToBack()
                    Me.lblSfpCvNearP.Visible = MakeVisible
                    Me.lblSfpCvNearP.BringToFront()
                    Me.lblSfpBERFarP.Visible = MakeVisible
                    Me.lblSfpBERFarP.SendToBack()
                    Me.lblSfpCvFarP.Visible = MakeVisible
                    Me.lblSfpCvFarP.BringToFront()
                    Me.lblSfpLineP.Visible = MakeVisible
                    Me.lblSfpLoopbackP.Visible = MakeVisible
                    Me.lblSfpForceAISP.Visible = MakeVisible
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when presence changes for the given index; index 0 enables the Q group and 1 the P
    ''' group. The new value is stored even when tab 4 is not selected, and the group's Enabled
    ''' state is then left untouched. A later alert with the same value will not touch it either.
    ''' </summary>
    Public Sub OnSfpPresentAlert(sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Me.Unit Is Nothing Then Exit Sub
            Dim pres As Boolean = CType(Value, Boolean)
            If m_SfpPresent(Index) <> pres Then
                m_SfpPresent(Index) = pres
                If Me.MainTabControl.SelectedIndex = 4 Then
                    Select Case Index
                        Case 0
                            Me.grbSfpPortQ.Enabled = m_SfpPresent(Index)
                        Case 1
                            Me.grbSfpPortP.Enabled = m_SfpPresent(Index)
                    End Select
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSfpPresentAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Records the Q optic level alarm only when it changes. While tab 4 is selected it also calls
    ''' UpdateOpticLevelReceivedBackColor(0); on any other tab only the stored flag changes.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlertQ(sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean = CType(Value, Boolean)
            If m_OpticLevelAlarmQ <> NewValue Then
                m_OpticLevelAlarmQ = NewValue
                If Me.MainTabControl.SelectedIndex = 4 Then
                    UpdateOpticLevelReceivedBackColor(0)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelAlarmAlertQ")
        End Try
    End Sub

End Class
