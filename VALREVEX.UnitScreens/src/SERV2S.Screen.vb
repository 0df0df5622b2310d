' Extends UnitBaseControl with unit-specific steps around the base configure, cancel and undo
' cycle, and keeps the screen's layout in step with datapoint values as they arrive. When a unit
' is assigned, the screen records whether its firmware step marks it as secure and hands the unit
' to the secure overhead-allocation panel. The optic-rate and unit-mode handlers later use that
' secure flag to choose between the secure and legacy overhead panels and to relabel alarm fields
' for SONET or SDH. Configure guards a mode downgrade and starts firmware upgrades for edited
' package names before deferring to the base class, and ConfigureDone asks for a unit reset when
' needed. Version and secure-activation datapoints are combined to decide whether the unit-mode
' selector is editable, and further handlers validate coordinates and drive tooltips and
' acknowledge buttons.
#Region " Imports "

Imports System.IO
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports VALREVEX
Imports VALREVEX.Service.Rtdb
Imports Defs
Imports System.Net.Sockets
Imports VALREVEX.valrevexObjects
Imports vciobj = VALREVEX.valrevexObjects
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

#End Region

Partial Public Class SERV2S
    Inherits UnitBaseControl

#Region " Public Properties and Methods " '---------------------------------------------------------------------

    <CLSCompliant(False)>
    Protected Overrides Property Unit As Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As Data.IUnit)
            ' The tab control is hidden and the name label shows a loading message while the unit
            ' is swapped in. The Finally block makes the tabs visible again only when a unit was
            ' actually assigned.
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                MyBase.Unit = value

                ' Returning here still runs the Finally block, so a Nothing unit leaves the tab
                ' control hidden and skips all panel setup.
                If value Is Nothing Then Return

                ' The secure flag comes from the firmware step alone: step 2 gives True, and any
                ' other step gives False. UpdateUnitModeDisplay can later overwrite this flag when
                ' the unit-mode datapoint reports legacy or secure.
                m_SecureUnit = value.FirmwareStep = 2

                ' The secure overhead panel gets the base-class unit that was just stored, plus
                ' its locality and SONET flag. The panel's extra option is hidden here.
                OverheadAllocS.Unit = Unit
                OverheadAllocS.IsLocal = Unit.IsLocal
                OverheadAllocS.IsSonet = m_IsSonet
                OverheadAllocS.HideOption = True

            Catch ex As Exception
                TransferError(ex, "Unit set")

            Finally
                MainTabControl.Visible = Not (value Is Nothing)

            End Try
        End Set
    End Property

    Protected Overrides Sub Configure(BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        ' The condition uses And rather than AndAlso, so all three parts are evaluated. Only a
        ' non-admin session that edited the mode to "Legacy" reaches the prompt.
        Try
            'Check if UnitMode was changed to legacy and if current user has no Admin Session
            If Package1UnitMode.IsEdited And Package1UnitMode.Text = "Legacy" And Not HasAdminSession Then

                Dim myMessage As String = "Only a VistaNET administrator will be able to change Unit Mode from Secured to Legacy."
                myMessage &= vbCr & vbCr & "The Unit Mode will be reverted. Proceed to Configure?"
                Dim res As MsgBoxResult = MsgBox(myMessage, MsgBoxStyle.OkCancel, "Configure Error")
                ' On OK, the mode is put back to "Secured" and configuration continues with the
                ' other edits. On Cancel, the base Cancel discards pending edits and the base
                ' Configure is skipped entirely.
                If res = MsgBoxResult.Ok Then
                    Package1UnitMode.SelectedItem = "Secured"
                Else
                    MyBase.Cancel()
                    Return
                End If
            End If

            ' Firmware upgrades run before the base Configure. ConfigureVersion cancels the edits
            ' on both package-name controls afterwards, so their values do not go out as ordinary
            ' datapoint writes.
            If PackageName1.IsEdited Or PackageName2.IsEdited Then
                ConfigureVersion()
            End If

            ' Unused overhead combo boxes are cleared on the panel before the base class collects
            ' indices and values. ConfigureDone later disables those same boxes.
            OverheadAllocS.ClearUnusedComboBoxes()

            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    <CLSCompliant(False)>
    Protected Overrides Sub ConfigureDone(result As ConfigureResult)
        Try
            MyBase.ConfigureDone(result)
            ' A reset is tried only when configuration did not fail and the restart flag is set.
            ' Partial success still counts, because only Failure is excluded.
            If result <> ConfigureResult.Failure And m_RestartRequired Then

                Dim node = H7System.NodeByID(Unit.FirstTreeNodeID)
                Dim success As Boolean = False

                ' Any exception from the node lookup or the reset call is swallowed here. It
                ' leaves success False, so the user gets the manual restart message instead of an
                ' error report.
                Try
                    If node IsNot Nothing Then
                        node.ResetServUnit(H7System.SessionID)
                        success = True
                    End If
                Catch localEx As Exception
                End Try

                If Not success Then
                    MessageBox.Show("You must restart the CS Service Unit for changes to take effect.", "CS Service Unit Restart Required", MessageBoxButtons.OK)
                End If
            End If

            ' Runs whether or not a restart was needed. The combo boxes are disabled and refreshed
            ' from channel 0 after each configure result.
            OverheadAllocS.DisableUnusedComboBoxes()
            OverheadAllocS.UpdateChannelComboBoxes(0)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    Protected Overrides Sub Cancel()
        Try
            MyBase.Cancel()
            ' After the base class discards pending edits, the overhead panel's channel combo
            ' boxes are refreshed from channel 0. This keeps them matching the restored values.
            OverheadAllocS.UpdateChannelComboBoxes(0)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Cancel")
        End Try
    End Sub

    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            ' The base undo restores the previous values through the ByRef arrays first. The
            ' channel combo boxes are then rebuilt from channel 0 to match those values.
            MyBase.Undo(IndicesArray, ValuesArray)
            OverheadAllocS.UpdateChannelComboBoxes(0)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try

            ' Editing either package name needs confirmation, because Configure will upgrade
            ' firmware and reset the unit. Any answer other than Yes sets Cancel for the caller.
            If PackageName1.IsEdited OrElse PackageName2.IsEdited Then
                If MessageBox.Show("Changes to some of these fields will cause the CS Service Unit to be reset." & ControlChars.CrLf _
                & ControlChars.CrLf & "Do you wish to continue?", "Unit Reset Required", MessageBoxButtons.YesNo) <> DialogResult.Yes Then

                    Cancel = True
                End If
            End If
            ' And binds tighter than OrElse, so the prompt appears when a non-local unit's Rack is
            ' edited, or when Shelf is edited on any unit.
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited Then
                Dim response As MsgBoxResult
                Dim message As String = "You are attempting to change Rack and/or Shelfconfiguration. "
                message += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                message += "You will not be able to Undo last changes. Proceed?"
                response = MsgBox(message, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Configure Rack/Shelf")

                ' UpdatePhysLocation tells the caller whether to apply the rack or shelf change.
                ' Choosing Cancel in this dialog does not cancel the rest of the configuration.
                If response = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On any error, validation does not block the configure and no physical-location
            ' update is requested. No error is reported to the user in this case.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Starts a firmware upgrade for each edited package and shows a wait cursor while it runs. The
    ''' cursor that was current on entry is saved so it can be restored at the end.
    ''' </summary>
    Private Sub ConfigureVersion()
        Dim MyCursor As Cursor

        MyCursor = Cursor
        Try
            Dim uni = Unit
            If uni IsNot Nothing Then
                Cursor = Cursors.WaitCursor

                If PackageName1.IsEdited Then
                    ' The package name is taken from the control's Tag, with a ".1" or ".2" suffix
                    ' to pick the package slot. For example, a Tag of "pkg" on PackageName2
                    ' upgrades "pkg.2".
                    uni.UpgradeFirmware(CType(PackageName1.Tag, String) & ".1")
                End If
                If PackageName2.IsEdited Then
                    uni.UpgradeFirmware(CType(PackageName2.Tag, String) & ".2")
                End If
            End If
        Catch ex As Exception
            TransferError(ex, "CS Service Unit Firmware Upgrade")
        End Try
        ' These lines sit after the Try block, so they run even when an upgrade throws. The edits
        ' are dropped and the cursor is restored either way.
        DirectCast(PackageName1, DatapointCustomControl).Cancel()
        DirectCast(PackageName2, DatapointCustomControl).Cancel()
        Cursor = MyCursor
    End Sub

    'gets the path that this assembly is running from

    Private Function GetExecutionPath() As String
        ' CodeBase is a file URI, so LocalPath turns it into a file-system path. Taking the
        ' directory name then drops the assembly file name.
        Dim uri As New Uri(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)
        Return System.IO.Path.GetDirectoryName(uri.LocalPath)

    End Function

    Private Function GetFirmwarePath() As String
        ' Builds "<execution directory>\Firmware\CSSU" with two nested Path.Combine calls.
        Return System.IO.Path.Combine(System.IO.Path.Combine(GetExecutionPath(), "Firmware"), "CSSU")
    End Function

#End Region

#Region " Private Methods "

    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim MyTab As TabPage

        Try
            ' The selected page is hidden while SelectedCollectionIndex switches the datapoint
            ' collection, then shown again. The Finally block sets the cursor to Default rather
            ' than restoring the cursor from before the switch.
            Dim Index = MainTabControl.SelectedIndex
            MyTab = MainTabControl.TabPages(Index)
            MyTab.Visible = False
            Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = Index
            MyTab.Visible = True

        Catch ex As Exception
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LocalStatusChanged(sender As Object, e As EventArgs) Handles LocalStatus.BackColorChanged
        Try
            ' The acknowledge button is visible only while the local status indicator is yellow.
            AckButton.Visible = LocalStatus.BackColor.Equals(Color.Yellow)
        Catch ex As Exception
        End Try
    End Sub

#Region " Fibre Dependent "

    Private Sub OpticRate_TextChanged(sender As Object, e As EventArgs) Handles OpticRate.TextChanged
        If Unit Is Nothing Then Return

        Try
            ' An empty rate marks the fibre as not provisioned. The secure panel's rate is also
            ' set to None directly, whatever the secure flag says.
            If OpticRate.Text = "" Then
                UpdateFibreDependentFields(OpticRates.NOT_Provisioned)
                OverheadAllocS.OpticRate = valrevexOverheadAllocS.OpticRates.None
                Exit Sub
            End If

            'Restrict optic rate options if unit isn't local'
            Dim tmpOpticRate As Byte
            ' For a remote unit, the list is narrowed to the family of the current rate. A SONET
            ' rate removes the SDH options, and an SDH rate removes the SONET options.
            If Not UnitIsLocal Then
                Dim Framing As Byte = OpticRate.ValueTag(OpticRate.Text)
                Select Case Framing
                    Case OpticRates.SONET_OC1, OpticRates.SONET_OC3, OpticRates.SONET_OC12, OpticRates.SONET_OC48
                        ' The loop runs from the end of the list, so RemoveAt does not shift items
                        ' that are still to be checked.
                        For Index = OpticRate.Items.Count - 1 To 0 Step -1
                            tmpOpticRate = OpticRate.ValueTag(OpticRate.Items(Index).ToString)

                            If tmpOpticRate = OpticRates.SDH_STM1 Or tmpOpticRate = OpticRates.SDH_STM4 Or _
                                tmpOpticRate = OpticRates.SDH_STM16 Then

                                OpticRate.Items.RemoveAt(Index)
                            End If
                        Next
                    Case OpticRates.SDH_STM1, OpticRates.SDH_STM4, OpticRates.SDH_STM16
                        For Index = OpticRate.Items.Count - 1 To 0 Step -1
                            tmpOpticRate = OpticRate.ValueTag(OpticRate.Items(Index).ToString)

                            If tmpOpticRate = OpticRates.SONET_OC1 Or tmpOpticRate = OpticRates.SONET_OC3 Or _
                                tmpOpticRate = OpticRates.SONET_OC12 Or tmpOpticRate = OpticRates.SONET_OC48 Then

                                OpticRate.Items.RemoveAt(Index)
                            End If
                        Next
                End Select
            End If

            ' Any exception in this handler is swallowed, so a rate the unit cannot map leaves the
            ' labels as they were.
            UpdateFibreDependentFields(OpticRate.ValueTag(OpticRate.Text))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnOpticRateChanged(sender As valrevexObjects.valrevexAlert, Value As Object, Index As Integer)
        If Unit Is Nothing Then Return

        Try
            UpdateFibreDependentFields(sender.ValueTag(Value))

        Catch ex As Exception
            TransferError(ex, "OnOpticRateChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The secure flag picks which overhead panel receives the rate: OverheadAllocS when secure,
    ''' OverheadAlloc otherwise. The rate family decides the alarm labels.
    ''' </summary>
    Private Sub UpdateFibreDependentFields(ByVal opticRate As Integer)
        Try
            Select Case opticRate
                Case OpticRates.SONET_OC1, OpticRates.SONET_OC3, OpticRates.SONET_OC12, OpticRates.SONET_OC48
                    ' Update Overhead allocation panel for SONET

                    If m_SecureUnit Then
                        OverheadAllocS.OpticRate = valrevexOverheadAllocS.OpticRates.OC
                    Else
                        OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    End If

                    ShowSonet()
                Case OpticRates.SDH_STM1, OpticRates.SDH_STM4, OpticRates.SDH_STM16
                    ' Update Overhead allocation panel for SDH

                    If m_SecureUnit Then
                        OverheadAllocS.OpticRate = valrevexOverheadAllocS.OpticRates.STM
                    Else
                        OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.STM
                    End If

                    ShowSdh()
                ' Auto sets the panel rate to OC. The labels still follow the unit's own Sdh flag
                ' rather than the chosen rate.
                Case OpticRates.Auto

                    If m_SecureUnit Then
                        OverheadAllocS.OpticRate = valrevexOverheadAllocS.OpticRates.OC
                    Else
                        OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    End If

                    If Not Unit Is Nothing AndAlso Unit.Sdh Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If
                ' Covers not-provisioned and any unlisted value. The panel rate becomes None, and
                ' the labels fall back to the unit's Sdh flag.
                Case Else

                    If m_SecureUnit Then
                        OverheadAllocS.OpticRate = valrevexOverheadAllocS.OpticRates.None
                    Else
                        OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
                    End If

                    If Not Unit Is Nothing AndAlso Unit.Sdh Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If

            End Select
        Catch ex As Exception
            TransferError(ex, "UpdateFibreDependentFields")
        End Try
    End Sub

    ''' <summary>
    ''' Labels the aggregate alarm and direction fields with SONET terms. ShowSdh relabels the same
    ''' four controls with SDH terms.
    ''' </summary>
    Private Sub ShowSonet()
        Try
            lblJmuxAlarmStatus.Text = "JMUX"
            lblJIFAlarmStatus.Text = "JIF/SPE/CBW"
            JmuxLeft.Text = "JMUX Left"
            JmuxRight.Text = "JMUX Right"
        Catch
        End Try
    End Sub

    Private Sub ShowSdh()
        Try
            lblJmuxAlarmStatus.Text = "Aggregate"
            lblJIFAlarmStatus.Text = "TU/TUG/CBW"
            JmuxLeft.Text = "Agg Left"
            JmuxRight.Text = "Agg Right"
        Catch
        End Try
    End Sub

#End Region

    Private Sub OnUnitModeChanged(sender As valrevexObjects.valrevexAlert, value As Object, Index As Integer)
        If Unit Is Nothing Then Return

        Try
            ' The displayed mode text is mapped to its numeric tag, where 1 is legacy and 2 is
            ' secure, before the layout is rebuilt.
            UpdateUnitModeDisplay(sender.ValueTag(value))

        Catch ex As Exception
            TransferError(ex, "OnUnitModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Only tags 1 and 2 change anything, and any other value leaves the screen untouched. Each
    ''' branch sets m_SecureUnit, which UpdateFibreDependentFields reads later to choose an overhead
    ''' panel.
    ''' </summary>
    Private Sub UpdateUnitModeDisplay(ByVal UnitMode As Integer)
        Try

            If UnitMode = 1 Then            'Legacy Mode

                m_SecureUnit = False

                ' Security Config - disable to avoid remnants
                lblSecurityConfig.Enabled = False
                SyncStatus.Enabled = False
                lblRadiusStatus.Enabled = False
                PrimaryRadius.valrevexDisableText = True
                SecondaryRadius.valrevexDisableText = True

                ' Maintenance Tab - Remove the tab to reduce confusion
                If TabControl1.TabPages.Contains(MntTab) Then TabControl1.TabPages.Remove(MntTab)

                ' Date Time - hide Time source to avoid confusion
                NTPSource.valrevexDisableText = True
                LocalDate.valrevexDisableText = True
                LocalTime.valrevexDisableText = True
                grbDateTime.Enabled = False

                ' Hide secure overhead panel and show old for legacy
                If grbSetupOverhead.Controls.Contains(OverheadAllocS) Then
                    grbSetupOverhead.Controls.Remove(OverheadAllocS)
                End If
                ' The legacy panel is put back at its saved child index, so its z-order and
                ' docking position match its original place in the group.
                If Not grbSetupOverhead.Controls.Contains(OverheadAlloc) Then
                    grbSetupOverhead.Controls.Add(OverheadAlloc)
                    grbSetupOverhead.Controls.SetChildIndex(OverheadAlloc, m_IndexOfOverheadAlloc)
                End If

                ' Security Config - disable group to avoid remnants
                grbSecurityConfig.Enabled = False

                ' Disable TCP/IP Config ports to avoid remnants
                grbTCPUDPPorts.Enabled = False

                '   CS Service - Disable - Master NMS CSSU possibly stale if other mode
                grbMasterCSSU.Enabled = False

                ' Set up default data port for NMS
                PrimaryMasterRing.valrevexDisableText = True
                PrimaryMasterNode.valrevexDisableText = True
                SecondaryMasterRing.valrevexDisableText = True
                SecondaryMasterNode.valrevexDisableText = True
                ' Each mode writes its own default NMS data port into the field: legacy uses
                ' "10001" and secure uses "8732".
                NmsDataPort.Text = "10001"

            ElseIf UnitMode = 2 Then            'Secure Mode

                m_SecureUnit = True

                ' Security Config - enable and mark as active
                lblSecurityConfig.Enabled = True
                SyncStatus.Enabled = True
                SyncStatus.valrevexDisableText = False
                lblRadiusStatus.Enabled = True
                PrimaryRadius.valrevexDisableText = False
                SecondaryRadius.valrevexDisableText = False

                ' Maintenance Tab - Insert the tab to allow access for new secure parameters
                If Not TabControl1.TabPages.Contains(MntTab) Then TabControl1.TabPages.Insert(m_IndexOfMaintenanceTab, MntTab)

                ' Date Time - show Time source
                NTPSource.valrevexDisableText = False
                LocalDate.valrevexDisableText = False
                LocalTime.valrevexDisableText = False
                grbDateTime.Enabled = True

                ' Show secure overhead panel and hide old for legacy
                If grbSetupOverhead.Controls.Contains(OverheadAlloc) Then
                    grbSetupOverhead.Controls.Remove(OverheadAlloc)
                End If
                If Not grbSetupOverhead.Controls.Contains(OverheadAllocS) Then
                    grbSetupOverhead.Controls.Add(OverheadAllocS)
                    grbSetupOverhead.Controls.SetChildIndex(OverheadAllocS, m_IndexOfOverheadAllocS)
                End If

                ' Security Config - enable only for a local unit
                If UnitIsLocal Then
                    grbSecurityConfig.Enabled = True
                Else
                    grbSecurityConfig.Enabled = False
                End If

                ' TCP/UDP Config ports - enable
                grbTCPUDPPorts.Enabled = True

                '   CS Service - Can only be a master NMS CSSU in Secure mode
                grbMasterCSSU.Enabled = True

                ' Set up default data port for NMS
                PrimaryMasterRing.valrevexDisableText = False
                PrimaryMasterNode.valrevexDisableText = False
                SecondaryMasterRing.valrevexDisableText = False
                SecondaryMasterNode.valrevexDisableText = False
                NmsDataPort.Text = "8732"

            End If

        Catch ex As Exception
            TransferError(ex, "UpdateUnitModeDisplay")
        End Try
    End Sub

    Private Sub OnSecureActivatedOldChanged(sender As valrevexObjects.valrevexAlert, value As Object, Index As Integer)
        If Unit Is Nothing Then Return

        Try
            ' Stores the activation status the unit reported before its latest reset.
            ' OnVersChanged uses it when the firmware is older than the version threshold.
            m_OldSecureActivated = sender.Value

        Catch ex As Exception
            TransferError(ex, "OnUnitModeChanged")
        End Try
    End Sub

    Private Sub OnSecureActivatedChanged(sender As valrevexObjects.valrevexAlert, value As Object, Index As Integer)
        If Unit Is Nothing Then Return

        Try
            ' Stores the current activation status. OnVersChanged uses it only when the firmware
            ' version is new enough.
            m_NewSecureActivated = sender.Value

        Catch ex As Exception
            TransferError(ex, "OnUnitModeChanged")
        End Try
    End Sub

    Private Sub OnVersChanged(sender As valrevexObjects.valrevexAlert, value As Object, Index As Integer)
        If Unit Is Nothing Then Return

        Try
            'Changes to some of the fields below require a CSSU restart to activate secure mode.
            'But we want to know the real secure activation status.
            'so try to find Firmware version info sent by CSSU
            If CInt(value) > 0 Then
                Dim frimwareMajor As Integer = CInt(value)

                Dim yy As Integer = (frimwareMajor And &HFF00) >> 8
                Dim SW_Phase As Integer = ((frimwareMajor And &HE0) >> 5) + 1
                Dim SW_Release As Integer = frimwareMajor And &H1F

                'the unit has not been reset since 24.02.17322, so use the old secure
                'activation status
                m_IsSecureActivated = m_OldSecureActivated

                'The unit has been reset, so use the new secure activated status
                If yy > 101 Then
                    m_IsSecureActivated = m_NewSecureActivated

                ElseIf yy = 101 AndAlso SW_Phase > 2 Then
                    m_IsSecureActivated = m_NewSecureActivated

                ElseIf yy = 101 AndAlso SW_Phase = 2 AndAlso SW_Release > 2 Then
                    m_IsSecureActivated = m_NewSecureActivated

                End If
            End If

            ' When the version is zero or negative, the previous m_IsSecureActivated value is
            ' reused without change.
            UpdateUnitModeComboBox(m_IsSecureActivated)

        Catch ex As Exception
            TransferError(ex, "OnUnitModeChanged")
        End Try
    End Sub

    Private Sub UpdateUnitModeComboBox(ByVal Activated As Boolean)
        Try
            'Disable or enable mode change once the unit has been activated
            If Activated Then
                Package1UnitMode.Visible = True
                UnitModeRO.Visible = False
            Else
                Package1UnitMode.Visible = False
                UnitModeRO.Visible = True
            End If

        Catch ex As Exception
            TransferError(ex, "UpdateUnitModeComboBox")
        End Try
    End Sub

    Private Sub TextBox_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles Alias1.MouseHover, Alias2.MouseHover, Alias3.MouseHover, Alias4.MouseHover, Latitude.MouseHover, Longitude.MouseHover, NodeNameSNMP.MouseHover, PackageName1.MouseHover, PackageName2.MouseHover
        Try
            Dim rcCntrl As valrevexTextBox

            ' A sender that is not a valrevexTextBox throws here and is passed to
            ' TransferError.
            rcCntrl = CType(sender, valrevexTextBox)
            If Not rcCntrl Is Nothing Then
                Me.myToolTip.SetToolTip(rcCntrl, rcCntrl.Text)
                Me.myToolTip.Active = True
                Me.myToolTip.GetToolTip(rcCntrl)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TextBox_MouseHover")
        End Try
    End Sub

    Private Sub TabPage_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles MntTab.MouseHover, NmsTab.MouseHover
        Try
            Dim rcCntrl As TabPage

            rcCntrl = CType(sender, TabPage)
            If Not rcCntrl Is Nothing Then
                Me.myToolTip.SetToolTip(rcCntrl, rcCntrl.ToolTipText)
                Me.myToolTip.Active = True
                Me.myToolTip.GetToolTip(rcCntrl)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TabPage_MouseHover")
        End Try
    End Sub

    Private Sub Latitude_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Latitude.KeyDown
        Try
            ' Marks the field as typed into, so the Leave handler validates only after a key was
            ' pressed.
            If m_IsTypingLatitude = False Then m_IsTypingLatitude = True
        Catch
        End Try
    End Sub

    Private Sub Latitude_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Latitude.Leave
        Try
            If m_IsTypingLatitude = True Then
                Try
                    ' OrElse skips the conversion when the text is not numeric. The range check is
                    ' inclusive, so "-90" is kept while "95" is reverted by cancelling the
                    ' control's edit.
                    If Not IsNumeric(Latitude.Text) OrElse
                            (CheckRange(Convert.ToDouble(Latitude.Text), CType(-90, Double), CType(90, Double)) = False) Then
                        DirectCast(Latitude, DatapointCustomControl).Cancel()
                    End If
                Catch ex As Exception
                    TransferError(ex, Me.Name & ".Latitude_Leave")
                Finally
                    ' The typing flag is reset whether or not validation passed or threw, so the
                    ' next Leave validates only after new typing.
                    m_IsTypingLatitude = False
                End Try
            End If
        Catch
        End Try
    End Sub

    Private Function CheckRange(ByVal CurrValue As Double, ByVal RangeMin As Double, ByVal RangeMax As Double) As Boolean
        Try
            ' Both ends are inclusive. For example, 180 lies within -180 to 180 and returns True.
            Return CurrValue >= RangeMin And CurrValue <= RangeMax
        Catch
            Return False
        End Try
    End Function

    Private Sub Longitude_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Longitude.KeyDown
        Try
            If m_IsTypingLongitude = False Then m_IsTypingLongitude = True
        Catch
        End Try
    End Sub

    Private Sub Longitude_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Longitude.Leave
        Try
            If m_IsTypingLongitude = True Then
                Try
                    ' Same validation as latitude, with the inclusive range -180 to 180. A failing
                    ' value reverts the edit.
                    If Not IsNumeric(Longitude.Text) OrElse
                            (CheckRange(Convert.ToDouble(Longitude.Text), CType(-180, Double), CType(180, Double)) = False) Then
                        DirectCast(Longitude, DatapointCustomControl).Cancel()
                    End If
                Catch ex As Exception
                    TransferError(ex, Me.Name & ".Longitude_Leave")
                Finally
                    m_IsTypingLongitude = False
                End Try
            End If
        Catch
        End Try
    End Sub

    Private Sub ChangePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ' Without an admin session, the user sees an error message and the password dialog is
            ' not opened.
            If HasAdminSession = False Then
                MessageBox.Show("This operation can be performed only by VistaNET administrators.", "Security", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Dim f As New PasswordChangeDialog()
                Dim r As DialogResult
                Dim NewPassword As String

                r = f.ShowDialog()

                If r = Windows.Forms.DialogResult.OK Then
                    NewPassword = f.Password
                End If

            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ChangePassword_Click")
        End Try
    End Sub

    Private Sub DeclaredState_BackColorChanged(sender As Object, e As System.EventArgs) Handles DeclaredState1.BackColorChanged, DeclaredState2.BackColorChanged, DeclaredState3.BackColorChanged, DeclaredState4.BackColorChanged
        Dim obj As valrevexLabel
        Try
            obj = CType(sender, valrevexLabel)

            ' The label's datapoint array index, 0 to 3, picks the acknowledge button to update.
            ' The button's text is enabled only while the matching declared state shows orange.
            Select Case obj.valrevexDpArrayIndex
                Case 0
                    ACOButton1.valrevexDisableText = Not obj.BackColor.Equals(Color.Orange)
                Case 1
                    ACOButton2.valrevexDisableText = Not obj.BackColor.Equals(Color.Orange)
                Case 2
                    ACOButton3.valrevexDisableText = Not obj.BackColor.Equals(Color.Orange)
                Case 3
                    ACOButton4.valrevexDisableText = Not obj.BackColor.Equals(Color.Orange)
            End Select

        Catch ex As Exception
            TransferError(ex, Me.Name & ".DeclaredState_BackColorChanged")
        End Try
    End Sub

    Private Sub NMSAlert_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NMSAlert1.CheckedChanged, NMSAlert2.CheckedChanged, NMSAlert3.CheckedChanged, NMSAlert4.CheckedChanged
        Dim obj As valrevexCheckBox
        Try
            ' The sender is assigned without a cast, which relies on implicit conversion. A sender
            ' of another type throws and goes to TransferError.
            obj = sender

            ' Each NMS alert checkbox shows or hides the acknowledge button with the same array
            ' index.
            Select Case obj.valrevexDpArrayIndex
                Case 0
                    ACOButton1.Visible = obj.Checked
                Case 1
                    ACOButton2.Visible = obj.Checked
                Case 2
                    ACOButton3.Visible = obj.Checked
                Case 3
                    ACOButton4.Visible = obj.Checked
            End Select

        Catch ex As Exception
            TransferError(ex, Me.Name & ".NMSAlert_CheckedChanged")
        End Try

    End Sub

    Private Sub OpticRate_Click(sender As Object, e As EventArgs)

    End Sub
#End Region

End Class
