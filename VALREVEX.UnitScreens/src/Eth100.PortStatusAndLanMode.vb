' Manages the enabled, greyed and visible state of port rows 0 to 8 on this unit screen, and fills
' in their mode and rate text. ShowPort reads the tags of alertPdlbrd, alertModA and alertModB to
' decide whether a row shows its SFP and distance pair or its type and mode pair. It sets each
' control's disable flag from hide or from the row's Assigned checkbox, then hands off to
' DispLanType, which swaps visibility and refreshes mode and rate through UpdateLanMode and
' UpdateLanRate. The LanType and PortStatus text-change handlers and OnMdiModeChanged redo parts
' of this work when a single value changes. UpdateLanMode and ShowLanModeHelp read alertsMdiMod
' and alertsMdiMod1 at the same index, so both must cover every index they are given.
#Region "Option Statements"

Option Strict On
Option Explicit On
Option Infer Off

#End Region

#Region "Imports Statements"

Imports VALREVEX
Imports valrevexObjects
Imports ValrevexControls
Imports VALREVEX.VALREVEX.Defs.Alarm.ALM
Imports VALREVEX.VALREVEX.Defs.PRG.PRG

#End Region

Partial Public Class Eth100
    Inherits UnitBaseControl


#Region " Methods "

    ''' <summary>
    ''' Updates one row, numbered 1 to 8. A portNum of 0 or any other value matches no case, so
    ''' nothing changes. ShowPort reads PortStatus, MonitorMode and MirrorTo text and checked state,
    ''' so those must already be current when it is called.
    ''' </summary>
    Private Sub ShowPort(portNum As Integer, hide As Boolean)
        Try

            ' isSupVC comes from alertPdlbrd. isSupVA can only be true for ports 1 and 2, and
            ' isSupVB only for ports 5 and 6. A row shows the SFP layout only when isSupVC and its
            ' own flag are both true.
            Dim isSupVA, isSupVB, isSupVC As Boolean

            isSupVA = False
            isSupVB = False
            isSupVC = False

            ' When portNum is 0 or less, all three flags stay False.
            If portNum > 0 Then
                ' The Nothing check means a missing alertPdlbrd leaves isSupVC False, so every row
                ' keeps the type and mode layout.
                If alertPdlbrd IsNot Nothing Then isSupVC = (alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3)

                If alertModA IsNot Nothing Then
                    ' Tags 6, 9 and 7 allow the swap, but only on ports 1 and 2. With tag 9,
                    ' portNum 2 gives True and portNum 3 gives False. Any other tag gives False.
                    Select Case alertModA.ValueTag(alertModA.Value)
                        Case 6, 9, 7
                            isSupVA = (portNum = 1 Or portNum = 2)
                        Case Else
                            isSupVA = False
                    End Select
                End If


                If alertModB IsNot Nothing Then
                    ' The same tag test on alertModB applies to ports 5 and 6. For example, tag 6
                    ' with portNum 6 gives True, and with portNum 7 gives False.
                    Select Case alertModB.ValueTag(alertModB.Value)
                        Case 6, 9, 7
                            isSupVB = (portNum = 5 Or portNum = 6)
                        Case Else
                            isSupVB = False
                    End Select
                End If

            End If

            ' Each case repeats the same pattern on that row's numbered controls. Only the flag
            ' passed to DispLanType differs between the two halves.
            Select Case portNum
                Case 1
                    ' Alarm enable, VLAN id and monitor mode follow the Assigned checkbox's
                    ' disable flag, not hide. An unassignable port greys them even when hide is
                    ' False.
                    AlmEnable1.valrevexDisableText = Assigned1.valrevexDisableText
                    PortStatus1.valrevexDisableText = hide
                    VLanId1.valrevexDisableText = Assigned1.valrevexDisableText

                    LanType1.valrevexDisableText = hide
                    ' Rate and mode receive hide through Tag, not valrevexDisableText, so
                    ' whatever reads Tag decides how they grey out.
                    LanRate1.Tag = hide
                    LanMode1.Tag = hide

                    ' SFP is greyed when the row is hidden or when the status text is exactly "No
                    ' SFP". Distance copies the SFP flag, so it must be set after SFP.
                    LanSfp1.valrevexDisableText = hide Or PortStatus1.Text = "No SFP"
                    LanDist1.valrevexDisableText = LanSfp1.valrevexDisableText

                    MonitorMode1.valrevexDisableText = Assigned1.valrevexDisableText
                    ' The mirror target is greyed for an unassignable port, and also while monitor
                    ' mode is checked.
                    MirrorTo1.valrevexDisableText = Assigned1.valrevexDisableText Or MonitorMode1.Checked
                    ' Include is also greyed when the mirror target reads "-". For example, an
                    ' enabled Assigned1, MonitorMode1 unchecked and MirrorTo1 "-" still gives
                    ' True.
                    IncludeIn1.valrevexDisableText = Assigned1.valrevexDisableText Or MonitorMode1.Checked Or MirrorTo1.Text = "-"
                    ' For ports 1 to 4 the flag is isSupVC And isSupVA. Because isSupVA is only
                    ' set for ports 1 and 2, ports 3 and 4 always pass False here.
                    DispLanType(1, isSupVC And isSupVA)
                Case 2
                    AlmEnable2.valrevexDisableText = Assigned2.valrevexDisableText
                    PortStatus2.valrevexDisableText = hide
                    VLanId2.valrevexDisableText = Assigned2.valrevexDisableText

                    LanType2.valrevexDisableText = hide
                    LanRate2.Tag = hide
                    LanMode2.Tag = hide

                    LanSfp2.valrevexDisableText = hide Or PortStatus2.Text = "No SFP"
                    LanDist2.valrevexDisableText = LanSfp2.valrevexDisableText

                    MonitorMode2.valrevexDisableText = Assigned2.valrevexDisableText
                    MirrorTo2.valrevexDisableText = Assigned2.valrevexDisableText Or MonitorMode2.Checked
                    IncludeIn2.valrevexDisableText = Assigned2.valrevexDisableText Or MonitorMode2.Checked Or MirrorTo2.Text = "-"
                    DispLanType(2, isSupVC And isSupVA)
                Case 3
                    AlmEnable3.valrevexDisableText = Assigned3.valrevexDisableText
                    PortStatus3.valrevexDisableText = hide
                    VLanId3.valrevexDisableText = Assigned3.valrevexDisableText

                    LanType3.valrevexDisableText = hide
                    LanRate3.Tag = hide
                    LanMode3.Tag = hide

                    LanSfp3.valrevexDisableText = hide Or PortStatus3.Text = "No SFP"
                    LanDist3.valrevexDisableText = LanSfp3.valrevexDisableText

                    MonitorMode3.valrevexDisableText = Assigned3.valrevexDisableText
                    MirrorTo3.valrevexDisableText = Assigned3.valrevexDisableText Or MonitorMode3.Checked
                    IncludeIn3.valrevexDisableText = Assigned3.valrevexDisableText Or MonitorMode3.Checked Or MirrorTo3.Text = "-"
                    ' isSupVA is always False for port 3, so this call always selects the type and
                    ' mode layout.
                    DispLanType(3, isSupVC And isSupVA)
                Case 4
                    AlmEnable4.valrevexDisableText = Assigned4.valrevexDisableText
                    PortStatus4.valrevexDisableText = hide
                    VLanId4.valrevexDisableText = Assigned4.valrevexDisableText

                    LanType4.valrevexDisableText = hide
                    LanRate4.Tag = hide
                    LanMode4.Tag = hide

                    LanSfp4.valrevexDisableText = hide Or PortStatus4.Text = "No SFP"
                    LanDist4.valrevexDisableText = LanSfp4.valrevexDisableText

                    MonitorMode4.valrevexDisableText = Assigned4.valrevexDisableText
                    MirrorTo4.valrevexDisableText = Assigned4.valrevexDisableText Or MonitorMode4.Checked
                    IncludeIn4.valrevexDisableText = Assigned4.valrevexDisableText Or MonitorMode4.Checked Or MirrorTo4.Text = "-"
                    DispLanType(4, isSupVC And isSupVA)
                Case 5
                    AlmEnable5.valrevexDisableText = Assigned5.valrevexDisableText
                    PortStatus5.valrevexDisableText = hide
                    VLanId5.valrevexDisableText = Assigned5.valrevexDisableText

                    LanType5.valrevexDisableText = hide
                    LanRate5.Tag = hide
                    LanMode5.Tag = hide

                    LanSfp5.valrevexDisableText = hide Or PortStatus5.Text = "No SFP"
                    LanDist5.valrevexDisableText = LanSfp5.valrevexDisableText

                    MonitorMode5.valrevexDisableText = Assigned5.valrevexDisableText
                    MirrorTo5.valrevexDisableText = Assigned5.valrevexDisableText Or MonitorMode5.Checked
                    IncludeIn5.valrevexDisableText = Assigned5.valrevexDisableText Or MonitorMode5.Checked Or MirrorTo5.Text = "-"
                    ' Ports 5 to 8 take isSupVB instead, which the tag test only makes True for
                    ' ports 5 and 6.
                    DispLanType(5, isSupVC And isSupVB)
                Case 6
                    AlmEnable6.valrevexDisableText = Assigned6.valrevexDisableText
                    PortStatus6.valrevexDisableText = hide
                    VLanId6.valrevexDisableText = Assigned6.valrevexDisableText

                    LanType6.valrevexDisableText = hide
                    LanRate6.Tag = hide
                    LanMode6.Tag = hide

                    LanSfp6.valrevexDisableText = hide Or PortStatus6.Text = "No SFP"
                    LanDist6.valrevexDisableText = LanSfp6.valrevexDisableText

                    MonitorMode6.valrevexDisableText = Assigned6.valrevexDisableText
                    MirrorTo6.valrevexDisableText = Assigned6.valrevexDisableText Or MonitorMode6.Checked
                    IncludeIn6.valrevexDisableText = Assigned6.valrevexDisableText Or MonitorMode6.Checked Or MirrorTo6.Text = "-"
                    DispLanType(6, isSupVC And isSupVB)
                Case 7
                    AlmEnable7.valrevexDisableText = Assigned7.valrevexDisableText
                    PortStatus7.valrevexDisableText = hide
                    VLanId7.valrevexDisableText = Assigned7.valrevexDisableText

                    LanType7.valrevexDisableText = hide
                    LanRate7.Tag = hide
                    LanMode7.Tag = hide

                    LanSfp7.valrevexDisableText = hide Or PortStatus7.Text = "No SFP"
                    LanDist7.valrevexDisableText = LanSfp7.valrevexDisableText

                    MonitorMode7.valrevexDisableText = Assigned7.valrevexDisableText
                    MirrorTo7.valrevexDisableText = Assigned7.valrevexDisableText Or MonitorMode7.Checked
                    IncludeIn7.valrevexDisableText = Assigned7.valrevexDisableText Or MonitorMode7.Checked Or MirrorTo7.Text = "-"
                    ' isSupVB is always False for port 7, and likewise for port 8 below, so these
                    ' rows keep the type and mode layout.
                    DispLanType(7, isSupVC And isSupVB)
                Case 8
                    AlmEnable8.valrevexDisableText = Assigned8.valrevexDisableText
                    PortStatus8.valrevexDisableText = hide
                    VLanId8.valrevexDisableText = Assigned8.valrevexDisableText

                    LanType8.valrevexDisableText = hide
                    LanRate8.Tag = hide
                    LanMode8.Tag = hide

                    LanSfp8.valrevexDisableText = hide Or PortStatus8.Text = "No SFP"
                    LanDist8.valrevexDisableText = LanSfp8.valrevexDisableText

                    MonitorMode8.valrevexDisableText = Assigned8.valrevexDisableText
                    MirrorTo8.valrevexDisableText = Assigned8.valrevexDisableText Or MonitorMode8.Checked
                    IncludeIn8.valrevexDisableText = Assigned8.valrevexDisableText Or MonitorMode8.Checked Or MirrorTo8.Text = "-"
                    DispLanType(8, isSupVC And isSupVB)
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' When show is True, the SFP and distance labels appear and the type and mode labels are
    ''' hidden. When it is False, the reverse happens. The rate label's visibility is never touched.
    ''' Port 0 only gets its mode and rate refreshed, and ports outside 0 to 8 change nothing.
    ''' </summary>
    Private Sub DispLanType(Port As Integer, show As Boolean)
        Try
            Select Case Port
                Case 0
                    ' Row 0 has no SFP swap. Its mode and rate are treated as disabled when
                    ' Assigned0 is greyed or unchecked.
                    UpdateLanMode(LanMode0, Assigned0.valrevexDisableText Or Not Assigned0.Checked, 0)
                    UpdateLanRate(LanRate0, Assigned0.valrevexDisableText Or Not Assigned0.Checked, 0)
                Case 1
                    LanSfp1.Visible = show
                    LanDist1.Visible = show
                    LanType1.Visible = Not show
                    LanMode1.Visible = Not show
                    ' Disabled is True when Assigned1 is greyed or unchecked. In that case
                    ' UpdateLanMode writes "-" instead of reading the alerts. A checked, enabled
                    ' Assigned1 gives False and shows alert values.
                    UpdateLanMode(LanMode1, Assigned1.valrevexDisableText Or Not Assigned1.Checked, Port)
                    UpdateLanRate(LanRate1, Assigned1.valrevexDisableText Or Not Assigned1.Checked, Port)
                Case 2
                    LanSfp2.Visible = show
                    LanDist2.Visible = show
                    LanType2.Visible = Not show
                    LanMode2.Visible = Not show
                    UpdateLanMode(LanMode2, Assigned2.valrevexDisableText Or Not Assigned2.Checked, Port)
                    UpdateLanRate(LanRate2, Assigned2.valrevexDisableText Or Not Assigned2.Checked, Port)
                Case 3
                    LanSfp3.Visible = show
                    LanDist3.Visible = show
                    LanType3.Visible = Not show
                    LanMode3.Visible = Not show
                    UpdateLanMode(LanMode3, Assigned3.valrevexDisableText Or Not Assigned3.Checked, Port)
                    UpdateLanRate(LanRate3, Assigned3.valrevexDisableText Or Not Assigned3.Checked, Port)
                Case 4
                    LanSfp4.Visible = show
                    LanDist4.Visible = show
                    LanType4.Visible = Not show
                    LanMode4.Visible = Not show
                    UpdateLanMode(LanMode4, Assigned4.valrevexDisableText Or Not Assigned4.Checked, Port)
                    UpdateLanRate(LanRate4, Assigned4.valrevexDisableText Or Not Assigned4.Checked, Port)
                Case 5
                    LanSfp5.Visible = show
                    LanDist5.Visible = show
                    LanType5.Visible = Not show
                    LanMode5.Visible = Not show
                    UpdateLanMode(LanMode5, Assigned5.valrevexDisableText Or Not Assigned5.Checked, Port)
                    UpdateLanRate(LanRate5, Assigned5.valrevexDisableText Or Not Assigned5.Checked, Port)
                Case 6
                    LanSfp6.Visible = show
                    LanDist6.Visible = show
                    LanType6.Visible = Not show
                    LanMode6.Visible = Not show
                    UpdateLanMode(LanMode6, Assigned6.valrevexDisableText Or Not Assigned6.Checked, Port)
                    UpdateLanRate(LanRate6, Assigned6.valrevexDisableText Or Not Assigned6.Checked, Port)
                Case 7
                    LanSfp7.Visible = show
                    LanDist7.Visible = show
                    LanType7.Visible = Not show
                    LanMode7.Visible = Not show
                    ' The literal 7 equals Port in this branch, so both calls target index 7.
                    UpdateLanMode(LanMode7, Assigned7.valrevexDisableText Or Not Assigned7.Checked, 7)
                    UpdateLanRate(LanRate7, Assigned7.valrevexDisableText Or Not Assigned7.Checked, Port)
                Case 8
                    LanSfp8.Visible = show
                    LanDist8.Visible = show
                    LanType8.Visible = Not show
                    LanMode8.Visible = Not show
                    ' As with port 7, the literal 8 matches Port in this branch.
                    UpdateLanMode(LanMode8, Assigned8.valrevexDisableText Or Not Assigned8.Checked, 8)
                    UpdateLanRate(LanRate8, Assigned8.valrevexDisableText Or Not Assigned8.Checked, Port)
            End Select
        Catch e As Exception
        End Try
    End Sub

#End Region

#Region " LanType, PortStatus & MdiMode Alert "

    ''' <summary>
    ''' The port comes from the sender label's array index, so the handler must only be attached
    ''' to valrevexLabel controls, or DirectCast throws. Unlike ShowPort, the alerts are not
    ''' tested for Nothing here, so a missing alert ends the handler without any update.
    ''' </summary>
    Private Sub LanType_TextChanged(sender As Object, e As EventArgs) Handles LanType0.TextChanged, LanType1.TextChanged, LanType2.TextChanged, LanType3.TextChanged, LanType4.TextChanged, LanType5.TextChanged, LanType6.TextChanged, LanType7.TextChanged, LanType8.TextChanged
        ' Handles TextChanged for all nine type labels, recomputing the same layout flags that
        ' ShowPort uses but for the single row that changed.
        Try
            ' Leaves early while no Unit is bound, so no alert or control state is read before
            ' then.
            If Unit Is Nothing Then Exit Sub
            Dim Lab As valrevexLabel = DirectCast(sender, valrevexLabel)
            ' The row number comes from the label's array index rather than from a name.
            Dim Port As Integer = Lab.valrevexDpArrayIndex

            ' Row 0 never swaps layouts, so it only refreshes mode and rate.
            If Port = 0 Then
                DispLanType(Port, False)
                Exit Sub
            End If

            ' Unlike ShowPort, this reads alertPdlbrd without testing it for Nothing first.
            Dim isSupVC As Boolean = alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3

            ' Indexes 1 to 4 test alertModA. Every index of 5 or more tests alertModB, including
            ' indexes above 8, which DispLanType ignores.
            If Port < 5 Then
                Dim isSupVA As Boolean
                Select Case alertModA.ValueTag(alertModA.Value)
                    Case 6, 9, 7
                        ' As in ShowPort, only ports 1 and 2 can turn this flag on, so ports 3 and
                        ' 4 always get the type and mode layout.
                        isSupVA = (Port = 1 Or Port = 2)
                    Case Else
                        isSupVA = False
                End Select
                DispLanType(Port, isSupVC And isSupVA)
            Else
                Dim isSupVB As Boolean
                Select Case alertModB.ValueTag(alertModB.Value)
                    Case 6, 9, 7
                        ' Only ports 5 and 6 qualify. For example, tag 7 with Port 8 gives False.
                        isSupVB = (Port = 5 Or Port = 6)
                    Case Else
                        isSupVB = False
                End Select
                DispLanType(Port, isSupVC And isSupVB)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes whether row 1's SFP and distance labels are usable whenever its status text
    ''' changes. Here the rule uses the Assigned state, not ShowPort's hide argument. For example,
    ''' Assigned1 checked and enabled with status "Up" enables them, while status "No SFP" greys
    ''' both.
    ''' </summary>
    Private Sub PortStatus1_TextChanged(sender As Object, e As EventArgs) Handles PortStatus1.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' Availability requires Assigned1 to be checked and its disable flag to be clear.
            Dim SfpPresent As Boolean = Assigned1.Checked And Not Assigned1.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus1.Text = "No SFP")
            LanSfp1.valrevexDisableText = Not SfpPresent
            LanDist1.valrevexDisableText = Not SfpPresent
            ' The alarm enable's array index picks the row to recolour. Its unchecked state is
            ' passed as True.
            UpdatePortStatusBackColor(AlmEnable1.valrevexDpArrayIndex, Not AlmEnable1.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the port 1 status rule to row 2's controls.
    ''' </summary>
    Private Sub PortStatus2_TextChanged(sender As Object, e As EventArgs) Handles PortStatus2.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim SfpPresent As Boolean = Assigned2.Checked And Not Assigned2.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus2.Text = "No SFP")
            LanSfp2.valrevexDisableText = Not SfpPresent
            LanDist2.valrevexDisableText = Not SfpPresent
            UpdatePortStatusBackColor(AlmEnable2.valrevexDpArrayIndex, Not AlmEnable2.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the port 1 status rule to row 3's controls.
    ''' </summary>
    Private Sub PortStatus3_TextChanged(sender As Object, e As EventArgs) Handles PortStatus3.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim SfpPresent As Boolean = Assigned3.Checked And Not Assigned3.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus3.Text = "No SFP")
            LanSfp3.valrevexDisableText = Not SfpPresent
            LanDist3.valrevexDisableText = Not SfpPresent
            UpdatePortStatusBackColor(AlmEnable3.valrevexDpArrayIndex, Not AlmEnable3.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the port 1 status rule to row 4's controls.
    ''' </summary>
    Private Sub PortStatus4_TextChanged(sender As Object, e As EventArgs) Handles PortStatus4.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim SfpPresent As Boolean = Assigned4.Checked And Not Assigned4.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus4.Text = "No SFP")
            LanSfp4.valrevexDisableText = Not SfpPresent
            LanDist4.valrevexDisableText = Not SfpPresent
            UpdatePortStatusBackColor(AlmEnable4.valrevexDpArrayIndex, Not AlmEnable4.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the port 1 status rule to row 5's controls.
    ''' </summary>
    Private Sub PortStatus5_TextChanged(sender As Object, e As EventArgs) Handles PortStatus5.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim SfpPresent As Boolean = Assigned5.Checked And Not Assigned5.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus5.Text = "No SFP")
            LanSfp5.valrevexDisableText = Not SfpPresent
            LanDist5.valrevexDisableText = Not SfpPresent
            UpdatePortStatusBackColor(AlmEnable5.valrevexDpArrayIndex, Not AlmEnable5.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the port 1 status rule to row 6's controls.
    ''' </summary>
    Private Sub PortStatus6_TextChanged(sender As Object, e As EventArgs) Handles PortStatus6.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim SfpPresent As Boolean = Assigned6.Checked And Not Assigned6.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus6.Text = "No SFP")
            LanSfp6.valrevexDisableText = Not SfpPresent
            LanDist6.valrevexDisableText = Not SfpPresent
            UpdatePortStatusBackColor(AlmEnable6.valrevexDpArrayIndex, Not AlmEnable6.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the port 1 status rule to row 7's controls.
    ''' </summary>
    Private Sub PortStatus7_TextChanged(sender As Object, e As EventArgs) Handles PortStatus7.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim SfpPresent As Boolean = Assigned7.Checked And Not Assigned7.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus7.Text = "No SFP")
            LanSfp7.valrevexDisableText = Not SfpPresent
            LanDist7.valrevexDisableText = Not SfpPresent
            UpdatePortStatusBackColor(AlmEnable7.valrevexDpArrayIndex, Not AlmEnable7.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the port 1 status rule to row 8's controls.
    ''' </summary>
    Private Sub PortStatus8_TextChanged(sender As Object, e As EventArgs) Handles PortStatus8.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim SfpPresent As Boolean = Assigned8.Checked And Not Assigned8.valrevexDisableText
            SfpPresent = SfpPresent And (Not PortStatus8.Text = "No SFP")
            LanSfp8.valrevexDisableText = Not SfpPresent
            LanDist8.valrevexDisableText = Not SfpPresent
            UpdatePortStatusBackColor(AlmEnable8.valrevexDpArrayIndex, Not AlmEnable8.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes only the LanMode label for Index. UpdateLanMode rereads the text from the alerts,
    ''' so the Value argument is not used to build it. An Index outside 0 to 8 changes nothing.
    ''' </summary>
    Public Sub OnMdiModeChanged(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub
            Select Case Index
                Case 0 : UpdateLanMode(LanMode0, Assigned0.valrevexDisableText Or Not Assigned0.Checked, Index)
                Case 1 : UpdateLanMode(LanMode1, Assigned1.valrevexDisableText Or Not Assigned1.Checked, Index)
                Case 2 : UpdateLanMode(LanMode2, Assigned2.valrevexDisableText Or Not Assigned2.Checked, Index)
                Case 3 : UpdateLanMode(LanMode3, Assigned3.valrevexDisableText Or Not Assigned3.Checked, Index)
                Case 4 : UpdateLanMode(LanMode4, Assigned4.valrevexDisableText Or Not Assigned4.Checked, Index)
                Case 5 : UpdateLanMode(LanMode5, Assigned5.valrevexDisableText Or Not Assigned5.Checked, Index)
                Case 6 : UpdateLanMode(LanMode6, Assigned6.valrevexDisableText Or Not Assigned6.Checked, Index)
                Case 7 : UpdateLanMode(LanMode7, Assigned7.valrevexDisableText Or Not Assigned7.Checked, Index)
                Case 8 : UpdateLanMode(LanMode8, Assigned8.valrevexDisableText Or Not Assigned8.Checked, Index)
            End Select
        Catch ex As Exception
            ' Unlike the empty catches elsewhere, errors here are passed to TransferError, tagged
            ' with this control's name and the method.
            TransferError(ex, String.Concat(Name, ".OnMdiModeChanged"))
        End Try
    End Sub

    ''' <summary>
    ''' Writes the label only while it is Enabled, so a disabled label keeps whatever text it last
    ''' had. When the row counts as disabled, the text is "-". Otherwise, a tag of 1 on
    ''' alertsMdiMod(index) gives "A " followed by alertsMdiMod1(index)'s value, and any other tag
    ''' gives two spaces followed by the value.
    ''' </summary>
    Private Sub UpdateLanMode(LanMode As Label, Disabled As Boolean, index As Integer)
        Try
            ' LanMode
            If LanMode.Enabled Then
                If Disabled Then
                    LanMode.Text = "-"
                Else
                    ' AndAlso stops before indexing when the array is Nothing. A missing array or
                    ' a missing element both fall back to "-".
                    If alertsMdiMod IsNot Nothing AndAlso alertsMdiMod(index) IsNot Nothing Then
                        If alertsMdiMod(index).ValueTag(alertsMdiMod(index).Value) = 1 Then
                            ' alertsMdiMod1 is indexed without a Nothing check. If that fails, the
                            ' exception goes to the Catch and TransferError.
                            LanMode.Text = String.Concat("A ", Convert.ToString(alertsMdiMod1(index).Value))
                        Else
                            ' The two leading spaces match the width of the "A " prefix, so values
                            ' line up whichever tag is set.
                            LanMode.Text = String.Concat("  ", Convert.ToString(alertsMdiMod1(index).Value))
                        End If
                    Else
                        LanMode.Text = "-"
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Name, ".UpdateLanMode"))
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the mode label of all nine rows in index order. Each UpdateLanMode call catches
    ''' its own errors, so a failure on one row does not stop the later rows.
    ''' </summary>
    Private Sub UpdateLanModes()
        Try
            UpdateLanMode(LanMode0, Assigned0.valrevexDisableText Or Not Assigned0.Checked, 0)
            UpdateLanMode(LanMode1, Assigned1.valrevexDisableText Or Not Assigned1.Checked, 1)
            UpdateLanMode(LanMode2, Assigned2.valrevexDisableText Or Not Assigned2.Checked, 2)
            UpdateLanMode(LanMode3, Assigned3.valrevexDisableText Or Not Assigned3.Checked, 3)
            UpdateLanMode(LanMode4, Assigned4.valrevexDisableText Or Not Assigned4.Checked, 4)
            UpdateLanMode(LanMode5, Assigned5.valrevexDisableText Or Not Assigned5.Checked, 5)
            UpdateLanMode(LanMode6, Assigned6.valrevexDisableText Or Not Assigned6.Checked, 6)
            UpdateLanMode(LanMode7, Assigned7.valrevexDisableText Or Not Assigned7.Checked, 7)
            UpdateLanMode(LanMode8, Assigned8.valrevexDisableText Or Not Assigned8.Checked, 8)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Puts both alerts' help strings, joined by ", ", into the help label while the row's checkbox
    ''' is checked, and "Disabled" otherwise. It checks only Checked, not the checkbox's disable
    ''' flag.
    ''' </summary>
    Private Sub ShowLanModeHelp(Assigned As valrevexCheckBox, index As Integer)
        Try
            If Assigned.Checked Then
                ' Neither alert array is checked for Nothing. A failure is reported through
                ' TransferError and leaves the previous help text in place.
                lblHelp.Text = String.Concat(alertsMdiMod(index).GetHelp(), ", ", alertsMdiMod1(index).GetHelp())
            Else
                lblHelp.Text = "Disabled"
            End If
        Catch ex As Exception
            TransferError(ex, String.Concat(Name, ".ShowLanModeHelp"))
        End Try
    End Sub

    ''' <summary>
    ''' Shows help for row 0 when the pointer enters its mode label.
    ''' </summary>
    Private Sub LanMode0_MouseEnter(sender As Object, e As EventArgs) Handles LanMode0.MouseEnter
        Try
            ShowLanModeHelp(Assigned0, 0)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the row 1 help using Assigned1 and index 1.
    ''' </summary>
    Private Sub LanMode1_MouseEnter(sender As Object, e As EventArgs)
        Try
            ShowLanModeHelp(Assigned1, 1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the row 2 help using Assigned2 and index 2.
    ''' </summary>
    Private Sub LanMode2_MouseEnter(sender As Object, e As EventArgs)
        Try
            ShowLanModeHelp(Assigned2, 2)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the row 3 help using Assigned3 and index 3.
    ''' </summary>
    Private Sub LanMode3_MouseEnter(sender As Object, e As EventArgs)
        Try
            ShowLanModeHelp(Assigned3, 3)
        Catch
        End Try
    End Sub


#End Region

End Class
