' Eth100 drives a unit page on top of UnitBaseControl. Assigning Unit hides the page, hands the
' unit to the base, picks the SDH or SONET layout, shows the clear and copy buttons again and sets
' DisablePortTabs from whether the unit is local and its version. DisablePortTabs is shared state:
' it blocks Copy, Paste and tab indices 3 to 5. The tab-selection handler rebuilds the tab being
' opened, while the paddleboard, module-type and flash-version alert handlers refresh only the
' view of the tab already selected, so hidden tabs catch up when they are next opened. Mouse enter
' and leave handlers fill and clear lblHelp, mostly through GetHelpDesc.
Imports System.ComponentModel
Imports valrevexObjects
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class Eth100
    Inherits UnitBaseControl

#Region "Construct"
    ''' <summary>
    ''' Reading returns the base unit as is. Assigning first hides the tab control, the clear and
    ''' copy buttons and the Ethernet group boxes, and unchecks and disables every port radio
    ''' button, so no values from the previous unit stay on screen while the new one loads.
    ''' </summary>
    <System.CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As Service.Data.IUnit)
            Try
                'hide most of controls on General pages
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                clrCV.Visible = False
                clrPkHist.Visible = False
                clrMacTbl.Visible = False
                clrLanMacTbl.Visible = False
                clrAll.Visible = False
                copyP1.Visible = False
                grbEther.Visible = False
                grbEtherPort0.Visible = False

                Dim j As Integer
                'hide ether pages
                For j = 0 To PortDetailsRadioButtons.GetUpperBound(0)
                    ' The call with False before the uncheck and True after it brackets the
                    ' Checked change, so whatever PortDetailsRadioButtonMngHandlers turns off is
                    ' inactive only while the button is cleared.
                    PortDetailsRadioButtonMngHandlers(j, False)
                    PortDetailsRadioButtons(j).Checked = False
                    PortDetailsRadioButtonMngHandlers(j, True)
                    PortDetailsRadioButtons(j).Enabled = False
                Next
                grbSfpStatus.Visible = False
                grbPortConfig.Visible = False
                grbPortSel1.Visible = False

                ' The base must hold the new unit before Sdh, IsLocal and Version are read below,
                ' because the getter returns MyBase.Unit.
                MyBase.Unit = value

                ' With no unit the Finally block keeps MainTabControl hidden, leaving only the
                ' loading text and the hidden controls.
                If value Is Nothing Then Exit Property

                If Unit.Sdh Then
                    ShowSdh()
                Else
                    ShowSonet()
                End If

                clrCV.Visible = True
                clrPkHist.Visible = True
                clrMacTbl.Visible = True
                clrLanMacTbl.Visible = True
                clrAll.Visible = True
                copyP1.Visible = True

                ' Local units always get full port tabs. Network units need version 13 or later:
                ' version 12 gives DisablePortTabs = True, and if tab 3, 4 or 5 is open the
                ' selection is moved back to tab 0.
                If MyBase.Unit.IsLocal() Then
                    DisablePortTabs = False
                Else
                    DisablePortTabs = (MyBase.Unit.Version() < 13)
                    If DisablePortTabs AndAlso MainTabControl.SelectedIndex >= 3 AndAlso MainTabControl.SelectedIndex <= 5 Then
                        MainTabControl.SelectedIndex = 0
                    End If
                End If

            Catch ex As Exception
                TransferError(ex, Name & ".SetUnit")
            Finally
                ' Runs even after an error, so the tabs are shown whenever a non-null unit was
                ' passed, even if setup stopped part way.
                MainTabControl.Visible = value IsNot Nothing
            End Try
        End Set
    End Property

    ''' <summary>
    ''' After the base has finished configuring, lblPort0MII is sent behind its sibling controls and
    ''' hidden. Any exception here is swallowed and not reported.
    ''' </summary>
    <System.CLSCompliant(False)> _
    Protected Overrides Sub ConfigureDone(result As ConfigureResult)
        Try
            MyBase.ConfigureDone(result)
            lblPort0MII.SendToBack()
            lblPort0MII.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' With port tabs locked, Data is set to Nothing through ByRef, so the caller receives no
    ''' inventory, and the user is told to upgrade. Otherwise the base fills Data.
    ''' </summary>
    Protected Overrides Sub Copy(ByRef Data As IList(Of InventoryItem))
        If DisablePortTabs Then
            Data = Nothing
            MsgBox("Copy is disabled for this firmware version.  Please upgrade firmware in selected Ether-100 Unit.", _
                    MsgBoxStyle.Exclamation, "Firmware update required")
        Else
            MyBase.Copy(Data)
        End If
    End Sub

    ''' <summary>
    ''' Same firmware gate as Copy: while DisablePortTabs is set the base paste is skipped, so the
    ''' unit's configuration is left unchanged.
    ''' </summary>
    Protected Overrides Sub Paste(idByte As Integer, opt As Integer, Data As System.Collections.Generic.IList(Of InventoryItem))
        If DisablePortTabs Then
            MsgBox("Paste is disabled for this firmware version.  Please upgrade firmware in selected Ether-100 Unit.", _
                    MsgBoxStyle.Exclamation, "Firmware update required")
        Else
            MyBase.Paste(idByte, opt, Data)
        End If
    End Sub
#End Region

#Region "Copy/Paste"

    ''' <summary>
    ''' Asks for confirmation only when a location field was edited. Rack counts only for non-local
    ''' units, while Shelf and Slot count for any unit. OK sets UpdatePhysLocation; Cancel sets
    ''' Cancel and clears UpdatePhysLocation. When nothing was edited, both ByRef flags keep the
    ''' values the caller passed in.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            If (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim txt As String
                txt = "You are attempting to change Rack, Shelf, and/or Slot configuration. " & _
                               "This will cause the unit view to reload at the end of configuration and Undo function will not be available " & _
                               "for all previous configurations for this unit in this session. " & _
                               "You will not be able to Undo last changes. Proceed?"
                If MsgBox(txt, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, _
                                "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On an error both flags are cleared, so configuration goes on without a location
            ' update instead of being cancelled.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' Builds only the tab being opened. The tab stays hidden and the wait cursor is shown while it
    ''' is filled. Afterwards SelectedCollectionIndex records the index and the help text is
    ''' cleared.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim SelectTab As TabPage
        Dim I As Integer
        Try

            If Unit Is Nothing Then Exit Sub
            I = MainTabControl.SelectedIndex
            'test if disabled tab
            If DisablePortTabs AndAlso MainTabControl.SelectedIndex >= 3 AndAlso MainTabControl.SelectedIndex <= 5 Then
                MsgBox("This tab is locked out in network mode.  " & _
                "Please upgrade firmware in selected Ether-100 Unit.  This tab can still be used in local mode.", _
                MsgBoxStyle.Exclamation, "Firmware update required")
                MainTabControl.SelectedIndex = 0
                Exit Sub
            End If
            SelectTab = MainTabControl.TabPages(I)
            SelectTab.Visible = False  'hide until build complete
            Cursor = Cursors.WaitCursor

            'update page data for self if needed
            Select Case I
                ' The first two cases are found by IndexOf at run time. Select Case takes the
                ' first case that matches, so if TabLine or TabMacTable sat at index 0, 3, 4 or 5,
                ' its case would run instead of the fixed-number case below.
                Case MainTabControl.TabPages.IndexOf(TabLine)
                    'update CbwMode
                    If NumSlots1.Text <> "" Then
                        If NumSlots1.Text = "-" Then
                            ShowCbw(1)
                        Else
                            ShowCbw(NumSlots1.ValueTag(NumSlots1.Text))
                        End If
                    End If
                Case MainTabControl.TabPages.IndexOf(TabMacTable)
                    UpdateLanMacTable()
                Case 0
                    'nothing
                Case 3
                    UpdatePortsViewOnPbChange()
                    UpdateLanModes()
                    UpdateLanRates()
                Case 4 'Port Details
                    UpdatePortDetailsView()

                    'check for edit and apply
                    If Port0a.Checked Then
                        CheckPorts(0, 0)
                    Else
                        CheckPorts(1, 8)
                    End If

                Case 5 'view port statistics
                    Dim j As Integer
                    ' Each of the nine ports, 0 to 8, is refreshed before the combined statistics
                    ' view is built.
                    For j = 0 To 8
                        UpdatePtStatOnPortAssigned(j)
                    Next
                    UpdatePortStatsView()
            End Select
            SelectedCollectionIndex = I
            Cursor = Cursors.Default
            SelectTab.Visible = True
            lblHelp.Text = ""

        Catch ex As Exception
            ' Restores the cursor and shows the tab again so the page is not left hidden under a
            ' wait cursor. SelectTab can still be Nothing if the error came before it was
            ' assigned.
            Cursor = Cursors.Default
            If SelectTab IsNot Nothing Then SelectTab.Visible = True
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Only tabs 3, 4 and 5 react; every other index ignores the change. Those other tabs get their
    ''' data when the tab-selection handler next rebuilds them.
    ''' </summary>
    Public Sub OnPaddleboardChanged(sender As valrevexAlert, value As Object, Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub
            Select Case MainTabControl.SelectedIndex
                Case 0
                    'do nothing
                Case 3
                    UpdatePortsViewOnPbChange()
                Case 4
                    UpdatePortDetailsView()
                Case 5
                    UpdatePortStatsView()
                Case Else
                    'do nothing
            End Select

        Catch ex As Exception
            TransferError(ex, Name & ".OnPaddleboardChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Module A maps to ports 1 to 4, both in the CheckPorts range and in the statistics loop. The
    ''' module B handler uses ports 5 to 8 in the same places.
    ''' </summary>
    Public Sub OnModuleATypeChanged(sender As valrevexAlert, value As Object, Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub
            Select Case MainTabControl.SelectedIndex
                Case 0
                    'do nothing
                Case 3
                    UpdatePortSumOnModAChange()
                Case 4
                    CheckPorts(1, 4)
                Case 5
                    'show all stats
                    UpdatePortStatsView()
                    For j As Integer = 1 To 4
                        ConfigStatsDisplay(j)
                    Next
                Case Else
                    'do nothing
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".OnModuleTypeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same dispatch as the module A handler, applied to ports 5 to 8.
    ''' </summary>
    Public Sub OnModuleBTypeChanged(sender As valrevexAlert, value As Object, Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub
            Select Case MainTabControl.SelectedIndex
                Case 0
                    'do nothing
                Case 3
                    UpdatePortSumOnModBChange()
                Case 4
                    CheckPorts(5, 8)
                Case 5
                    'show all stats
                    UpdatePortStatsView()
                    For j As Integer = 5 To 8
                        ConfigStatsDisplay(j)
                    Next
                Case Else
                    'do nothing
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".OnModuleTypeChanged")
        End Try
    End Sub
#End Region

#Region "UpDownControls"

    ''' <summary>
    ''' first and second are one-shot flags. first copies the current H4 selections into the
    ''' increment buttons' Tag a single time. second replays both H4 selection handlers a single
    ''' time, but only while tab 1 is selected, so the flag stays set until that tab is open.
    ''' </summary>
    Private Sub AdjDisplay()
        Try
            If first Then
                cmdIncH4L.Tag = XmtH4L.SelectedIndex
                cmdIncH4R.Tag = XmtH4R.SelectedIndex
                first = False
            End If

            If second And MainTabControl.SelectedIndex = 1 Then
                XmtH4L_SelectedValueChanged(Nothing, Nothing)
                XmtH4R_SelectedValueChanged(Nothing, Nothing)

                second = False
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".AdjDisplay")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' A null value becomes -1, so every "greater than" test fails and controls are disabled or
    ''' loaded with mode 1. Tabs 0, 6 and 7 need a value above 3, and tab 3 needs one above 4. For
    ''' example, value 4 enables the queue counters on tabs 6 and 7 but leaves the tab 3 port
    ''' controls disabled.
    ''' </summary>
    Public Sub OnFlashVerChanged(sender As valrevexAlert, value As Object, Index As Integer)
        ' This check sits outside the Try. A value that Convert.ToInt32 cannot convert throws
        ' inside the Try and is passed to TransferError.
        If Unit Is Nothing Then Exit Sub
        Try
            Dim v As Integer = -1
            If value IsNot Nothing Then v = Convert.ToInt32(value)
            Dim enab As Boolean = False

            Select Case MainTabControl.SelectedIndex
                Case 0
                    enab = (v > 3)
                    If enab Then
                        ' Only visible line mode controls are reloaded: with 3 when the version
                        ' test passes, otherwise with 1.
                        If LinePortMode.Visible Then LoadControl(LinePortMode, 3)
                        If LinePortMode1.Visible Then LoadControl(LinePortMode1, 3)
                    Else
                        If LinePortMode.Visible Then LoadControl(LinePortMode, 1)
                        If LinePortMode1.Visible Then LoadControl(LinePortMode1, 1)
                    End If
                Case 4
                    UpdatePortDetailsView()
                Case 5
                    UpdatePortStatsView()
                Case 6
                    enab = (v > 3)
                    ValrevexQTraffPassed1.Enabled = enab
                    clrQueueCounts.Enabled = enab
                Case 7
                    enab = (v > 3)
                    ValrevexQTraffLost1.Enabled = enab
                    clrQueueCounts1.Enabled = enab

                ' Monitor, mirror, include, SFP and distance controls cover ports 1 to 8, while
                ' LAN mode and type cover ports 0 to 8.
                Case 3
                    enab = (v > 4)
                    MonitorMode1.Enabled = enab
                    MonitorMode2.Enabled = enab
                    MonitorMode3.Enabled = enab
                    MonitorMode4.Enabled = enab
                    MonitorMode5.Enabled = enab
                    MonitorMode6.Enabled = enab
                    MonitorMode7.Enabled = enab
                    MonitorMode8.Enabled = enab
                    MirrorTo1.Enabled = enab
                    MirrorTo2.Enabled = enab
                    MirrorTo3.Enabled = enab
                    MirrorTo4.Enabled = enab
                    MirrorTo5.Enabled = enab
                    MirrorTo6.Enabled = enab
                    MirrorTo7.Enabled = enab
                    MirrorTo8.Enabled = enab
                    IncludeIn1.Enabled = enab
                    IncludeIn2.Enabled = enab
                    IncludeIn3.Enabled = enab
                    IncludeIn4.Enabled = enab
                    IncludeIn5.Enabled = enab
                    IncludeIn6.Enabled = enab
                    IncludeIn7.Enabled = enab
                    IncludeIn8.Enabled = enab
                    LanMode0.Enabled = enab
                    LanMode1.Enabled = enab
                    LanMode2.Enabled = enab
                    LanMode3.Enabled = enab
                    LanMode4.Enabled = enab
                    LanMode5.Enabled = enab
                    LanMode6.Enabled = enab
                    LanMode7.Enabled = enab
                    LanMode8.Enabled = enab
                    LanSfp1.Enabled = enab
                    LanSfp2.Enabled = enab
                    LanSfp3.Enabled = enab
                    LanSfp4.Enabled = enab
                    LanSfp5.Enabled = enab
                    LanSfp6.Enabled = enab
                    LanSfp7.Enabled = enab
                    LanSfp8.Enabled = enab
                    LanType0.Enabled = enab
                    LanType1.Enabled = enab
                    LanType2.Enabled = enab
                    LanType3.Enabled = enab
                    LanType4.Enabled = enab
                    LanType5.Enabled = enab
                    LanType6.Enabled = enab
                    LanType7.Enabled = enab
                    LanType8.Enabled = enab
                    LanDist1.Enabled = enab
                    LanDist2.Enabled = enab
                    LanDist3.Enabled = enab
                    LanDist4.Enabled = enab
                    LanDist5.Enabled = enab
                    LanDist6.Enabled = enab
                    LanDist7.Enabled = enab
                    LanDist8.Enabled = enab

            End Select


        Catch ex As Exception
            TransferError(ex, Name & ".OnFlashVerChanged")
        End Try
    End Sub


    ''' <summary>
    ''' Empty paddleboard text leaves the controls as they are. Only a ValueTag of 3 enables the
    ''' module A/B controls; any other value disables them and sets the DisableText flag on the type
    ''' and status fields.
    ''' </summary>
    Private Sub Paddleboard_TextChanged(sender As Object, e As EventArgs)
        Try
            If Paddleboard Is Nothing OrElse Paddleboard.Text = "" Then Exit Sub
            Dim p As Integer = Paddleboard.ValueTag(Paddleboard.Text)
            Dim m As Boolean
            m = (p = 3)
            ModAb.valrevexEnabled = m
            lblExpA1.Enabled = m
            lblExpB5.Enabled = m
            TypeA1.valrevexDisableText = Not m
            TypeB1.valrevexDisableText = Not m
            StatusA1.valrevexDisableText = Not m
            StatusB1.valrevexDisableText = Not m
        Catch ex As Exception
            TransferError(ex, Name & ".Paddleboard_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Each percentage label reuses the help text of its matching Mb/s datapoint, with "Mb/s"
    ''' replaced by "%" so the help names the unit shown. The other Pct handlers below follow the
    ''' same pattern. Errors are swallowed, so hovering never produces an error.
    ''' </summary>
    Private Sub LUseInAvPct_MouseEnter(sender As Object, e As EventArgs) Handles LUseInAvPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(LUseInAv).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LUseInPkPct_MouseEnter(sender As Object, e As EventArgs) Handles LUseInPkPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(LUseInPk).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RUseInAvPct_MouseEnter(sender As Object, e As EventArgs) Handles RUseInAvPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(RUseInAv).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RUseInPkPct_MouseEnter(sender As Object, e As EventArgs) Handles RUseInPkPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(RUseInPk).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DropUseInAvPct_MouseEnter(sender As Object, e As EventArgs) Handles DropUseInAvPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(DropUseInAv).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DropUseInPkPct_MouseEnter(sender As Object, e As EventArgs) Handles DropUseInPkPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(DropUseInPk).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LUseOutAvPct_MouseEnter(sender As Object, e As EventArgs) Handles LUseOutAvPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(LUseOutAv).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LUseOutPkPct_MouseEnter(sender As Object, e As EventArgs) Handles LUseOutPkPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(LUseOutPk).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RUseOutAvPct_MouseEnter(sender As Object, e As EventArgs) Handles RUseOutAvPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(RUseOutAv).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RUseOutPkPct_MouseEnter(sender As Object, e As EventArgs) Handles RUseOutPkPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(RUseOutPk).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DropUseOutAvPct_MouseEnter(sender As Object, e As EventArgs) Handles DropUseOutAvPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(DropUseOutAv).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DropUseOutPkPct_MouseEnter(sender As Object, e As EventArgs) Handles DropUseOutPkPct.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(DropUseOutPk).Replace("Mb/s", "%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Use_MouseLeave(sender As Object, e As EventArgs)
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' BER help is fixed text and does not depend on any datapoint value.
    ''' </summary>
    Private Sub BerL_MouseEnter(sender As Object, e As EventArgs) Handles BerL.MouseEnter
        Try
            lblHelp.Text = "Total Local BER of Left SPE/CBW port (all enabled slots)"
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BerR_MouseEnter(sender As Object, e As EventArgs) Handles BerR.MouseEnter
        Try
            lblHelp.Text = "Total Local BER of Right SPE/CBW port (all enabled slots)"
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears help when the pointer leaves either BER field.
    ''' </summary>
    Private Sub Ber_MouseLeave(sender As Object, e As EventArgs) Handles BerL.MouseLeave, BerR.MouseLeave
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hovering FarL shows help for FarLeft's value. If FarLeft is empty, the help is cleared
    ''' rather than showing stale text.
    ''' </summary>
    Private Sub FarL_MouseEnter(sender As Object, e As EventArgs) Handles FarL.MouseEnter
        Try
            If FarLeft.Text = "" Then
                lblHelp.Text = ""
            Else
                lblHelp.Text = GetHelpDesc(FarLeft)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as the left side, but it reads FarRight.
    ''' </summary>
    Private Sub FarR_MouseEnter(sender As Object, e As EventArgs) Handles FarR.MouseEnter
        Try
            If FarRight.Text = "" Then
                lblHelp.Text = ""
            Else
                lblHelp.Text = GetHelpDesc(FarRight)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Far_MouseLeave(sender As Object, e As EventArgs) Handles FarL.MouseLeave, FarR.MouseLeave
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fixed help text, whatever value the line mode control currently holds.
    ''' </summary>
    Private Sub LinePortMode1_MouseEnter(sender As Object, e As EventArgs)
        Try
            lblHelp.Text = "Line port mode is fixed at SPE mode for this firmware release"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinePortMode1_MouseLeave(sender As Object, e As EventArgs)
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' MyControl is untyped, so Text and the valrevex members are resolved late-bound. A control
    ''' without them throws, the error is reported, and the result is empty.
    ''' </summary>
    Private Function GetHelpDesc(MyControl As Object) As String
        ' Empty text returns early, before any datapoint lookup.
        Try
            If MyControl.Text = "" Then Return ""
            ' valrevexGrpIndex is one-based, so group 2 reads datapoint group 1.
            Dim dp As IDatapoint = Unit.DatapointByName(MyControl.valrevexGrpIndex - 1, MyControl.valrevexDpName)
            If dp Is Nothing Then Return ""
            Dim v As Object = dp.Value(MyControl.valrevexDpArrayIndex)
            If v Is Nothing Then Return ""
            ' If the current value is one of the datapoint's allowed values, that value's own
            ' description is returned. A negative index falls back to the datapoint's general
            ' Description.
            Dim vi As Integer = dp.AllowedValueIndex(v)
            Dim x As String = ""
            If vi >= 0 Then
                x = dp.AllowedValueDescription(vi)
            Else
                x = dp.Description
            End If
            Return x
        Catch ex As Exception
            TransferError(ex, Name & ": Help Description not available")
        End Try
        ' Reached only after an exception has been passed to TransferError.
        Return ""
    End Function

    ''' <summary>
    ''' The help offers the display mode that a click would switch to, chosen from the current
    ''' Checked state.
    ''' </summary>
    Private Sub btnUsageInMode_MouseEnter(sender As Object, e As EventArgs) Handles btnUsageInMode.MouseEnter
        Try
            If btnUsageInMode.Checked Then
                lblHelp.Text = "Click to change Usage-In displays to Mb/s"
            Else
                lblHelp.Text = "Click to change Usage-In displays to %"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Works like the Usage-In hover text, but for the Usage-Out displays.
    ''' </summary>
    Private Sub btnUsageOutMode_MouseEnter(sender As Object, e As EventArgs) Handles btnUsageOutMode.MouseEnter
        Try
            If btnUsageOutMode.Checked Then
                lblHelp.Text = "Click to change Usage-Out displays to Mb/s"
            Else
                lblHelp.Text = "Click to change Usage-Out displays to %"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the help when the pointer leaves the Usage-In button.
    ''' </summary>
    Private Sub btnUsageInMode_MouseLeave(sender As Object, e As EventArgs) Handles btnUsageInMode.MouseLeave
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

End Class
