' Adapts the Eth1000 unit screen's Line, Link, Ports, QVLAN and setup pages to the unit's firmware
' version and keeps their controls consistent with datapoint alerts and user choices. AdjustVer is
' the entry point for version layout. It runs each page's configure routine, then adds or removes
' the Advanced tab against the bands below 32, 32 to 63, and 64 and up, and calls OrderTabs last
' to fix the order of the trailing tabs. Alert and change handlers route per-pipe or per-port
' updates by index into the shared left and right line views, the eight QVLAN member panels and
' the HopLimit fields. Owner-draw handlers paint combo items orange when an item exceeds the limit
' set by a related control. The shared state used here is pTab1, QvFilter_En and m_TestMode.
#Region " Imports "

Imports System
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Linq
Imports ValrevexControls
Imports ValrevexObjects
Imports VALREVEX.Constants
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports System.ComponentModel

#End Region

Partial Public Class Eth1000
    Inherits UnitBaseControl

#Region " Alert Handlers "

#Region " Main Tab Alerts "

    ''' <summary>
    ''' Index selects one of eight QVLAN member panels, and any index outside 0 to 7 falls back to
    ''' the first. The flag is stored for every port, but the panel is refreshed only while the
    ''' QVLAN tab (index 5) is open and Index equals the port shown in grbPortSel2.Tag.
    ''' </summary>
    Private Sub OnQFilterChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim QvLanMembers As valrevexGbeQvLanMembers

            Select Case Index
                Case 0
                    QvLanMembers = QvLanMembers1
                Case 1
                    QvLanMembers = QvLanMembers2
                Case 2
                    QvLanMembers = QvLanMembers3
                Case 3
                    QvLanMembers = QvLanMembers4
                Case 4
                    QvLanMembers = QvLanMembers5
                Case 5
                    QvLanMembers = QvLanMembers6
                Case 6
                    QvLanMembers = QvLanMembers7
                Case 7
                    QvLanMembers = QvLanMembers8
                Case Else
                    QvLanMembers = QvLanMembers1
            End Select

            Select Case MainTabControl.SelectedIndex
                Case 5 'QVlans
                    ' The first "=" assigns and the second compares, so the stored flag is True
                    ' only for the exact text "Enabled" and False for anything else, such as
                    ' "Disabled".
                    QvFilter_En(Index) = Value = "Enabled"
                    If Index = grbPortSel2.Tag Then
                        QvFilter_CheckedChanged(QvFilter_En(Index))
                        QvLanMembers.ShowDisabled()
                        ' Below firmware 64, the static-members group is shown only while the
                        ' filter is enabled.
                        If Unit.Version < 64 Then
                            grbQVLanStaticMembers.Visible = QvFilter_En(Index)
                        End If
                    End If
            End Select

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnQFilterChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The TDM mode for pipe Index is written to both the left and right line views, so switching
    ''' sides shows the same mode. It happens only while the Link tab (index 1) is selected.
    ''' </summary>
    Private Sub OnTdmModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 1 'link
                    Me.ValrevexGbeLineL.TdmMode(Index) = Value
                    Me.ValrevexGbeLineR.TdmMode(Index) = Value
            End Select

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnTdmModeChanged")
        End Try
    End Sub

#End Region

#End Region

#Region " Version Custom "

    Private Sub AdjustVer()
        ' The Advanced page is captured once, while all 11 tabs are still present, so a later pass
        ' for firmware 64 and up can add the same page back after an older-version pass removed
        ' it.
        If pTab1 Is Nothing And MainTabControl.TabCount = 11 Then
            'PreFW 33, pTab1 store Txp, TxD and ALS
            pTab1 = MainTabControl.TabPages("tabAdvanced")
        End If

        ' The page configure routines run before any tab is removed or added, so they still reach
        ' controls on every page.
        LineSetupTabConfigure()
        LineMonitorConfigure()
        PortSetupTabConfigure()
        PortDetailsTabConfigure()
        QvlanTabConfigure()
        MacTabConfigure()


        ' Firmware below 32 and firmware 32 to 63 take the same tab action, removing Advanced and
        ' naming the tab "QVLANs". Only 64 and up renames it to "VLANs" and restores Advanced.
        If Unit.Version < 32 Then
            'PreFW 32
            TabQvLans.Text = "QVLANs"
            If MainTabControl.TabPages("tabAdvanced") IsNot Nothing Then
                MainTabControl.TabPages.Remove(MainTabControl.TabPages("tabAdvanced"))
            End If

        ElseIf Unit.Version < 64 Then
            'PreFW 64
            TabQvLans.Text = "QVLANs"
            If MainTabControl.TabPages("tabAdvanced") IsNot Nothing Then
                MainTabControl.TabPages.Remove(MainTabControl.TabPages("tabAdvanced"))
            End If

        Else
            'FW64
            TabQvLans.Text = "VLANs"
            If MainTabControl.TabPages("tabAdvanced") Is Nothing Then
                MainTabControl.TabPages.Add(pTab1)
            End If

        End If

        ' Ordering comes last, so a page that was just added again is moved into its place among
        ' the trailing tabs.
        OrderTabs()

    End Sub

    ''' <summary>
    ''' Each named page is removed and appended in turn, so the order of these moves becomes the
    ''' order at the end of the strip. Tabs not named here keep their relative order in front. Key
    ''' lookup in the tab collection ignores case, which is why "TabAdvanced" finds the page that
    ''' AdjustVer handles as "tabAdvanced".
    ''' </summary>
    Private Sub OrderTabs()
        Dim t As TabPage

        If Unit.Version < 64 Then
            'PreFW 64
            'PortStats -> MAC -> TP -> TL
            t = MainTabControl.TabPages("TabPortStats")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

            t = MainTabControl.TabPages("TabMacTable")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

            t = MainTabControl.TabPages("TabTraffPass")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

            t = MainTabControl.TabPages("TabTraffLost")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

        Else
            'FW64  
            'MAC -> PortStats -> TP -> TL -> AV

            t = MainTabControl.TabPages("TabMacTable")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

            t = MainTabControl.TabPages("TabPortStats")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

            t = MainTabControl.TabPages("TabTraffPass")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

            t = MainTabControl.TabPages("TabTraffLost")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

            t = MainTabControl.TabPages("TabAdvanced")
            MainTabControl.TabPages.Remove(t)
            MainTabControl.TabPages.Add(t)

        End If

        t = Nothing

    End Sub

#End Region

#Region " Paddleborad "

    ''' <summary>
    ''' The selected board's ValueTag decides whether the adapter fields apply. A tag above 2, for
    ''' example 3, enables the module, the A1/B1 labels and the type and status text. A tag of 2 or
    ''' less greys them out.
    ''' </summary>
    Private Sub Paddleboard_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Paddleboard.TextChanged
        If Paddleboard IsNot Nothing AndAlso Paddleboard.Text <> "" Then
            'update based on Paddleboard selected
            Dim BType As Integer = Paddleboard.ValueTag(Paddleboard.Text)
            Dim paddle As Boolean = BType > 2
            'show or hide the BX adapter part
            ModAb.valrevexEnabled = paddle
            lblExpA1.Enabled = paddle
            lblExpB5.Enabled = paddle
            Me.TypeA1.valrevexDisableText = Not paddle
            Me.TypeB1.valrevexDisableText = Not paddle
            Me.StatusA1.valrevexDisableText = Not paddle
            Me.StatusB1.valrevexDisableText = Not paddle

        End If
    End Sub

#End Region

#Region " Line page "

    ''' <summary>
    ''' StatusA2 and StatusB2 mirror the trimmed text and the back and fore colours of StatusA1 and
    ''' StatusB1, so the second copy of each status always looks the same as the first.
    ''' </summary>
    Private Sub StatusA1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusA1.TextChanged
        StatusA2.Text = StatusA1.Text.Trim

    End Sub
    Private Sub StatusB1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusB1.TextChanged
        StatusB2.Text = StatusB1.Text.Trim
    End Sub

    Private Sub StatusA1_BackcolorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusA1.BackColorChanged
        StatusA2.BackColor = StatusA1.BackColor
    End Sub
    Private Sub StatusB1_BackcolorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusB1.BackColorChanged
        StatusB2.BackColor = StatusB1.BackColor
    End Sub

    Private Sub StatusA1_ForecolorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusA1.ForeColorChanged
        StatusA2.ForeColor = StatusA1.ForeColor
    End Sub
    Private Sub StatusB1_ForecolorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusB1.ForeColorChanged
        StatusB2.ForeColor = StatusB1.ForeColor
    End Sub

    ''' <summary>
    ''' The help line shows the description of StatusA1's current value. Ber_MouseLeave clears it
    ''' again.
    ''' </summary>
    Private Sub StatusA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = GetHelpDesc(Me.StatusA1)
    End Sub
    Private Sub StatusB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = GetHelpDesc(Me.StatusB1)
    End Sub
    Private Sub Ber_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = ""
    End Sub

    ''' <summary>
    ''' The control is late bound, so any control exposing valrevexGrpIndex, valrevexDpName and
    ''' valrevexDpArrayIndex works. GrpIndex is 1-based, so a value of 2 reads group 1.
    ''' </summary>
    Private Function GetHelpDesc(ByVal myControl As Object) As String
        Dim myDp As IDatapoint

        Try
            myDp = Me.Unit.DatapointByName(myControl.valrevexGrpIndex - 1, myControl.valrevexDpName)
            If myDp IsNot Nothing Then
                Dim myValue As Object = myDp.Value(myControl.valrevexDpArrayIndex)
                If myValue IsNot Nothing Then
                    ' If the current value is in the datapoint's allowed list, that entry's own
                    ' description is returned. Otherwise the datapoint's general description is
                    ' returned. A missing datapoint, a missing value or an error all give "".
                    Dim valueIndex As Integer = myDp.AllowedValueIndex(myValue)
                    Dim sVal As String = ""
                    If valueIndex >= 0 Then
                        sVal = myDp.AllowedValueDescription(valueIndex)
                    Else
                        sVal = myDp.Description
                    End If
                    Return sVal
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ": Help Description not available")
        End Try

        Return ""

    End Function

    Private Sub LinePortMode_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Changes are ignored while the combo is hidden, so the slot list is rebuilt only for
            ' a mode the user can see.
            If Not LinePortMode.Visible Then Exit Sub

            ' The patterns are checked in this order, and none of them is a substring of another,
            ' so for example "-24" does not match "-4". Text with none of these suffixes leaves
            ' the slot list as it is, and any error is silently ignored.
            If LinePortMode.Text.IndexOf("-4") >= 0 Then
                LoadControl(Me.NumSlots1, 4)
            ElseIf LinePortMode.Text.IndexOf("-6") >= 0 Then
                LoadControl(Me.NumSlots1, 6)
            ElseIf LinePortMode.Text.IndexOf("-12") >= 0 Then
                LoadControl(Me.NumSlots1, 12)
            ElseIf LinePortMode.Text.IndexOf("-24") >= 0 Then
                LoadControl(Me.NumSlots1, 24)

            End If

        Catch
        End Try


    End Sub

    ''' <summary>
    ''' The combo is filled with the first num allowed values of its datapoint, in datapoint order.
    ''' </summary>
    Private Sub LoadControl(ByVal myControl As valrevexComboBox, ByVal num As Integer)
        Dim myDp As IDatapoint
        Dim AllValues As Object
        Dim i, j As Integer

        Try
            myDp = Me.Unit.DatapointByName(myControl.valrevexGrpIndex - 1, myControl.valrevexDpName)
            If myDp IsNot Nothing Then
                AllValues = myDp.AllowedValues
                If AllValues IsNot Nothing Then
                    'get the first num values (based on Datapoint AllowedValues)
                    j = Math.Min(num, AllValues.length)
                    myControl.Items.Clear()
                    For i = 0 To j - 1
                        myControl.Items.Add(AllValues(i))
                    Next

                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & "." & myControl.Name & ": Datapoint values not available")
        End Try

    End Sub

    Private Sub FrameMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' An empty selection skips the ValueTag lookup. Lookup errors go to TransferError.
            If FrameMode.Text = "" Then Exit Sub
            Dim BType As Integer = FrameMode.ValueTag(FrameMode.Text)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".FrameMode_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' In this owner-draw handler, each port-mode item's speed comes from its trailing digits. The
    ''' item is painted orange when that speed is below the slot count selected in NumSlots1.
    ''' </summary>
    Private Sub LinePortMode_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)

        Try
            Dim Color As Drawing.Brush
            Dim s As String
            Dim speed, NumSlots As Integer
            s = CStr(LinePortMode.Items(e.Index))

            ' The suffixes are tested in the order 3, 4, 6, 12, 24, and the first match wins. An
            ' item with none of them gets speed 1 and slot count 1, so it is always drawn black.
            If s.EndsWith("3") Then
                speed = 3
            ElseIf s.EndsWith("4") Then
                speed = 4
            ElseIf s.EndsWith("6") Then
                speed = 6
            ElseIf s.EndsWith("12") Then
                speed = 12
            ElseIf s.EndsWith("24") Then
                speed = 24
            Else
                speed = 1
                NumSlots = 1
            End If

            If speed <> 1 Then
                NumSlots = 1
                ' The slot count stays 1 when NumSlots1 shows the "-" placeholder or nothing. For
                ' example, an item ending in "12" is drawn black against 1 slot and orange against
                ' a tag of 16.
                If NumSlots1.Text <> "-" And NumSlots1.Text <> "" Then NumSlots = NumSlots1.ValueTag(NumSlots1.Text)
            End If

            If speed < NumSlots Then
                Color = Brushes.Orange
            Else
                Color = Brushes.Black
            End If

            e.DrawBackground()
            e.Graphics.DrawString(CStr(LinePortMode.Items(e.Index)), e.Font, Color, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Each peak-rate period item is compared with the validity time shown in PeakValid, and items
    ''' longer than that time are painted orange.
    ''' </summary>
    Private Sub PeakRatePeriod_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles PeakRatePeriod.DrawItem

        Try
            Dim myFormat As Drawing.Brush
            Dim timeBase, timeFactor, timeBase2, timeFactor2 As Integer
            Dim s As String

            'get current time and time factor
            If PeakValid.Text.EndsWith(" sec") Then
                timeBase = 1
            ElseIf PeakValid.Text.EndsWith(" min") Then
                timeBase = 2
            ElseIf PeakValid.Text.EndsWith(" hr") Or PeakValid.Text.EndsWith(" hrs") Then
                timeBase = 3
            ElseIf PeakValid.Text.EndsWith(" day") Or PeakValid.Text.EndsWith(" days") Then
                timeBase = 4
            ElseIf PeakValid.Text.EndsWith("mo") Then
                timeBase = 5
            End If

            ' The leading number is recognised only as 1, 2, 5, 10 or 30. Any other number leaves
            ' the factor at 0.
            If PeakValid.Text.StartsWith("1 ") Then
                timeFactor = 1
            ElseIf PeakValid.Text.StartsWith("2 ") Then
                timeFactor = 2
            ElseIf PeakValid.Text.StartsWith("5 ") Then
                timeFactor = 5
            ElseIf PeakValid.Text.StartsWith("10 ") Then
                timeFactor = 10
            ElseIf PeakValid.Text.StartsWith("30 ") Then
                timeFactor = 30
            End If

            s = CStr(PeakRatePeriod.Items(e.Index))
            'get event time and time factor
            If s.EndsWith(" sec") Then
                timeBase2 = 1
            ElseIf s.EndsWith(" min") Then
                timeBase2 = 2
            ElseIf s.EndsWith(" hr") Or s.EndsWith(" hrs") Then
                timeBase2 = 3
            ElseIf s.EndsWith(" day") Or s.EndsWith(" days") Then
                timeBase2 = 4
            ElseIf s.EndsWith("mo") Then
                timeBase2 = 5
            End If

            If s.StartsWith("1 ") Then
                timeFactor2 = 1
            ElseIf s.StartsWith("2 ") Then
                timeFactor2 = 2
            ElseIf s.StartsWith("5 ") Then
                timeFactor2 = 5
            ElseIf s.StartsWith("10 ") Then
                timeFactor2 = 10
            ElseIf s.StartsWith("30 ") Then
                timeFactor2 = 30
            End If

            'if the event time base and factor is greater than the current time base and factor
            'Show warning
            If (100 * timeBase2 + timeFactor2) > (100 * timeBase + timeFactor) Then
                myFormat = Brushes.Orange
            Else
                myFormat = Brushes.Black
            End If

            e.DrawBackground()
            e.Graphics.DrawString(CStr(PeakRatePeriod.Items(e.Index)), e.Font, myFormat, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Passing True hides the left side of both the traffic-passed and traffic-lost plots together.
    ''' Exceptions are ignored.
    ''' </summary>
    Private Sub TrafficLeft(ByVal Disabled As Boolean)
        Try
            'Link Page. Enable/disable LEFT side of traffpass/fail plots
            Me.ValrevexGbeTraffPassed1.valrevexShowLeft = Not Disabled
            Me.ValrevexGbeTraffLost1.valrevexShowLeft = Not Disabled
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' This is the same as TrafficLeft but for the right side of both plots.
    ''' </summary>
    Private Sub TrafficRight(ByVal Disabled As Boolean)
        Try
            'Link Page. Enable/disable RIGHT side of traffpass/fail plots
            Me.ValrevexGbeTraffPassed1.valrevexShowRight = Not Disabled
            Me.ValrevexGbeTraffLost1.valrevexShowRight = Not Disabled
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Index 0 to 2 selects HopLimit1 to HopLimit3. Every other index, including 3, selects
    ''' HopLimit4. The field is greyed out while its pipe has no slots assigned.
    ''' </summary>
    Private Sub SlotsAssigned(ByVal Index As Integer, ByVal assigned As Boolean)
        'Link page: Enable/disable Paddleboard selection based on if slots are assigned to loop
        Select Case Index
            Case 0
                'Here we are saying if port is NOT assigned disable datapoint because cannot change while not assigned
                HopLimit1.valrevexDisableText = Not assigned
            Case 1
                HopLimit2.valrevexDisableText = Not assigned
            Case 2
                HopLimit3.valrevexDisableText = Not assigned
            Case Else
                HopLimit4.valrevexDisableText = Not assigned
        End Select

    End Sub

    ''' <summary>
    ''' One handler serves the topology and slot-count controls of all four pipes, and the sender
    ''' identifies the pipe. A pipe counts as assigned when its topology is not "Off" and its slot
    ''' text does not contain " = 0". For example, slot text ending in " = 0" marks it unassigned
    ''' whatever the topology says.
    ''' </summary>
    Private Sub Topology1m_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim assigned As Boolean

        If sender Is Topology1m Or sender Is NumSlots1m Then
            assigned = (Topology1m.Text <> "Off") And Not NumSlots1m.Text.Contains(" = 0")
            SlotsAssigned(0, assigned)
        ElseIf sender Is Topology2m Or sender Is NumSlots2m Then
            assigned = (Topology2m.Text <> "Off") And Not NumSlots2m.Text.Contains(" = 0")
            SlotsAssigned(1, assigned)
        ElseIf sender Is Topology3m Or sender Is NumSlots3m Then
            assigned = (Topology3m.Text <> "Off") And Not NumSlots3m.Text.Contains(" = 0")
            SlotsAssigned(2, assigned)
        ElseIf sender Is Topology4m Or sender Is NumSlots4m Then
            assigned = (Topology4m.Text <> "Off") And Not NumSlots4m.Text.Contains(" = 0")
            SlotsAssigned(3, assigned)
        End If

    End Sub

    Private Sub FwVersion1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The check runs only when ShowVersionChange is set and the text is a real value, not
        ' blank or the "-" placeholder.
        If ShowVersionChange And FwVersion1.Text <> "" And FwVersion1.Text <> "-" Then
            FwVersion(FwVersion1.Text)
        End If
    End Sub

    Private Sub FwVersion(ByVal Version As String)
        'ShowVersionChange notifies unit if it has been rediscovered (removed and discovered again)
        'this is based on the Miscellaneous tab dp, FW Version
        If CInt(Version) <> Unit.Version Then
            Dim s As String = "Current unit version is different from unit version at the time of the last discovery; please re-discover unit"
            MsgBox(s, MsgBoxStyle.Exclamation, "Unit rediscovery required")

        End If


    End Sub
#End Region

#Region " Line Monitor Page "

    Private Sub LineMonitorConfigure()
        ' Both line views get the firmware version so they can adapt their own display to it.
        ValrevexGbeLineL.FirmwareVersion = Unit.Version 'Pass in firmware version
        ValrevexGbeLineR.FirmwareVersion = Unit.Version
    End Sub


#End Region

#Region " Ports Page "

    '''this just updates the TDM radio buttons on the ports page
    Private Sub UpdateLineView(ByVal Index As Integer)
        ' Nothing happens until the topology alert for this pipe exists. Its ValueTag decides the
        ' radio state: tag 5 disables that pipe's TDM radio button. An index above 3 changes
        ' nothing.
        If alertTopology(Index) Is Nothing Then Exit Sub
        Dim type As Integer
        type = alertTopology(Index).ValueTag(alertTopology(Index).Value)
        Select Case Index
            Case 0
                'may become used if the user selects the Qvlan tab, then clicks the Off option for the slot, then clicks
                'on Line tab- would look very odd if the TdM1 radio button were enabled (at least VB puts
                'a small blue ball next to the enabled (but not selected) Tdm1 radio button).
                Me.Tdm1Sel.Enabled = (type <> 5)
            Case 1
                Me.Tdm2Sel.Enabled = (type <> 5)
            Case 2
                Me.Tdm3Sel.Enabled = (type <> 5)
            Case 3
                Me.Tdm4Sel.Enabled = (type <> 5)
        End Select
    End Sub

    Private Sub UnitName_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Each click on the unit name flips test mode, so two clicks restore the previous state.
        m_TestMode = Not m_TestMode

    End Sub
#End Region

#Region " Link Page "
    Private Sub UpdateLineTab(ByVal Index As Integer)
    End Sub

    ''' <summary>
    ''' Both line views take the port rate from this label's ValueTag. Each is written only when its
    ''' rate differs, so an unchanged rate does not trigger a redundant property set.
    ''' </summary>
    Private Sub PortMode_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPortMode1.TextChanged
        'The label is on invisible sub control valrevexGbePortMode

        If Me.ValrevexGbeLineL.PortRate <> lblPortMode1.ValueTag(lblPortMode1.Text) Then
            Me.ValrevexGbeLineL.PortRate = lblPortMode1.ValueTag(lblPortMode1.Text)
        End If
        If Me.ValrevexGbeLineR.PortRate <> lblPortMode1.ValueTag(lblPortMode1.Text) Then
            Me.ValrevexGbeLineR.PortRate = lblPortMode1.ValueTag(lblPortMode1.Text)
        End If

    End Sub

    '''Radio buttons on the traffic monitor tab
    Private Sub Tdm1Sel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tdm1Sel.CheckedChanged
        ' CheckedChanged fires for the button being cleared as well as the one being set, so only
        ' the newly checked button acts. TDM pipes are numbered from 0, so Tdm1Sel selects pipe 0
        ' in both line views.
        If Me.Tdm1Sel.Checked Then
            Me.ValrevexGbeLineL.SelectedTdm = 0
            Me.ValrevexGbeLineR.SelectedTdm = 0
        End If
    End Sub
    Private Sub Tdm2Sel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tdm2Sel.CheckedChanged
        If Me.Tdm2Sel.Checked Then
            Me.ValrevexGbeLineL.SelectedTdm = 1
            Me.ValrevexGbeLineR.SelectedTdm = 1
        End If
    End Sub
    Private Sub Tdm3Sel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tdm3Sel.CheckedChanged
        If Me.Tdm3Sel.Checked Then
            Me.ValrevexGbeLineL.SelectedTdm = 2
            Me.ValrevexGbeLineR.SelectedTdm = 2
        End If
    End Sub
    Private Sub Tdm4Sel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tdm4Sel.CheckedChanged
        If Me.Tdm4Sel.Checked Then
            Me.ValrevexGbeLineL.SelectedTdm = 3
            Me.ValrevexGbeLineR.SelectedTdm = 3
        End If
    End Sub

    ''' <summary>
    ''' The Left and Right buttons make exactly one of the two line views visible. As with the TDM
    ''' buttons, only the checked event acts.
    ''' </summary>
    Private Sub Left_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftButton.CheckedChanged
        If Me.LeftButton.Checked = True Then
            ValrevexGbeLineL.Visible = True
            ValrevexGbeLineR.Visible = False
        End If
    End Sub

    Private Sub Right_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightButton.CheckedChanged
        If Me.RightButton.Checked = True Then
            ValrevexGbeLineL.Visible = False
            ValrevexGbeLineR.Visible = True
        End If
    End Sub

    Private Sub FwVersion3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'This is just so we can use it for version change notification
        If ShowVersionChange And FwVersion3.Text <> "" And FwVersion3.Text <> "-" Then
            FwVersion(FwVersion3.Text)
        End If
    End Sub

    ''' <summary>
    ''' The help text is chosen by comparing the sender's reference against each button.
    ''' </summary>
    Private Sub TdmEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tdm1Sel.MouseEnter, Tdm2Sel.MouseEnter, Tdm3Sel.MouseEnter, Tdm4Sel.MouseEnter
        If sender Is Tdm1Sel Then
            lblHelp.Text = "Display line information for TDM pipe #1"
        ElseIf sender Is Tdm2Sel Then
            lblHelp.Text = "Display line information for TDM pipe #2"
        ElseIf sender Is Tdm3Sel Then
            lblHelp.Text = "Display line information for TDM pipe #3"
        ElseIf sender Is Tdm4Sel Then
            lblHelp.Text = "Display line information for TDM pipe #4"
        ElseIf sender Is LeftButton Then
            lblHelp.Text = "Display line information for Left Line Port"
        ElseIf sender Is RightButton Then
            lblHelp.Text = "Display line information for Right Line Port"
        End If
    End Sub

    ''' <summary>
    ''' Leaving any TDM button clears the help line.
    ''' </summary>
    Private Sub TdmLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tdm1Sel.MouseLeave, Tdm2Sel.MouseLeave, Tdm3Sel.MouseLeave, Tdm4Sel.MouseLeave
        lblHelp.Text = ""
    End Sub

#End Region

#Region " Setup Page(Line Tab ) "

    ''' <summary>
    ''' Below firmware 32, the single TDM input control, the wide security group and layout 1 are
    ''' used, and the load-defaults group is hidden. Firmware 32 to 63 and 64 and up share the same
    ''' slot-based layout.
    ''' </summary>
    Private Sub LineSetupTabConfigure()
        'PreFW 32, 33-63, FW 64    
        If Unit.Version < 32 Then
            '#1 PreFW 32
            Me.ValrevexGbeTdmIn1.Visible = True
            Me.ValrevexGbeTdmSlots1.Visible = False
            grbSecurity.Width = 610
            SecurityMode1.Left = 215
            grbLoadDefaults.Visible = False

            AdjTdmPipe(1)

        ElseIf Unit.Version < 64 Then
            '#2 PreFW 64
            Me.ValrevexGbeTdmIn1.Visible = False
            Me.ValrevexGbeTdmSlots1.Visible = True
            grbSecurity.Width = 300
            SecurityMode1.Left = 90
            grbLoadDefaults.Visible = True

            AdjTdmPipe(2)

        Else
            '#3 FW 64
            Me.ValrevexGbeTdmIn1.Visible = False
            Me.ValrevexGbeTdmSlots1.Visible = True
            grbSecurity.Width = 300
            SecurityMode1.Left = 90
            grbLoadDefaults.Visible = True

            AdjTdmPipe(2)
        End If

    End Sub

    ''' <summary>
    ''' Layout 1 spaces the pipe labels 132 pixels apart (76, 208, 340, 472) at a width of 125.
    ''' Layout 2 spaces them 109 pixels apart (121 to 448) at a width of 102.
    ''' </summary>
    Private Sub AdjTdmPipe(ByVal ver As Integer)
        'ver=1: PreFW 32
        'ver=2; PreFW 64, 64
        Select Case ver
            Case 1
                'PreFW 32
                lblTdm1.Left = 76
                lblTdm2.Left = 208
                lblTdm3.Left = 340
                lblTdm4.Left = 472

                lblTdm1.Width = 125
                lblTdm2.Width = 125
                lblTdm3.Width = 125
                lblTdm4.Width = 125

            Case 2
                'PreFW 64, FW 64
                lblTdm1.Left = 121
                lblTdm2.Left = 230
                lblTdm3.Left = 339
                lblTdm4.Left = 448

                lblTdm1.Width = 102
                lblTdm2.Width = 102
                lblTdm3.Width = 102
                lblTdm4.Width = 102
        End Select

        ' The topology combos copy each label's position and width, so they stay aligned under
        ' their headers in either layout.
        Topology1x.Left = lblTdm1.Left
        Topology2.Left = lblTdm2.Left
        Topology3.Left = lblTdm3.Left
        Topology4.Left = lblTdm4.Left

        Topology1x.Width = lblTdm1.Width
        Topology2.Width = lblTdm2.Width
        Topology3.Width = lblTdm3.Width
        Topology4.Width = lblTdm4.Width

        ' The Ethernet-100 mode controls and their label are shown only for layout 2.
        E100Mode_1.Visible = ver > 1
        E100Mode_2.Visible = ver > 1
        E100Mode_3.Visible = ver > 1
        E100Mode_4.Visible = ver > 1
        lblEther100Mode.Visible = ver > 1
    End Sub

    Private Sub NumSlots_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)

        Try
            Dim Color As Drawing.Brush
            Dim NumSlots As valrevexComboBox = CType(sender, valrevexComboBox)
            Dim params As String
            Dim index1, num, SlotAsgnd As Integer

            ' The pipe limit comes from the port mode's suffix. It is checked from 24 down, so a
            ' mode ending in "24" is not read as 4, and text with no recognised suffix counts as
            ' 24.
            params = LinePortMode.Text

            If params.EndsWith("24") Then
                num = 24
            ElseIf params.EndsWith("12") Then
                num = 12
            ElseIf params.EndsWith("6") Then
                num = 6
            ElseIf params.EndsWith("4") Then
                num = 4
            Else
                num = 24
            End If

            params = CStr(NumSlots.Items(e.Index))
            index1 = params.LastIndexOf(" ")
            ' The slot count is the text after the item's last space, so an item ending in "= 12"
            ' gives 12.
            SlotAsgnd = CInt(params.Substring(index1 + 1, params.Length - index1 - 1))

            ' Against a mode ending in "6", an item of 12 slots is drawn orange and an item of 4
            ' slots is drawn black.
            If num < SlotAsgnd Then
                Color = Brushes.Orange
            Else
                Color = Brushes.Black
            End If

            e.DrawBackground()
            e.Graphics.DrawString(CStr(NumSlots.Items(e.Index)), e.Font, Color, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()

        Catch
        End Try
    End Sub

#End Region

End Class
