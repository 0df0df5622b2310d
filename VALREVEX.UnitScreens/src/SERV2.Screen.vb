' Drives the configuration screen for one service unit, built on UnitBaseControl. The Unit setter
' hides the tab control while a unit loads. A configure cycle runs ConfigureValidate first, which
' shows prompts that can cancel or request a physical-location update. Configure then runs
' firmware upgrades for edited package fields before the base configure, and ConfigureDone tries a
' unit reset when a restart is flagged. The other handlers keep the display in step with datapoint
' values: optic rate picks SONET or SDH labels, DHCP mode switches between editable and read-only
' address fields, status colours toggle acknowledge and ACO buttons, and latitude/longitude
' entries are range-checked when focus leaves. Many handlers pass exceptions to TransferError with
' a context label, while several UI-only handlers swallow them.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class SERV2
    Inherits UnitBaseControl

#Region " Unit Property Override "
    <System.CLSCompliant(False)>
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As IUnit)
            ' The tab control is hidden and the name label shows a loading text before the base
            ' setter runs, so no tab is usable while the base class rebinds to the new unit.
            Try
                ' Disable controls while unit is set
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                MyBase.Unit = Value

                ' Exit Property still runs the Finally block, so a Nothing value leaves the tab
                ' control hidden rather than showing an empty screen.
                If Value Is Nothing Then Exit Property
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' Enable controls
                MainTabControl.Visible = Not Value Is Nothing
            End Try
        End Set
    End Property
#End Region
#Region " Configure "
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        ' The firmware upgrade runs before the base configure, so package changes reach the unit
        ' ahead of the other edited datapoints. The non-short-circuit Or tests both package
        ' fields, but either one being edited is enough.
        Try
            ' Special case for version
            If PackageName1.IsEdited = True Or PackageName2.IsEdited = True Then
                ConfigureVersion()
            End If

            ' Now call base configure
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub
#End Region
#Region " ConfigureDone "
    <System.CLSCompliant(False)>
    Protected Overrides Sub ConfigureDone(ByVal result As ConfigureResult)
        ' The base ConfigureDone runs first, whatever the result; the reset below is attempted
        ' only when the result is not Failure and m_RestartRequired is set.
        Try
            ' --- Invoke base method ---
            MyBase.ConfigureDone(result)

            ' Check for restart required
            If (result <> ConfigureResult.Failure) And m_RestartRequired Then

                Dim bFound As Boolean = False

                ' A reset is requested on the unit's first tree node using the current session ID.
                ' If the node lookup returns Nothing or any call throws, bFound stays False and
                ' the user is asked to restart the unit by hand instead.
                Try
                    ' Get Servunit tree node id
                    Dim servUnitId As ULong = Unit.FirstTreeNodeID
                    ' Get node for specified object from service    
                    Dim servUnitNode As INode = H7System.NodeByID(servUnitId)
                    If Not servUnitNode Is Nothing Then
                        servUnitNode.ResetServUnit(H7System.SessionID)
                        bFound = True
                    End If
                Catch
                    ' Could not invoke method
                End Try

                If Not bFound Then
                    MessageBox.Show("You must restart the CS Service Unit for changes to take effect.", "CS Service Unit Restart Required", MessageBoxButtons.OK)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConfigureDone")
        End Try

    End Sub
#End Region
#Region " ConfigureValidate "
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        ' Cancel is only ever set to True here, so a value already passed in by the caller is kept
        ' unless the user declines the reset prompt.
        Try
            If PackageName1.IsEdited OrElse PackageName2.IsEdited Then
                If MessageBox.Show("Changes to some of these fields will cause the CS Service Unit to be reset." & vbCrLf & vbCrLf & "Do you wish to continue?", "Unit Reset Required", MessageBoxButtons.YesNo) <> System.Windows.Forms.DialogResult.Yes Then
                    Cancel = True
                End If
            End If


            ' A rack edit counts only when the unit is not local, while a shelf edit always
            ' counts. Example: a local unit with only Rack edited skips the prompt, and
            ' UpdatePhysLocation keeps its incoming value.
            If (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited Then
                Dim msgText As String = "You are attempting to change Rack and/or Shelfconfiguration. "
                msgText = msgText & "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msgText = msgText & "You will not be able to Undo last changes. Proceed?"
                ' OK sets UpdatePhysLocation and any other answer clears it; this prompt never
                ' sets Cancel, so the configure still goes ahead even when the user declines.
                If MsgBox(msgText, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Configure Rack/Shelf") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' Any exception in the prompts clears both outputs, so configure continues without a
            ' physical-location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub
#End Region
#Region " Configure Version "
    ''' <summary>
    ''' Upgrades firmware for each edited package field, then cancels both package controls. The
    ''' cancel and cursor restore sit after the Try, so they run even when the unit is Nothing or an
    ''' upgrade throws.
    ''' </summary>
    Private Sub ConfigureVersion()
        Dim _Cursor As Cursor
        Dim CustomControlI As DatapointCustomControl
        ' Save the current cursor
        _Cursor = Me.Cursor
        ' Each package tag gets a suffix that marks which field it came from: for a tag "pkgA",
        ' package 1 sends "pkgA.1" and package 2 sends "pkgA.2". When both fields are edited, both
        ' upgrades run in order.
        Try
            ' Get unit
            Dim unit As IUnit = Me.Unit
            If Not unit Is Nothing Then
                ' Turn on the wait cursor
                Me.Cursor = Cursors.WaitCursor

                ' Configure all packages
                If Me.PackageName1.IsEdited Then
                    ' Do the firmware upgrade
                    unit.UpgradeFirmware(PackageName1.Tag & ".1")
                End If
                If Me.PackageName2.IsEdited Then
                    ' Do the firmware upgrade
                    unit.UpgradeFirmware(PackageName2.Tag & ".2")
                End If
            End If
        Catch ex As Exception
            TransferError(ex, "CS Service Unit Firmware Upgrade")
        End Try
        ' Clear version drop down's
        CustomControlI = Me.PackageName1
        CustomControlI.Cancel()
        CustomControlI = Me.PackageName2
        CustomControlI.Cancel()
        Me.Cursor = _Cursor
    End Sub
    ''' <summary>
    ''' Turns the executing assembly's CodeBase URI into a local file path and returns its folder.
    ''' </summary>
    Private Function GetExecutionPath() As String
        Dim UpdaterPath As New Uri(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase)
        Return System.IO.Path.GetDirectoryName(UpdaterPath.LocalPath)
    End Function
    ''' <summary>
    ''' Builds the firmware folder below the assembly folder: for an assembly in &lt;dir&gt;, the
    ''' result is &lt;dir&gt;\Firmware\CSSU.
    ''' </summary>
    Private Function GetFirmwarePath() As String
        Return IO.Path.Combine(IO.Path.Combine(GetExecutionPath(), "Firmware"), "CSSU")
    End Function
#End Region

#Region "MainTabControl_SelectedIndexChanged"
    ''' <summary>
    ''' The page is hidden while SelectedCollectionIndex is set to the tab index, then shown again,
    ''' so controls are not drawn while they rebind. If no tab is selected, the lookup with index -1
    ''' throws, the empty Catch ignores it, and the cursor is still set back to Default rather than
    ''' to any earlier cursor.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim newpageindex As Integer = Me.MainTabControl.SelectedIndex
            Dim oPage As TabPage = Me.MainTabControl.TabPages(newpageindex)
            oPage.Visible = False
            Me.Cursor = Cursors.WaitCursor
            Me.SelectedCollectionIndex = newpageindex
            oPage.Visible = True
        Catch
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#Region " Color Coding "
    ''' <summary>
    ''' The acknowledge button appears only while the local status colour equals Color.Yellow.
    ''' System.Drawing.Color.Equals also compares how a colour was created, so a yellow built from
    ''' ARGB values does not match.
    ''' </summary>
    Private Sub LocalStatusChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LocalStatus.BackColorChanged
        ' COLOR CODING
        Try
            If Me.LocalStatus.BackColor.Equals(Color.Yellow) Then
                Me.AckButton.Visible = True
            Else
                Me.AckButton.Visible = False
            End If
        Catch
        End Try
    End Sub
#End Region
#Region " Optic related fields "
    ''' <summary>
    ''' Empty text maps to 0, which falls to the Case Else branch of UpdateFibreDependentFields. Any
    ''' other text is turned into its numeric code through ValueTag. Nothing happens until a unit is
    ''' set.
    ''' </summary>
    Private Sub OpticRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpticRate.TextChanged
        If Me.Unit Is Nothing Then Exit Sub

        Try
            ' Get value
            If Me.OpticRate.Text = "" Then
                UpdateFibreDependentFields(0)
            Else
                UpdateFibreDependentFields(Me.OpticRate.ValueTag(Me.OpticRate.Text))
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Alert-driven version of the text handler: it maps the new value through the sender's
    ''' ValueTag and passes the code to the same update routine.
    ''' </summary>
    Private Sub OnOpticRateChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        ' protection
        If Me.Unit Is Nothing Then Exit Sub

        ' Get value
        Try
            UpdateFibreDependentFields(sender.ValueTag(Value))
        Catch ex As Exception
            TransferError(ex, "OnOpticRateChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Chooses the overhead mapping and the SONET or SDH captions from the optic rate code.
    ''' Example: 7 selects OC with SONET captions, and 5 selects STM with SDH captions. Code 8 keeps
    ''' OC but follows the unit's Sdh flag for captions, while codes outside these sets select None
    ''' and also follow the flag.
    ''' </summary>
    Private Sub UpdateFibreDependentFields(ByVal opticRate As Integer)
        Try

            ' Update mapping
            Select Case opticRate
                'OC3, OC12, OC48, OC192
                Case 1, 2, 3, 7
                    Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    ShowSonet()
                    'STM1, STM4, STM16
                Case 4, 5, 6
                    Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.STM
                    ShowSdh()

                    ' 8 = "GE - Gigabit Ethernet", we look at the unit's SDH mode to display correct mapping
                Case 8
                    Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    If Me.Unit IsNot Nothing AndAlso Me.Unit.Sdh Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If
                Case Else
                    Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
                    ' Default to physical node's sonet/sdh mode value
                    If Me.Unit IsNot Nothing AndAlso Me.Unit.Sdh Then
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
    ''' Only captions change here; the bound datapoints and the overhead mapping are set by the
    ''' caller.
    ''' </summary>
    Private Sub ShowSonet()
        Try
            ' Update Labels
            Me.lblJmuxAlarmStatus.Text = "JMUX"
            Me.lblJIFAlarmStatus.Text = "JIF/SPE/CBW"
            ' Update Buttons
            Me.JmuxLeft.Text = "JMUX Left"
            Me.JmuxRight.Text = "JMUX Right"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' SDH counterpart of ShowSonet; it renames the same four controls.
    ''' </summary>
    Private Sub ShowSdh()
        Try
            ' Update Labels
            Me.lblJmuxAlarmStatus.Text = "Aggregate"
            Me.lblJIFAlarmStatus.Text = "TU/TUG/CBW"
            ' Update Buttons
            Me.JmuxLeft.Text = "Agg Left"
            Me.JmuxRight.Text = "Agg Right"
        Catch
        End Try
    End Sub
#End Region
#Region " TOOLTIP "
    ' Added to show full name in the textboxes if the string length is longer than the length of the text box
    Private Sub TextBox_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles Alias1.MouseHover, Alias2.MouseHover, Alias3.MouseHover, Alias4.MouseHover, Latitude.MouseHover, Longitude.MouseHover, NodeNameSNMP.MouseHover, PackageName1.MouseHover, PackageName2.MouseHover
        ' CType throws for a sender that is not a valrevexTextBox, and the error goes to
        ' TransferError. The tooltip is set to the control's current text on every hover, so it
        ' reflects later edits.
        Try
            ' Get sender textbox
            Dim DpCc As valrevexTextBox = CType(sender, valrevexTextBox)
            If DpCc Is Nothing Then Exit Sub

            ' Set/activate textbox value as tooltip
            myToolTip.SetToolTip(DpCc, DpCc.Text)
            myToolTip.Active = True

            ' Get tooltip to show current one
            myToolTip.GetToolTip(DpCc)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TextBox_MouseHover")
        End Try
    End Sub

#End Region
#Region "Latitude Addition"
    ''' <summary>
    ''' Marks that the user typed into the field, so the check on Leave runs only after keyboard
    ''' input and not when a value is simply loaded.
    ''' </summary>
    Private Sub Latitude_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Latitude.KeyDown
        Try
            If Not m_IsTypingLatitude Then
                m_IsTypingLatitude = True
            End If
        Catch
        End Try
    End Sub
    Private Sub Latitude_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Latitude.Leave
        Try
            If m_IsTypingLatitude Then
                Try
                    ' Check if the value is a numeric, convert to double and validate
                    If (Not IsNumeric(Latitude.Text)) OrElse (Not CheckRange(System.Convert.ToDouble(Latitude.Text), -90.0, 90.0)) Then
                        ' Cancel configure
                        CType(Me.Latitude, DatapointCustomControl).Cancel()
                    End If
                Catch ex As Exception
                    TransferError(ex, Me.Name & ".Latitude_Leave")
                Finally
                    m_IsTypingLatitude = False
                End Try
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Both bounds are inclusive: for the latitude range, -90 and 90 pass and 90.01 fails.
    ''' </summary>
    Private Function CheckRange(ByVal CurrValue As Double, ByVal RangeMin As Double, ByVal RangeMax As Double) As Boolean
        Try
            Return ((CurrValue >= RangeMin) And (CurrValue <= RangeMax))
        Catch
            Return False
        End Try
    End Function
#End Region
#Region "Longitude Addition"
    ''' <summary>
    ''' Longitude counterpart of Latitude_KeyDown; it arms the check that runs on Leave.
    ''' </summary>
    Private Sub Longitude_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Longitude.KeyDown

        Try
            If Not m_IsTypingLongitude Then
                m_IsTypingLongitude = True
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as Latitude_Leave with the range -180 to 180, so 180 is kept and 180.5 cancels the
    ''' edit.
    ''' </summary>
    Private Sub Longitude_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Longitude.Leave
        Try
            If m_IsTypingLongitude Then


                Try
                    ' Check if the value is a numeric, convert to double and validate
                    If (Not IsNumeric(Longitude.Text)) OrElse (Not CheckRange(System.Convert.ToDouble(Longitude.Text), -180.0, 180.0)) Then
                        ' Cancel configure
                        CType(Me.Longitude, DatapointCustomControl).Cancel()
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


#End Region
#Region "VNC.VALREVEX_CLIENT_UNIT_INITIATED_METHOD Handlers"

    ''' <summary>
    ''' Non-admin sessions always revert the radio change. For admins, the message shown depends on
    ''' which mode is now checked, and any answer other than OK reverts it. If neither mode is
    ''' checked, Cancel stays False and the change is kept.
    ''' </summary>
    Private Sub CraftInterfaceMode_OnRbValueChanged(ByVal rb As RadioButtonColored) Handles CraftInterfaceMode.OnRbValueChanged

        Try
            Dim Cancel As Boolean = False
            If Not Me.HasAdminSession Then
                MessageBox.Show("This operation can be performed only by VistaNET administrators.", "Security", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Cancel = True
            Else
                If CraftInterfaceModeRest.Checked Then
                    Cancel = (System.Windows.Forms.MessageBox.Show("Enabling 'Restricted Mode' will enforce access control for the CI port and suspend its NMS support", "Craft Interface Mode Change", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) <> DialogResult.OK)
                ElseIf CraftInterfaceModeStd.Checked Then
                    Cancel = (System.Windows.Forms.MessageBox.Show("Enabling 'Standard Mode' will suspend access control for the CI port and enable NMS support", "Craft Interface Mode Change", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) <> DialogResult.OK)
                End If
            End If
            If Cancel Then
                CType(Me.CraftInterfaceMode, DatapointCustomControl).Cancel()
            End If

        Catch ex As Exception
            TransferError(ex, "Company Name")
        End Try

    End Sub

    ''' <summary>
    ''' Only admin sessions get the dialog; the new password is read from it only when the user
    ''' closes it with OK.
    ''' </summary>
    Private Sub ChangePassword_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangePassword.Click

        Try
            If Not Me.HasAdminSession Then
                MessageBox.Show("This operation can be performed only by VistaNET administrators.", "Security", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim pwDlg As New PasswordChangeDialog
            If pwDlg.ShowDialog() = DialogResult.OK Then
                Dim NewPW As String = pwDlg.Password
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ChangePassword_Click")
        End Try

    End Sub

#End Region
#Region "Alert Color Coding Column-Wise "
    ''' <summary>
    ''' Array indices 0 to 3 map to ACOButton1 to ACOButton4. Each button's text is enabled only
    ''' while its declared-state label is Orange. Example: the label with index 1 turning Orange
    ''' enables ACOButton2's text, and any other colour disables it. Indices outside 0 to 3 are
    ''' ignored.
    ''' </summary>
    Private Sub DeclaredState_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeclaredState1.BackColorChanged, DeclaredState2.BackColorChanged, DeclaredState3.BackColorChanged, DeclaredState4.BackColorChanged

        Try
            ' DirectCast throws for any sender that is not a valrevexLabel, and the error goes to
            ' TransferError.
            Dim CurrValue As valrevexLabel = DirectCast(sender, valrevexLabel)
            ' Get array index - IT IS LAUNDRY STATE based on BaseControl Label Indexing
            Select Case CurrValue.valrevexDpArrayIndex
                Case 0
                    Me.ACOButton1.valrevexDisableText = Not CurrValue.BackColor.Equals(Color.Orange)
                Case 1
                    Me.ACOButton2.valrevexDisableText = Not CurrValue.BackColor.Equals(Color.Orange)
                Case 2
                    Me.ACOButton3.valrevexDisableText = Not CurrValue.BackColor.Equals(Color.Orange)
                Case 3
                    Me.ACOButton4.valrevexDisableText = Not CurrValue.BackColor.Equals(Color.Orange)
                Case Else
                    Exit Select
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".DeclaredState_BackColorChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Each NMS alert checkbox shows or hides the ACO button with the same array index; indices
    ''' outside 0 to 3 change nothing.
    ''' </summary>
    Private Sub NMSAlert_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NMSAlert1.CheckedChanged, NMSAlert2.CheckedChanged, NMSAlert3.CheckedChanged, NMSAlert4.CheckedChanged
        Try
            Dim CurrValue As valrevexCheckBox = DirectCast(sender, valrevexCheckBox)
            Select Case CurrValue.valrevexDpArrayIndex
                Case 0
                    Me.ACOButton1.Visible = CurrValue.Checked
                Case 1
                    Me.ACOButton2.Visible = CurrValue.Checked
                Case 2
                    Me.ACOButton3.Visible = CurrValue.Checked
                Case 3
                    Me.ACOButton4.Visible = CurrValue.Checked
                Case Else
                    Exit Select
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".NMSAlert_CheckedChanged")
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' The DHCP code picks which address controls are visible and editable. Code 1 shows the
    ''' editable fields. Code 2 hides them and shows the read-only R fields. Code 3 shows the
    ''' read-only local IP and mask alongside disabled gateway and DNS fields. Any other code shows
    ''' all editable fields with their text disabled. Empty text leaves the display unchanged.
    ''' </summary>
    Private Sub DhcpFrontPort_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DhcpFrontPort.TextChanged
        Try
            If Me.DhcpFrontPort.Text = "" Then Exit Sub
            Dim dhcpval As Integer = Me.DhcpFrontPort.ValueTag(Me.DhcpFrontPort.Text)
            Select Case dhcpval
                Case 2
                    Me.FrontEtherPortLocalIP.valrevexDisableText = True
                    Me.FrontEtherPortSubnetMask.valrevexDisableText = True
                    Me.FrontEtherPortGatewayIP.valrevexDisableText = True
                    Me.FrontEtherPortDNSServerIP.valrevexDisableText = True
                    Me.FrontEtherPortLocalIP.Visible = False
                    Me.FrontEtherPortSubnetMask.Visible = False
                    Me.FrontEtherPortGatewayIP.Visible = False
                    Me.FrontEtherPortDNSServerIP.Visible = False
                    Me.FrontEtherPortLocalIPR.Visible = True
                    Me.FrontEtherPortSubnetMaskR.Visible = True
                    Me.FrontEtherPortGatewayIPR.Visible = True
                    Me.FrontEtherPortDNSServerIPR.Visible = True
                Case 3
                    Me.FrontEtherPortLocalIP.valrevexDisableText = True
                    Me.FrontEtherPortSubnetMask.valrevexDisableText = True
                    Me.FrontEtherPortGatewayIP.valrevexDisableText = True
                    Me.FrontEtherPortDNSServerIP.valrevexDisableText = True
                    Me.FrontEtherPortLocalIP.Visible = False
                    Me.FrontEtherPortSubnetMask.Visible = False
                    Me.FrontEtherPortGatewayIP.Visible = True
                    Me.FrontEtherPortDNSServerIP.Visible = True
                    Me.FrontEtherPortLocalIPR.Visible = True
                    Me.FrontEtherPortSubnetMaskR.Visible = True
                    Me.FrontEtherPortGatewayIPR.Visible = False
                    Me.FrontEtherPortDNSServerIPR.Visible = False
                Case 1
                    Me.FrontEtherPortLocalIP.valrevexDisableText = False
                    Me.FrontEtherPortSubnetMask.valrevexDisableText = False
                    Me.FrontEtherPortGatewayIP.valrevexDisableText = False
                    Me.FrontEtherPortDNSServerIP.valrevexDisableText = False
                    Me.FrontEtherPortLocalIP.Visible = True
                    Me.FrontEtherPortSubnetMask.Visible = True
                    Me.FrontEtherPortGatewayIP.Visible = True
                    Me.FrontEtherPortDNSServerIP.Visible = True
                    Me.FrontEtherPortLocalIPR.Visible = False
                    Me.FrontEtherPortSubnetMaskR.Visible = False
                    Me.FrontEtherPortGatewayIPR.Visible = False
                    Me.FrontEtherPortDNSServerIPR.Visible = False
                Case Else
                    Me.FrontEtherPortLocalIP.valrevexDisableText = True
                    Me.FrontEtherPortSubnetMask.valrevexDisableText = True
                    Me.FrontEtherPortGatewayIP.valrevexDisableText = True
                    Me.FrontEtherPortDNSServerIP.valrevexDisableText = True
                    Me.FrontEtherPortLocalIP.Visible = True
                    Me.FrontEtherPortSubnetMask.Visible = True
                    Me.FrontEtherPortGatewayIP.Visible = True
                    Me.FrontEtherPortDNSServerIP.Visible = True
                    Me.FrontEtherPortLocalIPR.Visible = False
                    Me.FrontEtherPortSubnetMaskR.Visible = False
                    Me.FrontEtherPortGatewayIPR.Visible = False
                    Me.FrontEtherPortDNSServerIPR.Visible = False
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".DhcpFrontPort_TextChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Rear-port copy of the front-port logic, with the same mapping of codes 1, 2, 3 and other
    ''' values onto the rear address controls.
    ''' </summary>
    Private Sub RearEtherPortDHCP_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RearEtherPortDHCP.TextChanged
        Try
            If Me.RearEtherPortDHCP.Text = "" Then Exit Sub
            Dim dhcpval As Integer = Me.RearEtherPortDHCP.ValueTag(Me.RearEtherPortDHCP.Text)
            Dim expertmode As Boolean = Not (dhcpval = 1)
            Select Case dhcpval
                Case 2
                    Me.RearEtherPortLocalIP.valrevexDisableText = True
                    Me.RearEtherPortSubnetMask.valrevexDisableText = True
                    Me.RearEtherPortGatewayIP.valrevexDisableText = True
                    Me.RearEtherPortDNSServerIP.valrevexDisableText = True
                    Me.RearEtherPortLocalIP.Visible = False
                    Me.RearEtherPortSubnetMask.Visible = False
                    Me.RearEtherPortGatewayIP.Visible = False
                    Me.RearEtherPortDNSServerIP.Visible = False
                    Me.RearEtherPortLocalIPR.Visible = True
                    Me.RearEtherPortSubnetMaskR.Visible = True
                    Me.RearEtherPortGatewayIPR.Visible = True
                    Me.RearEtherPortDNSServerIPR.Visible = True
                Case 3
                    Me.RearEtherPortLocalIP.valrevexDisableText = True
                    Me.RearEtherPortSubnetMask.valrevexDisableText = True
                    Me.RearEtherPortGatewayIP.valrevexDisableText = True
                    Me.RearEtherPortDNSServerIP.valrevexDisableText = True
                    Me.RearEtherPortLocalIP.Visible = False
                    Me.RearEtherPortSubnetMask.Visible = False
                    Me.RearEtherPortGatewayIP.Visible = True
                    Me.RearEtherPortDNSServerIP.Visible = True
                    Me.RearEtherPortLocalIPR.Visible = True
                    Me.RearEtherPortSubnetMaskR.Visible = True
                    Me.RearEtherPortGatewayIPR.Visible = False
                    Me.RearEtherPortDNSServerIPR.Visible = False
                Case 1
                    Me.RearEtherPortLocalIP.valrevexDisableText = False
                    Me.RearEtherPortSubnetMask.valrevexDisableText = False
                    Me.RearEtherPortGatewayIP.valrevexDisableText = False
                    Me.RearEtherPortDNSServerIP.valrevexDisableText = False
                    Me.RearEtherPortLocalIP.Visible = True
                    Me.RearEtherPortSubnetMask.Visible = True
                    Me.RearEtherPortGatewayIP.Visible = True
                    Me.RearEtherPortDNSServerIP.Visible = True
                    Me.RearEtherPortLocalIPR.Visible = False
                    Me.RearEtherPortSubnetMaskR.Visible = False
                    Me.RearEtherPortGatewayIPR.Visible = False
                    Me.RearEtherPortDNSServerIPR.Visible = False
                Case Else
                    Me.RearEtherPortLocalIP.valrevexDisableText = True
                    Me.RearEtherPortSubnetMask.valrevexDisableText = True
                    Me.RearEtherPortGatewayIP.valrevexDisableText = True
                    Me.RearEtherPortDNSServerIP.valrevexDisableText = True
                    Me.RearEtherPortLocalIP.Visible = True
                    Me.RearEtherPortSubnetMask.Visible = True
                    Me.RearEtherPortGatewayIP.Visible = True
                    Me.RearEtherPortDNSServerIP.Visible = True
                    Me.RearEtherPortLocalIPR.Visible = False
                    Me.RearEtherPortSubnetMaskR.Visible = False
                    Me.RearEtherPortGatewayIPR.Visible = False
                    Me.RearEtherPortDNSServerIPR.Visible = False
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RearEtherPortDHCP_TextChanged")
        End Try
    End Sub
    ''' <summary>
    ''' The second "=" is a comparison, not an assignment, so the status text is disabled exactly
    ''' when the checkbox is unchecked.
    ''' </summary>
    Private Sub FrontPortEnabled_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FrontPortEnabled.CheckedChanged
        Try
            Me.FrontEtherPortStatus.valrevexDisableText = Me.FrontPortEnabled.Checked = False
        Catch ex As Exception
            TransferError(ex, Me.Name & ".FrontPortEnabled_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Same rule for the rear port: an unchecked box disables the rear status text.
    ''' </summary>
    Private Sub RearPortEnabled_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RearPortEnabled.CheckedChanged
        Try
            Me.RearEtherPortStatus.valrevexDisableText = Me.RearPortEnabled.Checked = False
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RearPortEnabled_CheckedChanged")
        End Try
    End Sub

End Class
