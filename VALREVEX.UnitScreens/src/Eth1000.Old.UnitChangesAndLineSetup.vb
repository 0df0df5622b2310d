' Handles tab switching and the change callbacks for the Eth1000 unit screen, refreshing only the
' views that are on screen. Each valrevexAlert callback checks which main tab is selected and
' refreshes that tab's view for the port or line given by Index. m_UnitOption and
' m_FirmwareVersion pick between two tab layouts: AdjustVer configures the sub-controls, adds or
' removes the Advanced page and calls OrderTabs, and the tab-selection handler maps the selected
' tab to SelectedCollectionIndex using offsets from the same test. Most handlers send exceptions
' to TransferError instead of raising them.
Option Strict On
Option Explicit On

Imports System.Math
Imports VALREVEX.Framework.Controls
Imports VALREVEX.Framework.BaseClasses
Imports VALREVEX.Framework.ComponentModel
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports VALREVEX.Service
Imports VALREVEX.Service.Data

<CLSCompliant(False)> _
Partial Public Class Eth1000
    Inherits UnitBaseControl

    ''' <summary>
    ''' Runs when the main tab changes. It hides the page while that page's views are rebuilt, then
    ''' sets SelectedCollectionIndex from the tab position. The mapping depends on which layout
    ''' OrderTabs produced, so changing the tab order or the layout test means changing the offsets
    ''' here too.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As System.EventArgs)
        Dim Tab As TabPage = Nothing
        Try
            Dim SelTab As Integer = MainTabControl.SelectedIndex
            Tab = MainTabControl.TabPages(SelTab)
            ' Hiding the page avoids partial redraws during the refresh. It is made visible again
            ' both on success and in the Catch, so a failed refresh never leaves a blank page.
            Tab.Visible = False
            Me.Cursor = Cursors.WaitCursor

            ' Clears the selection in all eight MAC-allowed lists, so no stale row stays selected
            ' when the user comes back to that tab.
            ValrevexGbeMacAllowed1.SelectedIndex = -1
            ValrevexGbeMacAllowed2.SelectedIndex = -1
            ValrevexGbeMacAllowed3.SelectedIndex = -1
            ValrevexGbeMacAllowed4.SelectedIndex = -1
            ValrevexGbeMacAllowed5.SelectedIndex = -1
            ValrevexGbeMacAllowed6.SelectedIndex = -1
            ValrevexGbeMacAllowed7.SelectedIndex = -1
            ValrevexGbeMacAllowed8.SelectedIndex = -1

            ' The Case values are IndexOf calls worked out at run time, and the first match wins.
            ' A page that has been removed gives -1, which can never equal a valid SelTab, so its
            ' case is skipped.
            Select Case SelTab
                Case MainTabControl.TabPages.IndexOf(TabLine)
                    For Port As Integer = 0 To 3
                        UpdateLineView(Port)
                    Next
                    SelectedCollectionIndex = SelTab
                Case MainTabControl.TabPages.IndexOf(TabSummary)
                    UpdateSummaryView(Nothing)
                    For Port As Integer = 0 To 7
                        ' Passes each of the eight ports' current assignment, as text, so every
                        ' port row on the summary is rebuilt.
                        UpdateSummaryTab(Port, CStr(alertsPortAssigned(Port).Value))
                    Next
                    SelectedCollectionIndex = SelTab
                Case MainTabControl.TabPages.IndexOf(TabQvLans)
                    ' PortSelect3.SelectedPort counts from 1, and the view wants a 0-based port.
                    ' SelectLoading is set only after the view has been filled.
                    UpdateVLansPortView(PortSelect3.SelectedPort - 1, True)
                    PortSelect3.SelectLoading = True
                    SelectedCollectionIndex = SelTab
                Case MainTabControl.TabPages.IndexOf(TabMacTable)
                    ' If no MAC sub-tab is selected, the first one is selected and
                    ' SelectedCollectionIndex keeps its previous value on this pass.
                    If MacTabControl.SelectedIndex = -1 Then
                        MacTabControl.SelectedIndex = 0
                    Else
                        'Relative to SelTab
                        If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                            ' The selected MAC sub-tab is added to SelTab. For example, with
                            ' SelTab 5 and sub-tab 1 the result is 6 in the older layout and 7
                            ' otherwise, because the newer layout adds one more slot.
                            SelectedCollectionIndex = SelTab + MacTabControl.SelectedIndex
                        Else
                            SelectedCollectionIndex = SelTab + MacTabControl.SelectedIndex + 1
                        End If
                    End If
                Case MainTabControl.TabPages.IndexOf(TabPortStats)
                    ' In the newer layout OrderTabs puts the MAC table before port statistics, and
                    ' this index is one less than the tab position.
                    If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                        SelectedCollectionIndex = SelTab
                    Else
                        SelectedCollectionIndex = SelTab - 1
                    End If

                Case MainTabControl.TabPages.IndexOf(TabTraffPass)
                    ' The group box Tag holds the selected TDM line counting from 1, so 1 is
                    ' subtracted before the view is refreshed. A Nothing Tag skips the refresh,
                    ' but the index below is still set.
                    If grbTdmSel.Tag IsNot Nothing Then
                        UpdatePassedView(CInt(grbTdmSel.Tag) - 1)
                    End If
                    ' Shifts by the number of MAC sub-tabs beyond the first. With 3 MAC sub-tabs
                    ' and SelTab 7 the result is 9.
                    SelectedCollectionIndex = SelTab + MacTabControl.TabCount - 1
                Case MainTabControl.TabPages.IndexOf(TabTraffLost)
                    If grbTdmSelect.Tag IsNot Nothing Then
                        UpdateLostView(CInt(grbTdmSelect.Tag) - 1)
                    End If
                    SelectedCollectionIndex = SelTab + MacTabControl.TabCount - 1
                Case MainTabControl.TabPages.IndexOf(TabAdvanced)
                    'Not refresh tabs that getting their data automaticly sent from the unit
                    SelectedCollectionIndex = SelTab + MacTabControl.TabCount - 1

                ' Every other tab maps one-to-one to its collection index.
                Case Else
                    SelectedCollectionIndex = SelTab
            End Select

            Me.Cursor = Cursors.Default
            Tab.Visible = True
            lblHelp.Text = ""
            Exit Sub

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If Tab IsNot Nothing Then Tab.Visible = True
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps m_FirmwareVersion in step with the unit. A message appears only when the value really
    ''' differs and ShowVersionChange is set. A non-numeric value makes CInt throw, which leaves the
    ''' stored version unchanged.
    ''' </summary>
    Private Sub OnFirmwareVersionChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim FirmVer As Integer = CInt(Value)
            If FirmVer <> m_FirmwareVersion Then
                m_FirmwareVersion = FirmVer
                If ShowVersionChange Then
                    Dim Message As String = "Current unit version is different from unit version at the time of the last discovery; please re-discover unit"
                    MsgBox(Message, MsgBoxStyle.OkOnly, "Unit rediscovery required")
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnFirmwareVersionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the fixed tab index 3 rather than IndexOf(TabSummary), so it relies on the tab order
    ''' staying as it is. The sender is passed on so the summary view can tell which datapoint
    ''' changed.
    ''' </summary>
    Public Sub OnPaddleboardChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 3 'Summary Tab
                    UpdateSummaryView(sender)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnPaddleboardChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the paddleboard handler, for the type of expansion module A.
    ''' </summary>
    Public Sub OnModuleATypeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 3 'Summary Tab
                    UpdateSummaryView(sender)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnModuleTypeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same as module A, for module B. Both handlers report errors under the same name.
    ''' </summary>
    Public Sub OnModuleBTypeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 3 'Summary Tab
                    UpdateSummaryView(sender)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnModuleTypeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Index is the line whose topology changed. Only the view for that line is refreshed, and tabs
    ''' 3 to 7 have nothing that depends on topology.
    ''' </summary>
    Public Sub OnTopologyChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 8 ' TrafficPassed Tab
                    UpdatePassedView(Index)
                Case 9 ' TrafficLost Tab
                    UpdateLostView(Index)
                Case 1 'Lines
                    UpdateLineView(Index)
                Case 2 'Alerts
                    UpdateLineView(Index)
                Case 3, 4, 5, 6, 7 'Summary (Qvlan), Security, DoS, PhyR1, PhyR2
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnTopologyChanged")
        End Try
    End Sub

    Public Sub OnNumSlotsChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' ValueTag maps the current value text to its numeric tag. A value it cannot map ends
            ' in TransferError.
            Dim val As Integer = sender.ValueTag(sender.Value)
            Select Case MainTabControl.SelectedIndex
                Case 0 'Setup Tab
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnNumSlotsChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the alarm and intruder handlers, this one passes the new value itself as the port's
    ''' assignment text.
    ''' </summary>
    Private Sub OnPortAssignedChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 3 'Summary Tab
                    UpdateSummaryTab(Index, Value.ToString)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnPortAssignedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' On the security tab the port's link status is refreshed. On the summary tab the row is
    ''' rebuilt with the port's current assignment, not with the alarm value that changed.
    ''' </summary>
    Private Sub OnAlarmEnableChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 4 'Security Tab
                    UpdateLinkStatus(Index)
                Case 3
                    UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnAlarmEnableChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Only stores the mode as text for later use; no view is refreshed here.
    ''' </summary>
    Public Sub OnSecurityModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            m_SecurityMode = CStr(Value)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSecurityModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the summary row for the affected port, using its current assignment text.
    ''' </summary>
    Private Sub OnIntruderAlertChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 3 'Summary Tab
                    UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnIntruderAlertChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same summary-row refresh as above, triggered by a change of port mode.
    ''' </summary>
    Private Sub OnPortModesChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 3 'Summary Tab
                    UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnPortModesChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same summary-row refresh, triggered by a change of the learn limit.
    ''' </summary>
    Private Sub OnLearnLimitChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 3 'Summary Tab
                    UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnLearnLimitChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the conflict flag for VLAN Index into all eight port member controls, since each one
    ''' keeps its own per-VLAN flag. If CBool fails, no control is updated, because the first
    ''' assignment throws.
    ''' </summary>
    Private Sub OnVidConflictExistsChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            GbePvLanMembers1.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers2.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers3.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers4.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers5.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers6.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers7.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers8.VidConflictExists(Index) = CBool(Value)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnVidConflictExistsChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Acts only while tab 5 is selected. The filter counts as enabled only when the text is
    ''' exactly "Enabled", with case mattering; any other text stores False.
    ''' </summary>
    Private Sub OnQFilterChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If MainTabControl.SelectedIndex = 5 Then
                QvFilter_En(Index) = CStr(Value) = "Enabled"
                ' The member panel is redrawn only when the changed port is the one shown in
                ' PortSelect3, which counts from 1. Ports outside 0 to 7 fall back to the first
                ' panel.
                If PortSelect3.SelectedPort > -1 AndAlso Index = PortSelect3.SelectedPort - 1 Then
                    QvFilter_CheckedChanged(QvFilter_En(Index))
                    Select Case Index
                        Case 0
                            QvLanMembers1.ShowDisabled()
                        Case 1
                            QvLanMembers2.ShowDisabled()
                        Case 2
                            QvLanMembers3.ShowDisabled()
                        Case 3
                            QvLanMembers4.ShowDisabled()
                        Case 4
                            QvLanMembers5.ShowDisabled()
                        Case 5
                            QvLanMembers6.ShowDisabled()
                        Case 6
                            QvLanMembers7.ShowDisabled()
                        Case 7
                            QvLanMembers8.ShowDisabled()
                        Case Else
                            QvLanMembers1.ShowDisabled()
                    End Select
                    ' The static-members group is tied to the filter state only in the older
                    ' layout.
                    If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                        grbQVLanStaticMembers.Visible = QvFilter_En(Index)
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnQFilterChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Index is the line. Both the left and the right line monitors get the same TDM flag, and only
    ''' while the line setup tab is on screen.
    ''' </summary>
    Private Sub OnTdmModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Select Case MainTabControl.SelectedIndex
                Case 1  'Line setup tab
                    ValrevexGbeLineL.TdmMode(Index) = CBool(Value)
                    ValrevexGbeLineR.TdmMode(Index) = CBool(Value)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnTdmModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the screen for the current unit option and firmware version. The sub-tab configure
    ''' calls run first, then the Advanced page is added or removed, then OrderTabs fixes the page
    ''' order.
    ''' </summary>
    Private Sub AdjustVer()
        Try
            'Remember the AdvancedTab, can be moved back to the normal mediastream
            If pTab1 Is Nothing And MainTabControl.TabCount = 11 Then
                pTab1 = MainTabControl.TabPages("tabAdvanced")
            End If

            LineSetupTabConfigure()
            LineMonitorConfigure()
            PortSetupTabConfigure()
            PortDetailsTabConfigure()
            QvlanTabConfigure()
            MacTabConfigure()

            ' Option above 1 or firmware 64 and up selects the newer layout, which is labelled
            ' "VLANs" and shows Advanced. All other cases are labelled "QVLANs" and have no
            ' Advanced page.
            If m_UnitOption > 1 OrElse m_FirmwareVersion >= 64 Then
                TabQvLans.Text = "VLANs"
                If MainTabControl.TabPages("tabAdvanced") Is Nothing Then
                    MainTabControl.TabPages.Add(pTab1)
                End If
            ElseIf m_FirmwareVersion >= 32 Then
                TabQvLans.Text = "QVLANs"
                If MainTabControl.TabPages("tabAdvanced") IsNot Nothing Then
                    MainTabControl.TabPages.Remove(MainTabControl.TabPages("tabAdvanced"))
                End If
            Else
                TabQvLans.Text = "QVLANs"
                If MainTabControl.TabPages("tabAdvanced") IsNot Nothing Then
                    MainTabControl.TabPages.Remove(MainTabControl.TabPages("tabAdvanced"))
                End If
            End If
            ' Must run after the add or remove above, because a re-added Advanced page lands at
            ' the end.
            OrderTabs()

        Catch ex As Exception
            TransferError(ex, Me.Name & ".AdjustVer")
        End Try
    End Sub

    ''' <summary>
    ''' Removing a page and adding it back moves it to the end. After these steps the listed pages
    ''' sit last, in the order shown, and all other pages stay in front of them in their previous
    ''' order.
    ''' </summary>
    Private Sub OrderTabs()
        Try
            Dim tTab As TabPage = Nothing
            ' Older layout: port statistics come before the MAC table, and there is no Advanced
            ' page.
            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                tTab = MainTabControl.TabPages("TabPortStats")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

                tTab = MainTabControl.TabPages("TabMacTable")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

                tTab = MainTabControl.TabPages("TabTraffPass")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

                tTab = MainTabControl.TabPages("TabTraffLost")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

            Else
                ' Newer layout: the MAC table comes before port statistics, and Advanced is last.
                ' MainTabControl_SelectedIndexChanged assumes this order when it works out its
                ' offsets.
                tTab = MainTabControl.TabPages("TabMacTable")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

                tTab = MainTabControl.TabPages("TabPortStats")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

                tTab = MainTabControl.TabPages("TabTraffPass")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

                tTab = MainTabControl.TabPages("TabTraffLost")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

                tTab = MainTabControl.TabPages("TabAdvanced")
                MainTabControl.TabPages.Remove(tTab)
                MainTabControl.TabPages.Add(tTab)

            End If
            tTab = Nothing
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OrderTabs")
        End Try
    End Sub

    ''' <summary>
    ''' Turns the expansion-module A and B widgets on or off. A paddleboard tag above 2 means
    ''' modules are fitted. Blank text or a missing unit leaves the widgets unchanged.
    ''' </summary>
    Private Sub Paddleboard_TextChanged(sender As Object, e As System.EventArgs)
        Try
            If Unit Is Nothing OrElse Paddleboard Is Nothing OrElse Paddleboard.Text = "" Then Exit Sub
            Dim pbVal As Integer = Paddleboard.ValueTag(Paddleboard.Text)
            Dim IsEnabled As Boolean = (pbVal > 2)

            ModAb.valrevexEnabled = IsEnabled
            lblExpA1.Enabled = IsEnabled
            lblExpB5.Enabled = IsEnabled

            TypeA1.valrevexDisableText = Not IsEnabled
            TypeB1.valrevexDisableText = Not IsEnabled

            StatusA1.valrevexDisableText = Not IsEnabled
            StatusB1.valrevexDisableText = Not IsEnabled

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Paddleboard_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' StatusA2 mirrors StatusA1's text without padding; the handlers below also copy its colours,
    ''' so the two labels always look the same.
    ''' </summary>
    Private Sub StatusA1_TextChanged(sender As Object, e As EventArgs)
        StatusA2.Text = StatusA1.Text.Trim
    End Sub

    Private Sub StatusB1_TextChanged(sender As Object, e As EventArgs)
        StatusB2.Text = StatusB1.Text.Trim
    End Sub

    Private Sub StatusA1_BackcolorChanged(sender As Object, e As EventArgs)
        StatusA2.BackColor = StatusA1.BackColor
    End Sub

    Private Sub StatusB1_BackcolorChanged(sender As Object, e As EventArgs)
        StatusB2.BackColor = StatusB1.BackColor
    End Sub

    Private Sub StatusA1_ForecolorChanged(sender As Object, e As EventArgs)
        StatusA2.ForeColor = StatusA1.ForeColor
    End Sub

    Private Sub StatusB1_ForecolorChanged(sender As Object, e As EventArgs)
        StatusB2.ForeColor = StatusB1.ForeColor
    End Sub

    ''' <summary>
    ''' Shows the description of the current status value in the help line; Ber_MouseLeave clears
    ''' it.
    ''' </summary>
    Private Sub StatusA_MouseEnter(sender As Object, e As EventArgs)
        lblHelp.Text = GetHelpDesc(StatusA1)
    End Sub

    Private Sub StatusB_MouseEnter(sender As Object, e As EventArgs)
        lblHelp.Text = GetHelpDesc(StatusB1)
    End Sub

    Private Sub Ber_MouseLeave(sender As Object, e As System.EventArgs)
        lblHelp.Text = ""
    End Sub

    ''' <summary>
    ''' valrevexGrpIndex counts from 1, hence the minus one. The current value is looked up in the
    ''' datapoint's allowed list: a match returns that value's own description, and otherwise the
    ''' datapoint's general description is used. A missing datapoint, a Nothing value or any
    ''' exception returns "".
    ''' </summary>
    Private Function GetHelpDesc(myControl As valrevexLabel) As String
        Try
            Dim datapoint As IDatapoint
            datapoint = Unit.DatapointByName(myControl.valrevexGrpIndex - 1, myControl.valrevexDpName)
            If datapoint IsNot Nothing Then
                Dim curValue As String = datapoint.Value(myControl.valrevexDpArrayIndex)
                If curValue IsNot Nothing Then
                    Dim AllowedIndex As Integer = datapoint.AllowedValueIndex(curValue)
                    Dim Descr As String = ""
                    If AllowedIndex >= 0 Then
                        Descr = datapoint.AllowedValueDescription(AllowedIndex)
                    Else
                        Descr = datapoint.Description
                    End If
                    Return Descr
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ": Help Description not available")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Owner-draws the peak-rate period list. Items longer than the period in PeakValid are drawn
    ''' orange, and all others are drawn black.
    ''' </summary>
    Private Sub PeakRatePeriod_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        Try
            If e.Index < 0 Then Exit Sub
            Dim CurBrush As Brush
            Dim yNumber As Integer, yUnit As Integer
            Dim oNumber As Integer, oUnit As Integer
            Dim myItem As String

            'Set yUnit and yNumber to calculate orange
            If PeakValid.Text.EndsWith(" sec") Then
                yUnit = 1
            ElseIf PeakValid.Text.EndsWith(" min") Then
                yUnit = 2
            ElseIf PeakValid.Text.EndsWith(" hr") Or PeakValid.Text.EndsWith(" hrs") Then
                yUnit = 3
            ElseIf PeakValid.Text.EndsWith(" day") Or PeakValid.Text.EndsWith(" days") Then
                yUnit = 4
            ElseIf PeakValid.Text.EndsWith("mo") Then
                yUnit = 5
            End If
            ' Only the counts 1, 2, 5, 10 and 30 are recognised; any other count stays 0.
            If PeakValid.Text.StartsWith("1 ") Then
                yNumber = 1
            ElseIf PeakValid.Text.StartsWith("2 ") Then
                yNumber = 2
            ElseIf PeakValid.Text.StartsWith("5 ") Then
                yNumber = 5
            ElseIf PeakValid.Text.StartsWith("10 ") Then
                yNumber = 10
            ElseIf PeakValid.Text.StartsWith("30 ") Then
                yNumber = 30
            End If

            'calculate per item which order of magnitude
            myItem = CStr(PeakRatePeriod.Items(e.Index))
            If myItem.EndsWith(" sec") Then
                oUnit = 1
            ElseIf myItem.EndsWith(" min") Then
                oUnit = 2
            ElseIf myItem.EndsWith(" hr") Or myItem.EndsWith(" hrs") Then
                oUnit = 3
            ElseIf myItem.EndsWith(" day") Or myItem.EndsWith(" days") Then
                oUnit = 4
            ElseIf myItem.EndsWith("mo") Then
                oUnit = 5
            End If
            If myItem.StartsWith("1 ") Then
                oNumber = 1
            ElseIf myItem.StartsWith("2 ") Then
                oNumber = 2
            ElseIf myItem.StartsWith("5 ") Then
                oNumber = 5
            ElseIf myItem.StartsWith("10 ") Then
                oNumber = 10
            ElseIf myItem.StartsWith("30 ") Then
                oNumber = 30
            End If

            ' Weighting the unit by 100 means the unit decides first and the count only breaks
            ' ties, since counts stay below 100. For example, PeakValid "10 min" scores 210: "1
            ' hr" scores 301 and is drawn orange, while "5 min" scores 205 and is drawn black. An
            ' equal score is drawn black.
            If (100 * oUnit + oNumber) > (100 * yUnit + yNumber) Then
                CurBrush = Brushes.Orange
            Else
                CurBrush = Brushes.Black
            End If

            ' Draw the background of the item 
            e.DrawBackground()
            ' Draw the string
            e.Graphics.DrawString(CStr(PeakRatePeriod.Items(e.Index)), e.Font, _
                    CurBrush, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            ' Draw a focus rectangle
            e.DrawFocusRectangle()

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PeakRatePeriod_DrawItem")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 to 2 selects hop limits 1 to 3. Any other value, including a negative one, falls to
    ''' hop limit 4.
    ''' </summary>
    Private Sub SlotsAssigned(ByVal Index As Integer, ByVal assigned As Boolean)
        Try
            Select Case Index
                Case 0
                    HopLimit1.valrevexDisableText = Not assigned
                Case 1
                    HopLimit2.valrevexDisableText = Not assigned
                Case 2
                    HopLimit3.valrevexDisableText = Not assigned
                Case Else
                    HopLimit4.valrevexDisableText = Not assigned
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotsAssigned")
        End Try
    End Sub

    ''' <summary>
    ''' Shared handler for the Topology and NumSlots labels of all four lines; the sender decides
    ''' the line. A line counts as assigned when its topology is not "Off" and its slot text has no
    ''' " = 0". For example, "Slots = 0" greys out that line's hop limit.
    ''' </summary>
    Private Sub Topology1m_TextChanged(sender As Object, e As EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            Dim assigned As Boolean = False
            If sender Is Topology1m Or sender Is NumSlots1m Then
                assigned = Not (Topology1m.Text = "Off") And Not NumSlots1m.Text.Contains(" = 0")
                SlotsAssigned(0, assigned)
            ElseIf sender Is Topology2m Or sender Is NumSlots2m Then
                assigned = Not (Topology2m.Text = "Off") And Not NumSlots2m.Text.Contains(" = 0")
                SlotsAssigned(1, assigned)
            ElseIf sender Is Topology3m Or sender Is NumSlots3m Then
                assigned = Not (Topology3m.Text = "Off") And Not NumSlots3m.Text.Contains(" = 0")
                SlotsAssigned(2, assigned)
            ElseIf sender Is Topology4m Or sender Is NumSlots4m Then
                assigned = Not (Topology4m.Text = "Off") And Not NumSlots4m.Text.Contains(" = 0")
                SlotsAssigned(3, assigned)
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Topology1m_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Gives both line monitors the version and option that decide how they draw. AdjustVer calls
    ''' this so the monitors follow any layout change.
    ''' </summary>
    Private Sub LineMonitorConfigure()
        ValrevexGbeLineL.FirmwareVersion = m_FirmwareVersion
        ValrevexGbeLineL.UnitOption = m_UnitOption

        ValrevexGbeLineR.FirmwareVersion = m_FirmwareVersion
        ValrevexGbeLineR.UnitOption = m_UnitOption

    End Sub

    ''' <summary>
    ''' A topology tag of 5 disables the TDM selector for that line. Lines outside 0 to 3 change
    ''' nothing, and an index beyond alertTopology's bounds ends in TransferError.
    ''' </summary>
    Private Sub UpdateLineView(ByVal Index As Integer)
        Try
            If alertTopology(Index) Is Nothing Then Exit Sub
            Dim topoVal As Integer = alertTopology(Index).ValueTag(alertTopology(Index).Value)

            Select Case Index
                Case 0
                    Tdm1Sel.Enabled = (topoVal <> 5)
                Case 1
                    Tdm2Sel.Enabled = (topoVal <> 5)
                Case 2
                    Tdm3Sel.Enabled = (topoVal <> 5)
                Case 3
                    Tdm4Sel.Enabled = (topoVal <> 5)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateLineView")
        End Try
    End Sub

    ''' <summary>
    ''' Each click flips test mode on or off.
    ''' </summary>
    Private Sub UnitName_Click(sender As Object, e As EventArgs)
        m_TestMode = Not m_TestMode
    End Sub

End Class
