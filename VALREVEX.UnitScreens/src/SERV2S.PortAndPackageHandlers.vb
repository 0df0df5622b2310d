' Event handlers for the SERV2S unit screen that keep the Ethernet port and software package
' controls consistent with what the user selects. Text changes on the front and rear DHCP
' selectors and on the two package status selectors are turned into integer tags through ValueTag,
' and a Select Case on each tag decides which fields are shown, hidden or made read-only through
' valrevexDisableText. The two port-enabled checkboxes each grey out their own port's status field
' and refuse a change that would clear both ports. The upgrade buttons share one file dialog
' through ReplaceFile, and the unit mode controls supply hover help and confirmation prompts.
' Handlers that use Try report failures through TransferError, tagged with the form's Name and a
' handler label.
Imports ValrevexControls

Partial Public Class SERV2S
    Inherits UnitBaseControl

    ''' <summary>
    ''' Switches the front port address fields between two sets of controls based on the tag of the
    ''' chosen DHCP text. Tag 1 shows the plain fields and makes them editable, tags 2 and 3 hide
    ''' them and show the R counterparts, and any other tag shows the plain fields read-only. Each
    ''' branch sets both the disable flag and the visibility of the plain fields, so the result
    ''' never depends on which tag came before.
    ''' </summary>
    Private Sub DhcpFrontPort_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DhcpFrontPort.TextChanged
        Try
            ' With no text there is nothing to look up, so the fields keep whatever state the last
            ' tag left them in.
            If DhcpFrontPort.Text = "" Then Return

            ' ValueTag maps the displayed text to the integer that drives the Select Case below.
            Dim StatusTag As Integer = DhcpFrontPort.ValueTag(DhcpFrontPort.Text)

            Select Case StatusTag
                ' Tags 2 and 3 differ only in whether the gateway and DNS R fields are editable:
                ' tag 2 leaves them editable, while tag 3 locks them. No branch sets the disable
                ' flag on LocalIPR or SubnetMaskR, so those keep whatever state they already had.
                Case 2
                    Me.FrontEtherPortLocalIP.valrevexDisableText = True
                    Me.FrontEtherPortSubnetMask.valrevexDisableText = True
                    Me.FrontEtherPortGatewayIP.valrevexDisableText = True
                    Me.FrontEtherPortDNSServerIP.valrevexDisableText = True

                    ' In every branch the plain set and the R set get opposite visibility, so
                    ' exactly one of the two sets is on screen.
                    Me.FrontEtherPortLocalIP.Visible = False
                    Me.FrontEtherPortSubnetMask.Visible = False
                    Me.FrontEtherPortGatewayIP.Visible = False
                    Me.FrontEtherPortDNSServerIP.Visible = False
                    Me.FrontEtherPortLocalIPR.Visible = True
                    Me.FrontEtherPortSubnetMaskR.Visible = True
                    Me.FrontEtherPortGatewayIPR.Visible = True
                    Me.FrontEtherPortDNSServerIPR.Visible = True
                    Me.FrontEtherPortGatewayIPR.valrevexDisableText = False
                    Me.FrontEtherPortDNSServerIPR.valrevexDisableText = False
                Case 3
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
                    Me.FrontEtherPortGatewayIPR.valrevexDisableText = True
                    Me.FrontEtherPortDNSServerIPR.valrevexDisableText = True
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
                ' Any tag other than 1, 2 or 3 still shows the plain fields, but read-only, so
                ' their values stay visible without being editable.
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
            TransferError(ex, Name & ".DhcpFrontPort_TextChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same tag-to-field mapping as the front port handler, but to the rear port's
    ''' fields. Unlike the front handler, no branch here changes the disable flag on any R field, so
    ''' tags 2 and 3 give identical results.
    ''' </summary>
    Private Sub RearEtherPortDHCP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RearEtherPortDHCP.TextChanged
        Try
            If RearEtherPortDHCP.Text = "" Then Return

            Dim StatusTag As Integer = RearEtherPortDHCP.ValueTag(RearEtherPortDHCP.Text)
            Dim Manual As Boolean = StatusTag <> 1

            Select Case StatusTag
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
                    Me.RearEtherPortGatewayIP.Visible = False
                    Me.RearEtherPortDNSServerIP.Visible = False
                    Me.RearEtherPortLocalIPR.Visible = True
                    Me.RearEtherPortSubnetMaskR.Visible = True
                    Me.RearEtherPortGatewayIPR.Visible = True
                    Me.RearEtherPortDNSServerIPR.Visible = True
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
            TransferError(ex, Name & ".RearEtherPortDHCP_TextChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the checkbox into the front status field: unchecked makes it read-only, and checked
    ''' makes it editable again.
    ''' </summary>
    Private Sub FrontPortEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles FrontPortEnabled.CheckedChanged
        Try
            FrontEtherPortStatus.valrevexDisableText = Not FrontPortEnabled.Checked
        Catch ex As Exception
            TransferError(ex, Name & ".FrontPortEnabled_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the control's own value-change event, separately from CheckedChanged. If this change
    ''' would leave both ports cleared, it warns the user and flips FrontPortEnabled back. For
    ''' example, with the rear port already cleared, clearing the front port makes both values
    ''' False, so the message appears and the front box is checked again.
    ''' </summary>
    Private Sub FrontPortEnabled_OnCbValueChanged(PB As valrevexCheckBox) Handles FrontPortEnabled.OnCbValueChanged
        Try
            If Not FrontPortEnabled.Checked And Not RearPortEnabled.Checked Then
                MsgBox("At least one Ethernet port must remain enabled.", MsgBoxStyle.OkOnly, "Operation not allowed")
                ' The guard only passes when Checked is False, so inverting it here has the same
                ' effect as setting it to True.
                FrontPortEnabled.Checked = Not FrontPortEnabled.Checked
                Return
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".FrontPortEnabled_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for the rear port: unchecked makes its status field read-only, and checked
    ''' makes it editable.
    ''' </summary>
    Private Sub RearPortEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles RearPortEnabled.CheckedChanged
        Try
            RearEtherPortStatus.valrevexDisableText = Not RearPortEnabled.Checked
        Catch ex As Exception
            TransferError(ex, Name & ".RearPortEnabled_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Enforces the same at-least-one-port rule from the rear side. The test is symmetric, so the
    ''' rule holds whichever box the user clears last.
    ''' </summary>
    Private Sub RearPortEnabled_OnCbValueChanged(PB As valrevexCheckBox) Handles RearPortEnabled.OnCbValueChanged
        Try
            If Not RearPortEnabled.Checked And Not FrontPortEnabled.Checked Then
                MsgBox("At least one Ethernet port must remain enabled.", MsgBoxStyle.OkOnly, "Operation not allowed")
                RearPortEnabled.Checked = Not RearPortEnabled.Checked
                Return
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".RearPortEnabled_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Drives the package slot 1 controls from the tag of its status text, through two separate
    ''' decisions. First, the version and CRC fields become read-only for any tag above 2. Then the
    ''' Select Case sets the reboot control, the upgrade button, its label and the package name
    ''' field.
    ''' </summary>
    Private Sub Package1Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package1Status.TextChanged
        Try
            ' Returns while no Unit is attached, so status text set before a unit is loaded
            ' changes nothing.
            If Unit Is Nothing Then Return
            If Package1Status Is Nothing OrElse Package1Status.Text = "" Then Return

            Dim StatusTag As Integer = Package1Status.ValueTag(Package1Status.Text)

            ' For example, tag 2 gives False, so version and CRC stay editable, while tag 3 gives
            ' True and locks them. Tags of 0 or below also give False.
            Dim DV As Boolean = StatusTag > 2

            Me.Package1Version.valrevexDisableText = DV
            Me.Package1CRC1.valrevexDisableText = DV

            Select Case StatusTag
                ' Tag 1 keeps reboot available under the plain "Reboot" label but turns off the
                ' upgrade button, its label and the package name field, so no replacement file can
                ' be picked for this slot.
                Case 1
                    Me.Reboot1.valrevexDisableText = False
                    Me.Reboot1.Text = "Reboot"
                    Me.btnUpgrade1.Enabled = False
                    Me.lblPackageName1.Enabled = False
                    Me.PackageName1.valrevexDisableText = True
                ' Tag 2 allows a reboot under the package-specific label and keeps the upgrade
                ' path open.
                Case 2
                    Me.Reboot1.valrevexDisableText = False
                    Me.Reboot1.Text = "Reboot with this package"
                    Me.btnUpgrade1.Enabled = True
                    Me.lblPackageName1.Enabled = True
                    Me.PackageName1.valrevexDisableText = False
                ' Any other tag keeps the upgrade path open but locks the reboot control. For
                ' example, tag 3 locks reboot, version and CRC together.
                Case Else
                    Me.Reboot1.valrevexDisableText = True
                    Me.Reboot1.Text = "Reboot with this package"
                    Me.btnUpgrade1.Enabled = True
                    Me.lblPackageName1.Enabled = True
                    Me.PackageName1.valrevexDisableText = False
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".PackageStatus_TextChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same logic as Package1Status_TextChanged to the slot 2 controls, so a change to
    ''' either handler usually belongs in both.
    ''' </summary>
    Private Sub Package2Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package2Status.TextChanged
        Try
            If Unit Is Nothing Then Return
            If Package2Status Is Nothing OrElse Package2Status.Text = "" Then Return

            Dim StatusTag As Integer = Package2Status.ValueTag(Package2Status.Text)

            Dim DV As Boolean = StatusTag > 2

            Me.Package2Version.valrevexDisableText = DV
            Me.Package2CRC1.valrevexDisableText = DV


            Select Case StatusTag
                Case 1
                    Me.Reboot2.valrevexDisableText = False
                    Me.Reboot2.Text = "Reboot"
                    Me.btnUpgrade2.Enabled = False
                    Me.lblPackageName2.Enabled = False
                    Me.PackageName2.valrevexDisableText = True
                Case 2
                    Me.Reboot2.valrevexDisableText = False
                    Me.Reboot2.Text = "Reboot with this package"
                    Me.btnUpgrade2.Enabled = True
                    Me.lblPackageName2.Enabled = True
                    Me.PackageName2.valrevexDisableText = False
                Case Else
                    Me.Reboot2.valrevexDisableText = True
                    Me.Reboot2.Text = "Reboot with this package"
                    Me.btnUpgrade2.Enabled = True
                    Me.lblPackageName2.Enabled = True
                    Me.PackageName2.valrevexDisableText = False
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".PackageStatus_TextChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the file dialog in the firmware folder and stores the chosen path in the package name
    ''' field for slot 1 or 2. Text and Tag both receive the full path, so code that reads either
    ''' one gets the same value. Cancelling or returning an empty file name leaves the fields
    ''' untouched, and an index other than 1 or 2 still shows the dialog but stores nothing.
    ''' </summary>
    Private Sub ReplaceFile(ByVal index As Integer)
        Try
            ReplaceFileDialog.InitialDirectory = GetFirmwarePath()
            If ReplaceFileDialog.ShowDialog = Windows.Forms.DialogResult.OK AndAlso ReplaceFileDialog.FileName.Length > 0 Then
                If index = 1 Then
                    PackageName1.Text = ReplaceFileDialog.FileName
                    PackageName1.Tag = ReplaceFileDialog.FileName
                End If
                If index = 2 Then
                    PackageName2.Text = ReplaceFileDialog.FileName
                    PackageName2.Tag = ReplaceFileDialog.FileName
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".ReplaceFile")
        End Try
    End Sub

    ''' <summary>
    ''' Each upgrade button passes its own slot number. The status handlers above disable these
    ''' buttons when their slot's tag is 1.
    ''' </summary>
    Private Sub btnUpgrade1_Click(sender As Object, e As EventArgs) Handles btnUpgrade1.Click
        ReplaceFile(1)
    End Sub

    Private Sub btnUpgrade2_Click(sender As Object, e As EventArgs) Handles btnUpgrade2.Click
        ReplaceFile(2)
    End Sub

    ''' <summary>
    ''' Builds the hover tooltip from the selected item by comparing it with Equals against "Legacy"
    ''' and "Secured". When the items are strings, that match is exact and case-sensitive, so an
    ''' item spelled any other way matches neither.
    ''' </summary>
    Private Sub Package1UnitMode_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package1UnitMode.MouseHover
        Try
            ' CType throws if the sender is not a valrevexComboBox. That exception is caught below, so
            ' this Nothing test covers only a null sender.
            Dim VCB As valrevexComboBox = CType(sender, valrevexComboBox)
            If VCB Is Nothing Then Return
            Dim Txt As String = ""
            ' With no selection there is nothing to describe, so the tooltip is left as it was.
            If VCB.SelectedItem Is Nothing Then Return
            If VCB.SelectedItem.Equals("Legacy") Then
                Txt = "The unit operates in Legacy mode (CSSU-L). It can exchange NMS information with remote SU/IPSU/CSSU-L units within the same NMS domain."
            ElseIf VCB.SelectedItem.Equals("Secured") Then
                Txt = "The unit operates in Secure mode (CSSU-S). It can exchange NMS information only with remote CSSU-S units within the same NMS domain."
            End If
            ' Attaches the text to the combo box itself and switches the shared tooltip on. An
            ' item that matches neither string leaves Txt as it was initialised.
            myToolTip.SetToolTip(VCB, Txt)
            myToolTip.Active = True
            myToolTip.GetToolTip(VCB)
        Catch ex As Exception
            TransferError(ex, Name & ".Package1UnitMode_MouseHover")
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation when the mode selection moves to index 0 or 1, and on Cancel puts the
    ''' selection back on the other index. The default button is Button2, which is Cancel, so
    ''' pressing Enter backs out. For example, picking index 1 and then cancelling sets
    ''' SelectedIndex back to 0. Any other index is accepted without a prompt.
    ''' </summary>
    Private Sub Package1UnitMode_SelectedChangeCommitted(sender As Object, e As EventArgs)
        If Package1UnitMode.SelectedIndex = 0 Then
            Dim dr As DialogResult = DialogResult.Yes
            dr = MessageBox.Show("This operation will remove existing Overhead Allocation settings and default settings applicable to Legacy mode will be loaded. Undo command cannot be used to reinstate previous settings. Do you want to continue?",
                                 "Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2)
            ' Only Cancel reverts the selection; OK keeps the new index.
            If dr = DialogResult.Cancel Then Package1UnitMode.SelectedIndex = 1
        ElseIf Package1UnitMode.SelectedIndex = 1 Then
            Dim dr As DialogResult = DialogResult.Yes
            dr = MessageBox.Show("Switching to Secure mode will disable the unit's Craft Interface. Local VistaNET access to the unit will be possible only through its enabled Ethernet port(s). Do you want to continue?",
                                 "Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2)
            If dr = DialogResult.Cancel Then Package1UnitMode.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Unlike the mode combo box, which uses a tooltip, this read-only mode field writes its help
    ''' into lblHelp, where the text stays until something else replaces it.
    ''' </summary>
    Private Sub UnitModeRO_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitModeRO.MouseHover
        Try
            lblHelp.Text = "The unit's mode of operation. Only VistaNET administrator can change the mode from Legacy to Secured mode. Enabling Secured mode may require prior entry of a unit-specific upgrade key (obtained from Fabrikam) using the CSSU-S Web UI interface."
        Catch ex As Exception
            TransferError(ex, Name & ".UnitModeRO_MouseHover")
        End Try
    End Sub


    Private Sub ConfigureNmsTiePort()

    End Sub

    Private Sub NmsTiePort_CheckedChanged(sender As Object, e As EventArgs) Handles NmsTiePort.CheckedChanged

    End Sub

    Private Sub EgressReadRequest_CheckedChanged(sender As Object, e As EventArgs) Handles EgressReadRequest.CheckedChanged

    End Sub

    Private Sub EgressAlarmNotifications_CheckedChanged(sender As Object, e As EventArgs) Handles EgressAlarmNotifications.CheckedChanged

    End Sub

    Private Sub EgressConfigChangeCmd_CheckedChanged(sender As Object, e As EventArgs) Handles EgressConfigChangeCmd.CheckedChanged

    End Sub

    Private Sub IngressReadRequest_CheckedChanged(sender As Object, e As EventArgs) Handles IngressReadRequest.CheckedChanged

    End Sub

    Private Sub IngressAlarmNotifications_CheckedChanged(sender As Object, e As EventArgs) Handles IngressAlarmNotifications.CheckedChanged

    End Sub

    Private Sub IngressConfigChangeCmd_CheckedChanged(sender As Object, e As EventArgs) Handles IngressConfigChangeCmd.CheckedChanged

    End Sub

    Private Sub BlockMntTraffic_CheckedChanged(sender As Object, e As EventArgs) Handles BlockMntTraffic.CheckedChanged

    End Sub
End Class
